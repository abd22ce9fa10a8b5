<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGalnolix_Torlavex_Importer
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
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGalnolix_Torlavex_Importer))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.ApparatusTextBox = New System.Windows.Forms.TextBox()
        Me.NfirsIncidentNumberOffset = New System.Windows.Forms.NumericUpDown()
        Me.AcceptEmailFromTextBox = New System.Windows.Forms.TextBox()
        Me.SubjectFilterTextBox = New System.Windows.Forms.TextBox()
        Me.ParseIncidentButton2 = New System.Windows.Forms.Button()
        Me.ApparatusTextBox3 = New System.Windows.Forms.TextBox()
        Me.NfirsIncidentNumberOffset3 = New System.Windows.Forms.NumericUpDown()
        Me.AcceptEmailFromTextBox3 = New System.Windows.Forms.TextBox()
        Me.SubjectFilterTextBox3 = New System.Windows.Forms.TextBox()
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PopServerNameTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PasswordTextBox2 = New System.Windows.Forms.TextBox()
        Me.PortNumber2 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UserextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FromTextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SubjectFilterTextBox4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.IncidentOffset4 = New System.Windows.Forms.NumericUpDown()
        Me.ApparatusTextBox4 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FromTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SubjectFilterTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.IncidentOffset2 = New System.Windows.Forms.NumericUpDown()
        Me.ApparatusTextBox2 = New System.Windows.Forms.TextBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.RawIncidentListBox = New System.Windows.Forms.ListBox()
        Me.FireStationTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfirsIncidentNumberOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfirsIncidentNumberOffset3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PortNumber2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.IncidentOffset4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.IncidentOffset2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(155, 103)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(96, 16)
        Label19.TabIndex = 150
        Label19.Text = "Incident Offset:"
        Label19.Visible = False
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(9, 133)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(94, 16)
        Label20.TabIndex = 152
        Label20.Text = "Apparatus List:"
        Label20.Visible = False
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(155, 103)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(96, 16)
        Label15.TabIndex = 150
        Label15.Text = "Incident Offset:"
        Label15.Visible = False
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(18, 133)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(94, 16)
        Label14.TabIndex = 152
        Label14.Text = "Apparatus List:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(17, 17)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1141, 585)
        Me.TabControl1.TabIndex = 41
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
        Me.TabPage1.Controls.Add(Me.ApparatusTextBox)
        Me.TabPage1.Controls.Add(Me.NfirsIncidentNumberOffset)
        Me.TabPage1.Controls.Add(Me.AcceptEmailFromTextBox)
        Me.TabPage1.Controls.Add(Me.SubjectFilterTextBox)
        Me.TabPage1.Controls.Add(Me.ParseIncidentButton2)
        Me.TabPage1.Controls.Add(Me.ApparatusTextBox3)
        Me.TabPage1.Controls.Add(Me.NfirsIncidentNumberOffset3)
        Me.TabPage1.Controls.Add(Me.AcceptEmailFromTextBox3)
        Me.TabPage1.Controls.Add(Me.SubjectFilterTextBox3)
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
        Me.TabPage1.Size = New System.Drawing.Size(1133, 556)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Import Incidents"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(928, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 16)
        Me.Label8.TabIndex = 178
        Me.Label8.Text = "Deleted email:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(898, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 16)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "Unprocessed email:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(913, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 16)
        Me.Label4.TabIndex = 176
        Me.Label4.Text = "Processed email:"
        '
        'IncidentListBox
        '
        Me.IncidentListBox.FormattingEnabled = True
        Me.IncidentListBox.HorizontalScrollbar = True
        Me.IncidentListBox.ItemHeight = 16
        Me.IncidentListBox.Location = New System.Drawing.Point(411, 33)
        Me.IncidentListBox.Name = "IncidentListBox"
        Me.IncidentListBox.Size = New System.Drawing.Size(393, 500)
        Me.IncidentListBox.TabIndex = 14
        Me.IncidentListBox.TabStop = False
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.PasswordTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(486, 123)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.ReadOnly = True
        Me.PasswordTextBox.Size = New System.Drawing.Size(225, 23)
        Me.PasswordTextBox.TabIndex = 175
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
        Me.UserNameTextBox.Location = New System.Drawing.Point(486, 94)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.ReadOnly = True
        Me.UserNameTextBox.Size = New System.Drawing.Size(225, 23)
        Me.UserNameTextBox.TabIndex = 174
        '
        'popPortNumber
        '
        Me.popPortNumber.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.popPortNumber.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popPortNumber.Location = New System.Drawing.Point(486, 153)
        Me.popPortNumber.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.popPortNumber.Name = "popPortNumber"
        Me.popPortNumber.ReadOnly = True
        Me.popPortNumber.Size = New System.Drawing.Size(51, 23)
        Me.popPortNumber.TabIndex = 173
        Me.popPortNumber.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'PopHostTextBox
        '
        Me.PopHostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.PopHostTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopHostTextBox.Location = New System.Drawing.Point(486, 65)
        Me.PopHostTextBox.Name = "PopHostTextBox"
        Me.PopHostTextBox.ReadOnly = True
        Me.PopHostTextBox.Size = New System.Drawing.Size(225, 23)
        Me.PopHostTextBox.TabIndex = 172
        '
        'ApparatusTextBox
        '
        Me.ApparatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.ApparatusTextBox.Location = New System.Drawing.Point(486, 272)
        Me.ApparatusTextBox.Name = "ApparatusTextBox"
        Me.ApparatusTextBox.ReadOnly = True
        Me.ApparatusTextBox.Size = New System.Drawing.Size(225, 23)
        Me.ApparatusTextBox.TabIndex = 171
        '
        'NfirsIncidentNumberOffset
        '
        Me.NfirsIncidentNumberOffset.DataBindings.Add("Value", Me.FireStationBindingSource, "Fire Offset", True)
        Me.NfirsIncidentNumberOffset.Location = New System.Drawing.Point(486, 243)
        Me.NfirsIncidentNumberOffset.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NfirsIncidentNumberOffset.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NfirsIncidentNumberOffset.Name = "NfirsIncidentNumberOffset"
        Me.NfirsIncidentNumberOffset.ReadOnly = True
        Me.NfirsIncidentNumberOffset.Size = New System.Drawing.Size(77, 23)
        Me.NfirsIncidentNumberOffset.TabIndex = 170
        '
        'AcceptEmailFromTextBox
        '
        Me.AcceptEmailFromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.AcceptEmailFromTextBox.Location = New System.Drawing.Point(486, 182)
        Me.AcceptEmailFromTextBox.Name = "AcceptEmailFromTextBox"
        Me.AcceptEmailFromTextBox.ReadOnly = True
        Me.AcceptEmailFromTextBox.Size = New System.Drawing.Size(225, 23)
        Me.AcceptEmailFromTextBox.TabIndex = 168
        '
        'SubjectFilterTextBox
        '
        Me.SubjectFilterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.SubjectFilterTextBox.Location = New System.Drawing.Point(486, 214)
        Me.SubjectFilterTextBox.Name = "SubjectFilterTextBox"
        Me.SubjectFilterTextBox.ReadOnly = True
        Me.SubjectFilterTextBox.Size = New System.Drawing.Size(225, 23)
        Me.SubjectFilterTextBox.TabIndex = 169
        '
        'ParseIncidentButton2
        '
        Me.ParseIncidentButton2.Location = New System.Drawing.Point(871, 94)
        Me.ParseIncidentButton2.Name = "ParseIncidentButton2"
        Me.ParseIncidentButton2.Size = New System.Drawing.Size(222, 23)
        Me.ParseIncidentButton2.TabIndex = 128
        Me.ParseIncidentButton2.TabStop = False
        Me.ParseIncidentButton2.Text = "Parse Incident Torlavex County"
        Me.ParseIncidentButton2.UseVisualStyleBackColor = True
        Me.ParseIncidentButton2.Visible = False
        '
        'ApparatusTextBox3
        '
        Me.ApparatusTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList_2", True))
        Me.ApparatusTextBox3.Location = New System.Drawing.Point(486, 491)
        Me.ApparatusTextBox3.Name = "ApparatusTextBox3"
        Me.ApparatusTextBox3.ReadOnly = True
        Me.ApparatusTextBox3.Size = New System.Drawing.Size(225, 23)
        Me.ApparatusTextBox3.TabIndex = 127
        '
        'NfirsIncidentNumberOffset3
        '
        Me.NfirsIncidentNumberOffset3.DataBindings.Add("Value", Me.FireStationBindingSource, "FireOffset_2", True)
        Me.NfirsIncidentNumberOffset3.Location = New System.Drawing.Point(486, 462)
        Me.NfirsIncidentNumberOffset3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NfirsIncidentNumberOffset3.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NfirsIncidentNumberOffset3.Name = "NfirsIncidentNumberOffset3"
        Me.NfirsIncidentNumberOffset3.ReadOnly = True
        Me.NfirsIncidentNumberOffset3.Size = New System.Drawing.Size(77, 23)
        Me.NfirsIncidentNumberOffset3.TabIndex = 126
        '
        'AcceptEmailFromTextBox3
        '
        Me.AcceptEmailFromTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailFilter_2", True))
        Me.AcceptEmailFromTextBox3.Location = New System.Drawing.Point(486, 401)
        Me.AcceptEmailFromTextBox3.Name = "AcceptEmailFromTextBox3"
        Me.AcceptEmailFromTextBox3.ReadOnly = True
        Me.AcceptEmailFromTextBox3.Size = New System.Drawing.Size(225, 23)
        Me.AcceptEmailFromTextBox3.TabIndex = 124
        '
        'SubjectFilterTextBox3
        '
        Me.SubjectFilterTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopSubjectFilter_2", True))
        Me.SubjectFilterTextBox3.Location = New System.Drawing.Point(486, 433)
        Me.SubjectFilterTextBox3.Name = "SubjectFilterTextBox3"
        Me.SubjectFilterTextBox3.ReadOnly = True
        Me.SubjectFilterTextBox3.Size = New System.Drawing.Size(225, 23)
        Me.SubjectFilterTextBox3.TabIndex = 125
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
        Me.PictureBox2.Location = New System.Drawing.Point(871, 294)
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
        Me.LogListBox.Size = New System.Drawing.Size(376, 500)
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
        Me.ParseIncidentButton.Text = "Parse Incident Galnolix County"
        Me.ParseIncidentButton.UseVisualStyleBackColor = True
        Me.ParseIncidentButton.Visible = False
        '
        'InboxCountTextBox
        '
        Me.InboxCountTextBox.Location = New System.Drawing.Point(1025, 165)
        Me.InboxCountTextBox.Name = "InboxCountTextBox"
        Me.InboxCountTextBox.Size = New System.Drawing.Size(68, 23)
        Me.InboxCountTextBox.TabIndex = 30
        Me.InboxCountTextBox.TabStop = False
        Me.InboxCountTextBox.Text = "0"
        '
        'UnknowSenderCountTextBox
        '
        Me.UnknowSenderCountTextBox.Location = New System.Drawing.Point(1025, 217)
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
        Me.NumberOfProcessedTextBox.Location = New System.Drawing.Point(1025, 191)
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
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.PicSave)
        Me.TabPage2.Controls.Add(Me.RawIncidentListBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1133, 556)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Setup"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PopServerNameTextBox2)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.PasswordTextBox2)
        Me.GroupBox3.Controls.Add(Me.PortNumber2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.UserextBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(614, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(497, 137)
        Me.GroupBox3.TabIndex = 165
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mail Settings"
        '
        'PopServerNameTextBox2
        '
        Me.PopServerNameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopServerName", True))
        Me.PopServerNameTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopServerNameTextBox2.Location = New System.Drawing.Point(257, 22)
        Me.PopServerNameTextBox2.Name = "PopServerNameTextBox2"
        Me.PopServerNameTextBox2.ReadOnly = True
        Me.PopServerNameTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.PopServerNameTextBox2.TabIndex = 154
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(90, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 16)
        Me.Label13.TabIndex = 156
        Me.Label13.Text = "POP Incoming Mail Server:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(128, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 16)
        Me.Label12.TabIndex = 158
        Me.Label12.Text = "POP Incoming Port :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(179, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Password :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(314, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(158, 16)
        Me.Label9.TabIndex = 157
        Me.Label9.Text = "Default = 110   TSL = 995"
        '
        'PasswordTextBox2
        '
        Me.PasswordTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopPassword", True))
        Me.PasswordTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox2.Location = New System.Drawing.Point(257, 80)
        Me.PasswordTextBox2.Name = "PasswordTextBox2"
        Me.PasswordTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox2.ReadOnly = True
        Me.PasswordTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.PasswordTextBox2.TabIndex = 160
        '
        'PortNumber2
        '
        Me.PortNumber2.DataBindings.Add("Value", Me.FireStationBindingSource, "popPortNumber", True)
        Me.PortNumber2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortNumber2.Location = New System.Drawing.Point(257, 110)
        Me.PortNumber2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.PortNumber2.Name = "PortNumber2"
        Me.PortNumber2.ReadOnly = True
        Me.PortNumber2.Size = New System.Drawing.Size(51, 23)
        Me.PortNumber2.TabIndex = 155
        Me.PortNumber2.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(148, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 16)
        Me.Label7.TabIndex = 162
        Me.Label7.Text = "E-mail Address :"
        '
        'UserextBox2
        '
        Me.UserextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailAddress", True))
        Me.UserextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserextBox2.Location = New System.Drawing.Point(257, 51)
        Me.UserextBox2.Name = "UserextBox2"
        Me.UserextBox2.ReadOnly = True
        Me.UserextBox2.Size = New System.Drawing.Size(225, 23)
        Me.UserextBox2.TabIndex = 159
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FromTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.SubjectFilterTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.IncidentOffset4)
        Me.GroupBox2.Controls.Add(Label19)
        Me.GroupBox2.Controls.Add(Me.ApparatusTextBox4)
        Me.GroupBox2.Controls.Add(Label20)
        Me.GroupBox2.Location = New System.Drawing.Point(614, 365)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(497, 176)
        Me.GroupBox2.TabIndex = 164
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Torlavex County Settings"
        '
        'FromTextBox4
        '
        Me.FromTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopEmailFilter_2", True))
        Me.FromTextBox4.Location = New System.Drawing.Point(257, 40)
        Me.FromTextBox4.Name = "FromTextBox4"
        Me.FromTextBox4.Size = New System.Drawing.Size(225, 23)
        Me.FromTextBox4.TabIndex = 145
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(141, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.TabIndex = 148
        Me.Label5.Text = "Subject line filter:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(106, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 16)
        Me.Label10.TabIndex = 147
        Me.Label10.Text = "Only accept email from:"
        '
        'SubjectFilterTextBox4
        '
        Me.SubjectFilterTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "PopSubjectFilter_2", True))
        Me.SubjectFilterTextBox4.Location = New System.Drawing.Point(257, 72)
        Me.SubjectFilterTextBox4.Name = "SubjectFilterTextBox4"
        Me.SubjectFilterTextBox4.Size = New System.Drawing.Size(225, 23)
        Me.SubjectFilterTextBox4.TabIndex = 146
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(110, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(141, 12)
        Me.Label11.TabIndex = 149
        Me.Label11.Text = "Example:  46T5,46E1,46E2,46R7"
        Me.Label11.Visible = False
        '
        'IncidentOffset4
        '
        Me.IncidentOffset4.DataBindings.Add("Value", Me.FireStationBindingSource, "FireOffset_2", True)
        Me.IncidentOffset4.Location = New System.Drawing.Point(257, 101)
        Me.IncidentOffset4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.IncidentOffset4.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.IncidentOffset4.Name = "IncidentOffset4"
        Me.IncidentOffset4.Size = New System.Drawing.Size(77, 23)
        Me.IncidentOffset4.TabIndex = 151
        Me.IncidentOffset4.Visible = False
        '
        'ApparatusTextBox4
        '
        Me.ApparatusTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList_2", True))
        Me.ApparatusTextBox4.Location = New System.Drawing.Point(109, 130)
        Me.ApparatusTextBox4.Name = "ApparatusTextBox4"
        Me.ApparatusTextBox4.Size = New System.Drawing.Size(373, 23)
        Me.ApparatusTextBox4.TabIndex = 153
        Me.ApparatusTextBox4.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FromTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.SubjectFilterTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.IncidentOffset2)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Me.ApparatusTextBox2)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(614, 162)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(497, 183)
        Me.GroupBox1.TabIndex = 163
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Galnolix County Settings"
        '
        'FromTextBox2
        '
        Me.FromTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popEmailFilter", True))
        Me.FromTextBox2.Location = New System.Drawing.Point(257, 40)
        Me.FromTextBox2.Name = "FromTextBox2"
        Me.FromTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.FromTextBox2.TabIndex = 145
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(141, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.TabIndex = 148
        Me.Label18.Text = "Subject line filter:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(106, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 16)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "Only accept email from:"
        '
        'SubjectFilterTextBox2
        '
        Me.SubjectFilterTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "popSubjectFilter", True))
        Me.SubjectFilterTextBox2.Location = New System.Drawing.Point(257, 72)
        Me.SubjectFilterTextBox2.Name = "SubjectFilterTextBox2"
        Me.SubjectFilterTextBox2.Size = New System.Drawing.Size(225, 23)
        Me.SubjectFilterTextBox2.TabIndex = 146
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(119, 156)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 12)
        Me.Label16.TabIndex = 149
        Me.Label16.Text = "Example:  103F,131F,310F"
        '
        'IncidentOffset2
        '
        Me.IncidentOffset2.DataBindings.Add("Value", Me.FireStationBindingSource, "Fire Offset", True)
        Me.IncidentOffset2.Location = New System.Drawing.Point(257, 101)
        Me.IncidentOffset2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.IncidentOffset2.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.IncidentOffset2.Name = "IncidentOffset2"
        Me.IncidentOffset2.Size = New System.Drawing.Size(77, 23)
        Me.IncidentOffset2.TabIndex = 151
        Me.IncidentOffset2.Visible = False
        '
        'ApparatusTextBox2
        '
        Me.ApparatusTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireStationBindingSource, "ApparatusList", True))
        Me.ApparatusTextBox2.Location = New System.Drawing.Point(118, 130)
        Me.ApparatusTextBox2.Name = "ApparatusTextBox2"
        Me.ApparatusTextBox2.Size = New System.Drawing.Size(373, 23)
        Me.ApparatusTextBox2.TabIndex = 153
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
        Me.RawIncidentListBox.Size = New System.Drawing.Size(564, 484)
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
        'frmGalnolix_Torlavex_Importer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1174, 618)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGalnolix_Torlavex_Importer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incident Importer   (Galnolix and Torlavex County_NY)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.FireStationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popPortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfirsIncidentNumberOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfirsIncidentNumberOffset3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PortNumber2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.IncidentOffset4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.IncidentOffset2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents ParseIncidentButton2 As Button
    Friend WithEvents IncidentListBox As ListBox
    Friend WithEvents ApparatusTextBox3 As TextBox
    Friend WithEvents NfirsIncidentNumberOffset3 As NumericUpDown
    Friend WithEvents AcceptEmailFromTextBox3 As TextBox
    Friend WithEvents SubjectFilterTextBox3 As TextBox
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
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PopServerNameTextBox2 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents PasswordTextBox2 As TextBox
    Friend WithEvents PortNumber2 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents UserextBox2 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents FromTextBox4 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents SubjectFilterTextBox4 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents IncidentOffset4 As NumericUpDown
    Friend WithEvents ApparatusTextBox4 As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents FromTextBox2 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents SubjectFilterTextBox2 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents ApparatusTextBox2 As TextBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents RawIncidentListBox As ListBox
    Friend WithEvents IncidentOffset2 As NumericUpDown
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents FireStationTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents UserNameTextBox As TextBox
    Friend WithEvents popPortNumber As NumericUpDown
    Friend WithEvents PopHostTextBox As TextBox
    Friend WithEvents ApparatusTextBox As TextBox
    Friend WithEvents NfirsIncidentNumberOffset As NumericUpDown
    Friend WithEvents AcceptEmailFromTextBox As TextBox
    Friend WithEvents SubjectFilterTextBox As TextBox
    Friend WithEvents FireStationBindingSource As BindingSource
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
End Class
