<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCivilianCasualties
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
        Dim C_Incident_NumberLabel As System.Windows.Forms.Label
        Dim C_Casualty_NumberLabel As System.Windows.Forms.Label
        Dim C_First_NameLabel As System.Windows.Forms.Label
        Dim C_Middle_InitialLabel As System.Windows.Forms.Label
        Dim C_Last_NameLabel As System.Windows.Forms.Label
        Dim C_AgeLabel As System.Windows.Forms.Label
        Dim C_GenderLabel As System.Windows.Forms.Label
        Dim C_RaceLabel As System.Windows.Forms.Label
        Dim C_EthnicityLabel As System.Windows.Forms.Label
        Dim C_AffiliationLabel As System.Windows.Forms.Label
        Dim C_SeverityLabel As System.Windows.Forms.Label
        Dim C_Story_of_InjuryLabel As System.Windows.Forms.Label
        Dim C_Story_of_IncidentLabel As System.Windows.Forms.Label
        Dim C_Human_FactorsLabel As System.Windows.Forms.Label
        Dim C_Contributing_FactorsLabel As System.Windows.Forms.Label
        Dim C_Activity_when_InjuredLabel As System.Windows.Forms.Label
        Dim C_Location_of_IncidentLabel As System.Windows.Forms.Label
        Dim C_General_LocationLabel As System.Windows.Forms.Label
        Dim C_Specific_LocationLabel As System.Windows.Forms.Label
        Dim C_Cause_of_InjuryLabel As System.Windows.Forms.Label
        Dim C_Pri_Apparent_SymtomLabel As System.Windows.Forms.Label
        Dim C_Pri_Area_of_Body_InjuredLabel As System.Windows.Forms.Label
        Dim C_SuffixLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim Incidents_IncidentIDLabel As System.Windows.Forms.Label
        Dim CivillianFireCasualtyIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCivilianCasualties))
        Me.C_Incident_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.C_Casualty_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.C_First_NameTextBox = New System.Windows.Forms.TextBox()
        Me.C_Middle_InitialTextBox = New System.Windows.Forms.TextBox()
        Me.C_Last_NameTextBox = New System.Windows.Forms.TextBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSAve = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.tblCivillianFireCasualtyDataGridView = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C_AgeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.C_GenderComboBox = New System.Windows.Forms.ComboBox()
        Me.C_RaceComboBox = New System.Windows.Forms.ComboBox()
        Me.C_EthnicityComboBox = New System.Windows.Forms.ComboBox()
        Me.C_AffiliationComboBox = New System.Windows.Forms.ComboBox()
        Me.C_SeverityComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Human_FactorsComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Contributing_FactorsComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Activity_when_InjuredComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Location_of_IncidentComboBox = New System.Windows.Forms.ComboBox()
        Me.C_General_LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Specific_LocationComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Cause_of_InjuryComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Pri_Apparent_SymtomComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Pri_Area_of_Body_InjuredComboBox = New System.Windows.Forms.ComboBox()
        Me.C_SuffixComboBox = New System.Windows.Forms.ComboBox()
        Me.C_Story_of_IncidentNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.C_Story_of_InjuryNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.CivillianFireCasualtyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CivillianFireCasualtyTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.CivillianFireCasualtyTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.Incidents_IncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.CivillianFireCasualtyIDTextBox = New System.Windows.Forms.TextBox()
        Me.CasualtyNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MiddleInitialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        C_Incident_NumberLabel = New System.Windows.Forms.Label()
        C_Casualty_NumberLabel = New System.Windows.Forms.Label()
        C_First_NameLabel = New System.Windows.Forms.Label()
        C_Middle_InitialLabel = New System.Windows.Forms.Label()
        C_Last_NameLabel = New System.Windows.Forms.Label()
        C_AgeLabel = New System.Windows.Forms.Label()
        C_GenderLabel = New System.Windows.Forms.Label()
        C_RaceLabel = New System.Windows.Forms.Label()
        C_EthnicityLabel = New System.Windows.Forms.Label()
        C_AffiliationLabel = New System.Windows.Forms.Label()
        C_SeverityLabel = New System.Windows.Forms.Label()
        C_Story_of_InjuryLabel = New System.Windows.Forms.Label()
        C_Story_of_IncidentLabel = New System.Windows.Forms.Label()
        C_Human_FactorsLabel = New System.Windows.Forms.Label()
        C_Contributing_FactorsLabel = New System.Windows.Forms.Label()
        C_Activity_when_InjuredLabel = New System.Windows.Forms.Label()
        C_Location_of_IncidentLabel = New System.Windows.Forms.Label()
        C_General_LocationLabel = New System.Windows.Forms.Label()
        C_Specific_LocationLabel = New System.Windows.Forms.Label()
        C_Cause_of_InjuryLabel = New System.Windows.Forms.Label()
        C_Pri_Apparent_SymtomLabel = New System.Windows.Forms.Label()
        C_Pri_Area_of_Body_InjuredLabel = New System.Windows.Forms.Label()
        C_SuffixLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        Incidents_IncidentIDLabel = New System.Windows.Forms.Label()
        CivillianFireCasualtyIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSAve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblCivillianFireCasualtyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_AgeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Story_of_IncidentNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Story_of_InjuryNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CivillianFireCasualtyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C_Incident_NumberLabel
        '
        C_Incident_NumberLabel.AutoSize = True
        C_Incident_NumberLabel.Location = New System.Drawing.Point(57, 307)
        C_Incident_NumberLabel.Name = "C_Incident_NumberLabel"
        C_Incident_NumberLabel.Size = New System.Drawing.Size(107, 16)
        C_Incident_NumberLabel.TabIndex = 306
        C_Incident_NumberLabel.Text = "Incident Number:"
        '
        'C_Casualty_NumberLabel
        '
        C_Casualty_NumberLabel.AutoSize = True
        C_Casualty_NumberLabel.Location = New System.Drawing.Point(326, 307)
        C_Casualty_NumberLabel.Name = "C_Casualty_NumberLabel"
        C_Casualty_NumberLabel.Size = New System.Drawing.Size(110, 16)
        C_Casualty_NumberLabel.TabIndex = 307
        C_Casualty_NumberLabel.Text = "Casualty Number:"
        '
        'C_First_NameLabel
        '
        C_First_NameLabel.AutoSize = True
        C_First_NameLabel.Location = New System.Drawing.Point(86, 336)
        C_First_NameLabel.Name = "C_First_NameLabel"
        C_First_NameLabel.Size = New System.Drawing.Size(75, 16)
        C_First_NameLabel.TabIndex = 308
        C_First_NameLabel.Text = "First Name:"
        '
        'C_Middle_InitialLabel
        '
        C_Middle_InitialLabel.AutoSize = True
        C_Middle_InitialLabel.Location = New System.Drawing.Point(602, 336)
        C_Middle_InitialLabel.Name = "C_Middle_InitialLabel"
        C_Middle_InitialLabel.Size = New System.Drawing.Size(27, 16)
        C_Middle_InitialLabel.TabIndex = 309
        C_Middle_InitialLabel.Text = "MI:"
        '
        'C_Last_NameLabel
        '
        C_Last_NameLabel.AutoSize = True
        C_Last_NameLabel.Location = New System.Drawing.Point(363, 336)
        C_Last_NameLabel.Name = "C_Last_NameLabel"
        C_Last_NameLabel.Size = New System.Drawing.Size(73, 16)
        C_Last_NameLabel.TabIndex = 310
        C_Last_NameLabel.Text = "Last Name:"
        '
        'C_AgeLabel
        '
        C_AgeLabel.AutoSize = True
        C_AgeLabel.Location = New System.Drawing.Point(869, 338)
        C_AgeLabel.Name = "C_AgeLabel"
        C_AgeLabel.Size = New System.Drawing.Size(35, 16)
        C_AgeLabel.TabIndex = 325
        C_AgeLabel.Text = "Age:"
        '
        'C_GenderLabel
        '
        C_GenderLabel.AutoSize = True
        C_GenderLabel.Location = New System.Drawing.Point(1005, 336)
        C_GenderLabel.Name = "C_GenderLabel"
        C_GenderLabel.Size = New System.Drawing.Size(54, 16)
        C_GenderLabel.TabIndex = 326
        C_GenderLabel.Text = "Gender:"
        '
        'C_RaceLabel
        '
        C_RaceLabel.AutoSize = True
        C_RaceLabel.Location = New System.Drawing.Point(120, 392)
        C_RaceLabel.Name = "C_RaceLabel"
        C_RaceLabel.Size = New System.Drawing.Size(41, 16)
        C_RaceLabel.TabIndex = 327
        C_RaceLabel.Text = "Race:"
        '
        'C_EthnicityLabel
        '
        C_EthnicityLabel.AutoSize = True
        C_EthnicityLabel.Location = New System.Drawing.Point(101, 422)
        C_EthnicityLabel.Name = "C_EthnicityLabel"
        C_EthnicityLabel.Size = New System.Drawing.Size(60, 16)
        C_EthnicityLabel.TabIndex = 328
        C_EthnicityLabel.Text = "Ethnicity:"
        '
        'C_AffiliationLabel
        '
        C_AffiliationLabel.AutoSize = True
        C_AffiliationLabel.Location = New System.Drawing.Point(95, 452)
        C_AffiliationLabel.Name = "C_AffiliationLabel"
        C_AffiliationLabel.Size = New System.Drawing.Size(66, 16)
        C_AffiliationLabel.TabIndex = 329
        C_AffiliationLabel.Text = "Affiliation:"
        '
        'C_SeverityLabel
        '
        C_SeverityLabel.AutoSize = True
        C_SeverityLabel.Location = New System.Drawing.Point(102, 512)
        C_SeverityLabel.Name = "C_SeverityLabel"
        C_SeverityLabel.Size = New System.Drawing.Size(59, 16)
        C_SeverityLabel.TabIndex = 330
        C_SeverityLabel.Text = "Severity:"
        '
        'C_Story_of_InjuryLabel
        '
        C_Story_of_InjuryLabel.AutoSize = True
        C_Story_of_InjuryLabel.Location = New System.Drawing.Point(36, 570)
        C_Story_of_InjuryLabel.Name = "C_Story_of_InjuryLabel"
        C_Story_of_InjuryLabel.Size = New System.Drawing.Size(128, 16)
        C_Story_of_InjuryLabel.TabIndex = 331
        C_Story_of_InjuryLabel.Text = "Story of injury + / - :"
        '
        'C_Story_of_IncidentLabel
        '
        C_Story_of_IncidentLabel.AutoSize = True
        C_Story_of_IncidentLabel.Location = New System.Drawing.Point(24, 541)
        C_Story_of_IncidentLabel.Name = "C_Story_of_IncidentLabel"
        C_Story_of_IncidentLabel.Size = New System.Drawing.Size(140, 16)
        C_Story_of_IncidentLabel.TabIndex = 332
        C_Story_of_IncidentLabel.Text = "Story of incident + / - :"
        '
        'C_Human_FactorsLabel
        '
        C_Human_FactorsLabel.AutoSize = True
        C_Human_FactorsLabel.Location = New System.Drawing.Point(687, 392)
        C_Human_FactorsLabel.Name = "C_Human_FactorsLabel"
        C_Human_FactorsLabel.Size = New System.Drawing.Size(96, 16)
        C_Human_FactorsLabel.TabIndex = 333
        C_Human_FactorsLabel.Text = "Human factors:"
        '
        'C_Contributing_FactorsLabel
        '
        C_Contributing_FactorsLabel.AutoSize = True
        C_Contributing_FactorsLabel.Location = New System.Drawing.Point(658, 422)
        C_Contributing_FactorsLabel.Name = "C_Contributing_FactorsLabel"
        C_Contributing_FactorsLabel.Size = New System.Drawing.Size(125, 16)
        C_Contributing_FactorsLabel.TabIndex = 334
        C_Contributing_FactorsLabel.Text = "Contributing factors:"
        '
        'C_Activity_when_InjuredLabel
        '
        C_Activity_when_InjuredLabel.AutoSize = True
        C_Activity_when_InjuredLabel.Location = New System.Drawing.Point(651, 452)
        C_Activity_when_InjuredLabel.Name = "C_Activity_when_InjuredLabel"
        C_Activity_when_InjuredLabel.Size = New System.Drawing.Size(132, 16)
        C_Activity_when_InjuredLabel.TabIndex = 335
        C_Activity_when_InjuredLabel.Text = "Activity when injured:"
        '
        'C_Location_of_IncidentLabel
        '
        C_Location_of_IncidentLabel.AutoSize = True
        C_Location_of_IncidentLabel.Location = New System.Drawing.Point(619, 482)
        C_Location_of_IncidentLabel.Name = "C_Location_of_IncidentLabel"
        C_Location_of_IncidentLabel.Size = New System.Drawing.Size(167, 16)
        C_Location_of_IncidentLabel.TabIndex = 336
        C_Location_of_IncidentLabel.Text = "Location at time of incident:"
        '
        'C_General_LocationLabel
        '
        C_General_LocationLabel.AutoSize = True
        C_General_LocationLabel.Location = New System.Drawing.Point(586, 512)
        C_General_LocationLabel.Name = "C_General_LocationLabel"
        C_General_LocationLabel.Size = New System.Drawing.Size(200, 16)
        C_General_LocationLabel.TabIndex = 337
        C_General_LocationLabel.Text = "General location at time of injury:"
        '
        'C_Specific_LocationLabel
        '
        C_Specific_LocationLabel.AutoSize = True
        C_Specific_LocationLabel.Location = New System.Drawing.Point(681, 542)
        C_Specific_LocationLabel.Name = "C_Specific_LocationLabel"
        C_Specific_LocationLabel.Size = New System.Drawing.Size(105, 16)
        C_Specific_LocationLabel.TabIndex = 338
        C_Specific_LocationLabel.Text = "Specific location:"
        '
        'C_Cause_of_InjuryLabel
        '
        C_Cause_of_InjuryLabel.AutoSize = True
        C_Cause_of_InjuryLabel.Location = New System.Drawing.Point(62, 482)
        C_Cause_of_InjuryLabel.Name = "C_Cause_of_InjuryLabel"
        C_Cause_of_InjuryLabel.Size = New System.Drawing.Size(99, 16)
        C_Cause_of_InjuryLabel.TabIndex = 339
        C_Cause_of_InjuryLabel.Text = "Cause of injury:"
        '
        'C_Pri_Apparent_SymtomLabel
        '
        C_Pri_Apparent_SymtomLabel.AutoSize = True
        C_Pri_Apparent_SymtomLabel.Location = New System.Drawing.Point(618, 572)
        C_Pri_Apparent_SymtomLabel.Name = "C_Pri_Apparent_SymtomLabel"
        C_Pri_Apparent_SymtomLabel.Size = New System.Drawing.Size(168, 16)
        C_Pri_Apparent_SymtomLabel.TabIndex = 340
        C_Pri_Apparent_SymtomLabel.Text = "Primary apparent symptom:"
        '
        'C_Pri_Area_of_Body_InjuredLabel
        '
        C_Pri_Area_of_Body_InjuredLabel.AutoSize = True
        C_Pri_Area_of_Body_InjuredLabel.Location = New System.Drawing.Point(612, 602)
        C_Pri_Area_of_Body_InjuredLabel.Name = "C_Pri_Area_of_Body_InjuredLabel"
        C_Pri_Area_of_Body_InjuredLabel.Size = New System.Drawing.Size(174, 16)
        C_Pri_Area_of_Body_InjuredLabel.TabIndex = 341
        C_Pri_Area_of_Body_InjuredLabel.Text = "Primary part of body injured:"
        '
        'C_SuffixLabel
        '
        C_SuffixLabel.AutoSize = True
        C_SuffixLabel.Location = New System.Drawing.Point(702, 336)
        C_SuffixLabel.Name = "C_SuffixLabel"
        C_SuffixLabel.Size = New System.Drawing.Size(45, 16)
        C_SuffixLabel.TabIndex = 342
        C_SuffixLabel.Text = "Suffix:"
        '
        'C_Incident_NumberTextBox
        '
        Me.C_Incident_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "IncidentNFIRS", True))
        Me.C_Incident_NumberTextBox.Enabled = False
        Me.C_Incident_NumberTextBox.Location = New System.Drawing.Point(170, 304)
        Me.C_Incident_NumberTextBox.Name = "C_Incident_NumberTextBox"
        Me.C_Incident_NumberTextBox.ReadOnly = True
        Me.C_Incident_NumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.C_Incident_NumberTextBox.TabIndex = 307
        Me.C_Incident_NumberTextBox.TabStop = False
        '
        'C_Casualty_NumberTextBox
        '
        Me.C_Casualty_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "CasualtyNumber", True))
        Me.C_Casualty_NumberTextBox.Enabled = False
        Me.C_Casualty_NumberTextBox.Location = New System.Drawing.Point(442, 304)
        Me.C_Casualty_NumberTextBox.Name = "C_Casualty_NumberTextBox"
        Me.C_Casualty_NumberTextBox.ReadOnly = True
        Me.C_Casualty_NumberTextBox.Size = New System.Drawing.Size(35, 23)
        Me.C_Casualty_NumberTextBox.TabIndex = 308
        Me.C_Casualty_NumberTextBox.TabStop = False
        '
        'C_First_NameTextBox
        '
        Me.C_First_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "FirstName", True))
        Me.C_First_NameTextBox.Location = New System.Drawing.Point(170, 333)
        Me.C_First_NameTextBox.Name = "C_First_NameTextBox"
        Me.C_First_NameTextBox.Size = New System.Drawing.Size(164, 23)
        Me.C_First_NameTextBox.TabIndex = 0
        '
        'C_Middle_InitialTextBox
        '
        Me.C_Middle_InitialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "MiddleInitial", True))
        Me.C_Middle_InitialTextBox.Location = New System.Drawing.Point(635, 333)
        Me.C_Middle_InitialTextBox.Name = "C_Middle_InitialTextBox"
        Me.C_Middle_InitialTextBox.Size = New System.Drawing.Size(32, 23)
        Me.C_Middle_InitialTextBox.TabIndex = 2
        '
        'C_Last_NameTextBox
        '
        Me.C_Last_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "LastName", True))
        Me.C_Last_NameTextBox.Location = New System.Drawing.Point(442, 333)
        Me.C_Last_NameTextBox.Name = "C_Last_NameTextBox"
        Me.C_Last_NameTextBox.Size = New System.Drawing.Size(134, 23)
        Me.C_Last_NameTextBox.TabIndex = 1
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(73, 12)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 324
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Casualty")
        '
        'PicSAve
        '
        Me.PicSAve.Image = Global.Data_Demon.My.Resources.Resources.FloppyDisk
        Me.PicSAve.Location = New System.Drawing.Point(41, 12)
        Me.PicSAve.Name = "PicSAve"
        Me.PicSAve.Size = New System.Drawing.Size(26, 26)
        Me.PicSAve.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSAve.TabIndex = 323
        Me.PicSAve.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSAve, "Save Casualty")
        '
        'PicDelete
        '
        Me.PicDelete.Image = Global.Data_Demon.My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(107, 12)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 322
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Casualty")
        '
        'tblCivillianFireCasualtyDataGridView
        '
        Me.tblCivillianFireCasualtyDataGridView.AllowUserToAddRows = False
        Me.tblCivillianFireCasualtyDataGridView.AllowUserToDeleteRows = False
        Me.tblCivillianFireCasualtyDataGridView.AllowUserToResizeColumns = False
        Me.tblCivillianFireCasualtyDataGridView.AllowUserToResizeRows = False
        Me.tblCivillianFireCasualtyDataGridView.AutoGenerateColumns = False
        Me.tblCivillianFireCasualtyDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.tblCivillianFireCasualtyDataGridView.ColumnHeadersHeight = 25
        Me.tblCivillianFireCasualtyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.tblCivillianFireCasualtyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CasualtyNumberDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.MiddleInitialDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.GenderDataGridViewTextBoxColumn, Me.AgeDataGridViewTextBoxColumn, Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn})
        Me.tblCivillianFireCasualtyDataGridView.DataSource = Me.CivillianFireCasualtyBindingSource
        Me.tblCivillianFireCasualtyDataGridView.Location = New System.Drawing.Point(41, 67)
        Me.tblCivillianFireCasualtyDataGridView.MultiSelect = False
        Me.tblCivillianFireCasualtyDataGridView.Name = "tblCivillianFireCasualtyDataGridView"
        Me.tblCivillianFireCasualtyDataGridView.ReadOnly = True
        Me.tblCivillianFireCasualtyDataGridView.RowHeadersVisible = False
        Me.tblCivillianFireCasualtyDataGridView.RowHeadersWidth = 25
        Me.tblCivillianFireCasualtyDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.tblCivillianFireCasualtyDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tblCivillianFireCasualtyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.tblCivillianFireCasualtyDataGridView.Size = New System.Drawing.Size(1123, 204)
        Me.tblCivillianFireCasualtyDataGridView.TabIndex = 321
        '
        'C_AgeNumericUpDown
        '
        Me.C_AgeNumericUpDown.DataBindings.Add("Value", Me.CivillianFireCasualtyBindingSource, "Age", True)
        Me.C_AgeNumericUpDown.Location = New System.Drawing.Point(910, 334)
        Me.C_AgeNumericUpDown.Name = "C_AgeNumericUpDown"
        Me.C_AgeNumericUpDown.Size = New System.Drawing.Size(59, 23)
        Me.C_AgeNumericUpDown.TabIndex = 4
        '
        'C_GenderComboBox
        '
        Me.C_GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Gender", True))
        Me.C_GenderComboBox.FormattingEnabled = True
        Me.C_GenderComboBox.Items.AddRange(New Object() {"1 Male", "2 Female"})
        Me.C_GenderComboBox.Location = New System.Drawing.Point(1065, 333)
        Me.C_GenderComboBox.Name = "C_GenderComboBox"
        Me.C_GenderComboBox.Size = New System.Drawing.Size(95, 24)
        Me.C_GenderComboBox.TabIndex = 5
        '
        'C_RaceComboBox
        '
        Me.C_RaceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Race", True))
        Me.C_RaceComboBox.FormattingEnabled = True
        Me.C_RaceComboBox.Items.AddRange(New Object() {"1 White", "2 Black or African American", "3 American Indian or Alaska native", "4 Asian", "5 Native Hawaiian or other Pacific Islander", "0 Other, includes multiracial", "U Undetermined"})
        Me.C_RaceComboBox.Location = New System.Drawing.Point(170, 389)
        Me.C_RaceComboBox.Name = "C_RaceComboBox"
        Me.C_RaceComboBox.Size = New System.Drawing.Size(302, 24)
        Me.C_RaceComboBox.TabIndex = 6
        '
        'C_EthnicityComboBox
        '
        Me.C_EthnicityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Ethnicity", True))
        Me.C_EthnicityComboBox.FormattingEnabled = True
        Me.C_EthnicityComboBox.Items.AddRange(New Object() {"1 Hispanic or Latino", "0 Non Hispanic or Latino"})
        Me.C_EthnicityComboBox.Location = New System.Drawing.Point(170, 419)
        Me.C_EthnicityComboBox.Name = "C_EthnicityComboBox"
        Me.C_EthnicityComboBox.Size = New System.Drawing.Size(302, 24)
        Me.C_EthnicityComboBox.TabIndex = 7
        '
        'C_AffiliationComboBox
        '
        Me.C_AffiliationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Affiliation", True))
        Me.C_AffiliationComboBox.FormattingEnabled = True
        Me.C_AffiliationComboBox.Items.AddRange(New Object() {"1 Civilian", "2 EMS", "3 Police", "0 Other"})
        Me.C_AffiliationComboBox.Location = New System.Drawing.Point(170, 449)
        Me.C_AffiliationComboBox.Name = "C_AffiliationComboBox"
        Me.C_AffiliationComboBox.Size = New System.Drawing.Size(302, 24)
        Me.C_AffiliationComboBox.TabIndex = 8
        '
        'C_SeverityComboBox
        '
        Me.C_SeverityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Severity", True))
        Me.C_SeverityComboBox.FormattingEnabled = True
        Me.C_SeverityComboBox.Items.AddRange(New Object() {"1 Minor", "2 Moderate", "3 Severe", "4 Life Threatening", "5 Death"})
        Me.C_SeverityComboBox.Location = New System.Drawing.Point(170, 509)
        Me.C_SeverityComboBox.Name = "C_SeverityComboBox"
        Me.C_SeverityComboBox.Size = New System.Drawing.Size(302, 24)
        Me.C_SeverityComboBox.TabIndex = 10
        '
        'C_Human_FactorsComboBox
        '
        Me.C_Human_FactorsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "HumanFactors", True))
        Me.C_Human_FactorsComboBox.FormattingEnabled = True
        Me.C_Human_FactorsComboBox.Items.AddRange(New Object() {"1 Asleep, no known impairment", "2 Unconscious", "3 Possibly impaired by alcohol", "4 Possibly impaired by drugs", "5 Possibly mentally disabled", "6 Physically disabled", "7 Physically restrained", "8 Unattended or unsupervised person", "N None"})
        Me.C_Human_FactorsComboBox.Location = New System.Drawing.Point(792, 389)
        Me.C_Human_FactorsComboBox.Name = "C_Human_FactorsComboBox"
        Me.C_Human_FactorsComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Human_FactorsComboBox.TabIndex = 13
        '
        'C_Contributing_FactorsComboBox
        '
        Me.C_Contributing_FactorsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "ContributingFactors", True))
        Me.C_Contributing_FactorsComboBox.FormattingEnabled = True
        Me.C_Contributing_FactorsComboBox.Items.AddRange(New Object() {"10 Egress problem, other", "11 Crowd situation, limited exits", "12 Mechanical obstacles to exit", "13 Locked exit or other problem with exit", "14 Problem with quick release security bars", "15 Burglar or security bar, intrusion barrier", "16 Window type or size impeded egress", "20 Fire pattern, other", "21 Exits blocked by flame", "22 Exits blocked by smoke", "23 Vision blocked or impaired by smoke", "24 Trapped above fire", "25 Trapped below fire", "30 Escape, other", "31 Unfamiliar with exits", "32 Excessive travel distance to nearest exit", "33 Chose inappropriate exit route", "34 Re-entered building", "35 Clothing caught fire while escaping", "40 Collapse, other", "41 Roof collapse", "42 Wall collapse", "43 Floor collapse", "50 Vehicle-related, other", "51 Trapped in/by vehicle", "52 Vehicle collision, rollover", "60 Equipment-related factors, other", "61 Unvented heating equipment", "62 Improper use of heating equipment", "63 Improper use of cooking equipment", "91 Clothing burned, not while escaping", "92 Overexertion", "00 Factor contributing to injury, other", "NN None"})
        Me.C_Contributing_FactorsComboBox.Location = New System.Drawing.Point(792, 419)
        Me.C_Contributing_FactorsComboBox.Name = "C_Contributing_FactorsComboBox"
        Me.C_Contributing_FactorsComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Contributing_FactorsComboBox.TabIndex = 14
        '
        'C_Activity_when_InjuredComboBox
        '
        Me.C_Activity_when_InjuredComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "ActivityWhenInjured", True))
        Me.C_Activity_when_InjuredComboBox.FormattingEnabled = True
        Me.C_Activity_when_InjuredComboBox.Items.AddRange(New Object() {"1 Escaping", "2 Rescue attempt", "3 Fire control", "4 Returning to vicinity of fire before control of fire", "5 Returning to vicinity of fire after control of fire", "6 Sleeping", "7 Unable to act", "8 Irrational act", "0 Activity, other", "U Undetermined"})
        Me.C_Activity_when_InjuredComboBox.Location = New System.Drawing.Point(792, 449)
        Me.C_Activity_when_InjuredComboBox.Name = "C_Activity_when_InjuredComboBox"
        Me.C_Activity_when_InjuredComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Activity_when_InjuredComboBox.TabIndex = 15
        '
        'C_Location_of_IncidentComboBox
        '
        Me.C_Location_of_IncidentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "LocationOfIncident", True))
        Me.C_Location_of_IncidentComboBox.FormattingEnabled = True
        Me.C_Location_of_IncidentComboBox.Items.AddRange(New Object() {"1 In area of origin and not involved in starting the fire", "2 Not in area and not involved in starting the fire", "3 Not in area of origin, but involved in starting the fire", "4 In area of ignition and involved in starting the fire", "0 Other location", "U Undetermined"})
        Me.C_Location_of_IncidentComboBox.Location = New System.Drawing.Point(792, 479)
        Me.C_Location_of_IncidentComboBox.Name = "C_Location_of_IncidentComboBox"
        Me.C_Location_of_IncidentComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Location_of_IncidentComboBox.TabIndex = 16
        '
        'C_General_LocationComboBox
        '
        Me.C_General_LocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "GeneralLocation", True))
        Me.C_General_LocationComboBox.FormattingEnabled = True
        Me.C_General_LocationComboBox.Items.AddRange(New Object() {"1 In area of fire origin", "2 In building of origin, but not in area of origin", "3 Outside, not in area of origin", "U Undetermined"})
        Me.C_General_LocationComboBox.Location = New System.Drawing.Point(792, 509)
        Me.C_General_LocationComboBox.Name = "C_General_LocationComboBox"
        Me.C_General_LocationComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_General_LocationComboBox.TabIndex = 17
        '
        'C_Specific_LocationComboBox
        '
        Me.C_Specific_LocationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "SpecificLocation", True))
        Me.C_Specific_LocationComboBox.FormattingEnabled = True
        Me.C_Specific_LocationComboBox.Items.AddRange(New Object() {"01 Hallway corridor, mall", "02 Exterior stairway, ramp, or fire escape", "03 Interior stairway or ramp", "04 Escalator: exterior, interior", "05 Entranceway, lobby", "09 Egress/exit, other", "10 Assembly or sales area, other", "11 Arena, assembly area w/ fixed seats - 100+ pers", "12 Assembly area without fixed seats - 100+ person", "13 Assembly area - less than 100 persons", "14 Common room, den, family room, living room", "15 Sales area, showroom (excludes display window)", "16 Art gallery, exhibit hall, library", "17 Swimming pool", "20 Function areas, other", "21 Bedroom < 5 persons included are jail or prison", "22 Bedroom - 5+ persons; including dormitory", "23 Dining room, cafeteria, bar area", "24 Cooking area, kitchen", "25 Bathroom, checkroom, lavatory, locker room", "26 Laundry area, wash house (laundry)", "27 Office", "28 Personal service area, barber/beauty salon area", "30 Technical processing areas, other", "31 Laboratory", "32 Dark room, photography area, or printing area", "33 Treatment - first aid area, surgery area", "34 Surgery area - major operations, operating room", "35 Computer room, control room or center", "36 Stage area - performance, basketball court, box", "37 Projection room, spotlight area", "38 Processing/manufacturing area, workroom", "40 Storage area, other", "41 Storage room, area, tank, or bin", "42 Closet", "43 Storage: supplies or tools; dead storage", "44 Records storage room, storage vault", "45 Shipping/receiving area; loading area, dock", "46 Chute/container - trash, rubbish, waste", "47 Vehicle storage area; garage, carport", "50 Service facilities, other", "51 Dumbwaiter or elevator shaft", "52 Conduit, pipe, utility, or ventilation shaft", "53 Light shaft", "54 Chute; laundry or mail, excluding trash chutes", "55 Duct: hvac, cable, exhaust, heating, or AC", "56 Display window", "58 Conveyor", "60 Equipment or service area, other", "61 Machinery room or area; elevator machinery room", "62 Heating room or area, water heater area", "63 Switchgear area, transformer vault", "64 Incinerator area", "65 Maintenance shop or area, paint shop or area", "66 Cell, test", "67 Enclosure, pressurized air", "68 Enclosure with enriched oxygen atmosphere", "70 Structural area, other", "71 Substructure area or space, crawl space", "72 Exterior balcony, unenclosed porch", "73 Ceiling and floor assembly, crawl space between", "74 Attic: vacant, crawl space above top story", "75 Wall assembly, concealed wall space", "76 Wall surface: exterior", "77 Roof surface: exterior", "78 Awning", "80 Vehicle area, other", "81 Passenger area of transportation equipment", "82 Cargo/trunk area—all vehicles", "83 Engine area, running gear, wheel area", "84 Fuel tank, fuel line", "85 Separate control area of transportation", "86 Exterior, exposed surface", "90 Outside area, other", "91 Railroad right-of-way: on or near", "92 Highway, parking lot, street: on or near", "93 Courtyard, patio, terrace", "94 Open area, outside; including farmland, field", "95 Wildland, woods", "96 Construction/renovation area", "97 Multiple areas", "98 Vacant structural area", "00 Other, not listed in tree", "UU Undetermined"})
        Me.C_Specific_LocationComboBox.Location = New System.Drawing.Point(792, 539)
        Me.C_Specific_LocationComboBox.Name = "C_Specific_LocationComboBox"
        Me.C_Specific_LocationComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Specific_LocationComboBox.TabIndex = 18
        '
        'C_Cause_of_InjuryComboBox
        '
        Me.C_Cause_of_InjuryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "CauseOfInjury", True))
        Me.C_Cause_of_InjuryComboBox.FormattingEnabled = True
        Me.C_Cause_of_InjuryComboBox.Items.AddRange(New Object() {"1 Exposed to smoke", "2 Exposed to toxic fumes", "3 Jumped to escape", "4 Fell, slipped, or tripped", "5 Caught or trapped", "6 Structural collapse", "7 Struck by object", "8 Overexertion", "9 Multiple causes", "0 Cause of injury, other", "U Undetermined", "N None"})
        Me.C_Cause_of_InjuryComboBox.Location = New System.Drawing.Point(170, 479)
        Me.C_Cause_of_InjuryComboBox.Name = "C_Cause_of_InjuryComboBox"
        Me.C_Cause_of_InjuryComboBox.Size = New System.Drawing.Size(302, 24)
        Me.C_Cause_of_InjuryComboBox.TabIndex = 9
        '
        'C_Pri_Apparent_SymtomComboBox
        '
        Me.C_Pri_Apparent_SymtomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "PriApparentSymtom", True))
        Me.C_Pri_Apparent_SymtomComboBox.FormattingEnabled = True
        Me.C_Pri_Apparent_SymtomComboBox.Items.AddRange(New Object() {"01 Smoke inhalation", "02 Hazardous fumes inhalation", "03 Breathing difficulty or shortness of breath", "11 Burns and smoke inhalation", "12 Burns only, thermal", "13 Burn, scald", "14 Burn, chemical", "15 Burn, electric", "21 Cut or laceration", "22 Stab wound/puncture wound: penetrating", "23 Gunshot wound; projectile wound", "24 Contusion/bruise, minor trauma", "25 Abrasion", "31 Dislocation", "32 Fracture", "33 Strain or sprain", "34 Swelling", "35 Crushing", "36 Amputation", "41 Cardiac symptoms", "42 Cardiac arrest", "43 Stroke", "44 Respiratory arrest", "51 Chills", "52 Fever", "53 Nausea", "54 Vomiting", "55 Numbness or tingling, paresthesia", "56 Paralysis", "57 Frostbite", "50 Sickness, other", "61 Miscarriage", "62 Eye trauma, avulsion", "63 Drowning", "64 Foreign body obstruction", "65 Electric shock", "66 Poison", "71 Convulsion or seizure", "72 Internal trauma", "73 Hemorrhaging, bleeding internally", "81 Disorientation", "82 Dizziness/fainting/weakness", "83 Exhaustion/fatigue, including heat exhaustion", "84 Heat stroke", "85 Dehydration", "91 Allergic reaction, including anaphylactic shock", "92 Drug overdose", "93 Alcohol impairment", "94 Emotional/psychological stress", "95 Mental disorder", "96 Shock", "97 Unconscious", "98 Pain only", "00 Primary apparent symptom, other", "NN None", "UU Undetermined"})
        Me.C_Pri_Apparent_SymtomComboBox.Location = New System.Drawing.Point(792, 569)
        Me.C_Pri_Apparent_SymtomComboBox.Name = "C_Pri_Apparent_SymtomComboBox"
        Me.C_Pri_Apparent_SymtomComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Pri_Apparent_SymtomComboBox.TabIndex = 19
        '
        'C_Pri_Area_of_Body_InjuredComboBox
        '
        Me.C_Pri_Area_of_Body_InjuredComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "PriAreaOfBodyInjured", True))
        Me.C_Pri_Area_of_Body_InjuredComboBox.FormattingEnabled = True
        Me.C_Pri_Area_of_Body_InjuredComboBox.Items.AddRange(New Object() {"1 Head", "2 Neck or shoulder", "3 Thorax, includes chest and back, excludes spine", "4 Abdomen", "5 Spine", "6 Upper extremities", "7 Lower extremities", "8 Internal", "9 Multiple body parts", "0 Other area"})
        Me.C_Pri_Area_of_Body_InjuredComboBox.Location = New System.Drawing.Point(792, 599)
        Me.C_Pri_Area_of_Body_InjuredComboBox.Name = "C_Pri_Area_of_Body_InjuredComboBox"
        Me.C_Pri_Area_of_Body_InjuredComboBox.Size = New System.Drawing.Size(368, 24)
        Me.C_Pri_Area_of_Body_InjuredComboBox.TabIndex = 20
        '
        'C_SuffixComboBox
        '
        Me.C_SuffixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Suffix", True))
        Me.C_SuffixComboBox.FormattingEnabled = True
        Me.C_SuffixComboBox.Items.AddRange(New Object() {"JR", "SR", "I", "II", "III", "IV", "V", "MD", "DDS"})
        Me.C_SuffixComboBox.Location = New System.Drawing.Point(753, 333)
        Me.C_SuffixComboBox.Name = "C_SuffixComboBox"
        Me.C_SuffixComboBox.Size = New System.Drawing.Size(75, 24)
        Me.C_SuffixComboBox.TabIndex = 3
        '
        'C_Story_of_IncidentNumericUpDown
        '
        Me.C_Story_of_IncidentNumericUpDown.DataBindings.Add("Value", Me.CivillianFireCasualtyBindingSource, "StoryOfIncident", True)
        Me.C_Story_of_IncidentNumericUpDown.Location = New System.Drawing.Point(170, 539)
        Me.C_Story_of_IncidentNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.C_Story_of_IncidentNumericUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.C_Story_of_IncidentNumericUpDown.Name = "C_Story_of_IncidentNumericUpDown"
        Me.C_Story_of_IncidentNumericUpDown.Size = New System.Drawing.Size(66, 23)
        Me.C_Story_of_IncidentNumericUpDown.TabIndex = 11
        '
        'C_Story_of_InjuryNumericUpDown
        '
        Me.C_Story_of_InjuryNumericUpDown.DataBindings.Add("Value", Me.CivillianFireCasualtyBindingSource, "StoryOfInjury", True)
        Me.C_Story_of_InjuryNumericUpDown.Location = New System.Drawing.Point(170, 568)
        Me.C_Story_of_InjuryNumericUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.C_Story_of_InjuryNumericUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.C_Story_of_InjuryNumericUpDown.Name = "C_Story_of_InjuryNumericUpDown"
        Me.C_Story_of_InjuryNumericUpDown.Size = New System.Drawing.Size(66, 23)
        Me.C_Story_of_InjuryNumericUpDown.TabIndex = 12
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(101, 39)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 415
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(74, 39)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 414
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(39, 39)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 413
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CivillianFireCasualtyBindingSource
        '
        Me.CivillianFireCasualtyBindingSource.DataMember = "CivillianFireCasualty"
        Me.CivillianFireCasualtyBindingSource.DataSource = Me.DataDemonDataSet
        '
        'CivillianFireCasualtyTableAdapter
        '
        Me.CivillianFireCasualtyTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CivillianFireCasualtyTableAdapter = Me.CivillianFireCasualtyTableAdapter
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
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(339, 199)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 417
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(494, 196)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 418
        '
        'Incidents_IncidentIDLabel
        '
        Incidents_IncidentIDLabel.AutoSize = True
        Incidents_IncidentIDLabel.Location = New System.Drawing.Point(609, 199)
        Incidents_IncidentIDLabel.Name = "Incidents_IncidentIDLabel"
        Incidents_IncidentIDLabel.Size = New System.Drawing.Size(129, 16)
        Incidents_IncidentIDLabel.TabIndex = 418
        Incidents_IncidentIDLabel.Text = "Incidents Incident ID:"
        '
        'Incidents_IncidentIDTextBox
        '
        Me.Incidents_IncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "Incidents_IncidentID", True))
        Me.Incidents_IncidentIDTextBox.Location = New System.Drawing.Point(744, 196)
        Me.Incidents_IncidentIDTextBox.Name = "Incidents_IncidentIDTextBox"
        Me.Incidents_IncidentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Incidents_IncidentIDTextBox.TabIndex = 419
        '
        'CivillianFireCasualtyIDLabel
        '
        CivillianFireCasualtyIDLabel.AutoSize = True
        CivillianFireCasualtyIDLabel.Location = New System.Drawing.Point(63, 199)
        CivillianFireCasualtyIDLabel.Name = "CivillianFireCasualtyIDLabel"
        CivillianFireCasualtyIDLabel.Size = New System.Drawing.Size(150, 16)
        CivillianFireCasualtyIDLabel.TabIndex = 419
        CivillianFireCasualtyIDLabel.Text = "Civillian Fire Casualty ID:"
        '
        'CivillianFireCasualtyIDTextBox
        '
        Me.CivillianFireCasualtyIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CivillianFireCasualtyBindingSource, "CivillianFireCasualtyID", True))
        Me.CivillianFireCasualtyIDTextBox.Location = New System.Drawing.Point(219, 196)
        Me.CivillianFireCasualtyIDTextBox.Name = "CivillianFireCasualtyIDTextBox"
        Me.CivillianFireCasualtyIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CivillianFireCasualtyIDTextBox.TabIndex = 420
        '
        'CasualtyNumberDataGridViewTextBoxColumn
        '
        Me.CasualtyNumberDataGridViewTextBoxColumn.DataPropertyName = "CasualtyNumber"
        Me.CasualtyNumberDataGridViewTextBoxColumn.HeaderText = "Casualty Number"
        Me.CasualtyNumberDataGridViewTextBoxColumn.Name = "CasualtyNumberDataGridViewTextBoxColumn"
        Me.CasualtyNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.CasualtyNumberDataGridViewTextBoxColumn.Width = 125
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirstNameDataGridViewTextBoxColumn.Width = 200
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "Last Name"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LastNameDataGridViewTextBoxColumn.Width = 200
        '
        'MiddleInitialDataGridViewTextBoxColumn
        '
        Me.MiddleInitialDataGridViewTextBoxColumn.DataPropertyName = "MiddleInitial"
        Me.MiddleInitialDataGridViewTextBoxColumn.HeaderText = "Middle Initial"
        Me.MiddleInitialDataGridViewTextBoxColumn.Name = "MiddleInitialDataGridViewTextBoxColumn"
        Me.MiddleInitialDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.HeaderText = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.Name = "SuffixDataGridViewTextBoxColumn"
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GenderDataGridViewTextBoxColumn
        '
        Me.GenderDataGridViewTextBoxColumn.DataPropertyName = "Gender"
        Me.GenderDataGridViewTextBoxColumn.HeaderText = "Gender"
        Me.GenderDataGridViewTextBoxColumn.Name = "GenderDataGridViewTextBoxColumn"
        Me.GenderDataGridViewTextBoxColumn.ReadOnly = True
        Me.GenderDataGridViewTextBoxColumn.Width = 150
        '
        'AgeDataGridViewTextBoxColumn
        '
        Me.AgeDataGridViewTextBoxColumn.DataPropertyName = "Age"
        Me.AgeDataGridViewTextBoxColumn.HeaderText = "Age"
        Me.AgeDataGridViewTextBoxColumn.Name = "AgeDataGridViewTextBoxColumn"
        Me.AgeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AgeDataGridViewTextBoxColumn.Width = 250
        '
        'CivillianFireCasualtyIDDataGridViewTextBoxColumn
        '
        Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn.DataPropertyName = "CivillianFireCasualtyID"
        Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn.HeaderText = "CivillianFireCasualtyID"
        Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn.Name = "CivillianFireCasualtyIDDataGridViewTextBoxColumn"
        Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CivillianFireCasualtyIDDataGridViewTextBoxColumn.Visible = False
        '
        'frmCivilianCasualties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1213, 655)
        Me.Controls.Add(Me.tblCivillianFireCasualtyDataGridView)
        Me.Controls.Add(CivillianFireCasualtyIDLabel)
        Me.Controls.Add(Me.CivillianFireCasualtyIDTextBox)
        Me.Controls.Add(Incidents_IncidentIDLabel)
        Me.Controls.Add(Me.Incidents_IncidentIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSAve)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.C_Story_of_InjuryNumericUpDown)
        Me.Controls.Add(Me.C_Story_of_IncidentNumericUpDown)
        Me.Controls.Add(C_SuffixLabel)
        Me.Controls.Add(Me.C_SuffixComboBox)
        Me.Controls.Add(C_Pri_Area_of_Body_InjuredLabel)
        Me.Controls.Add(Me.C_Pri_Area_of_Body_InjuredComboBox)
        Me.Controls.Add(C_Pri_Apparent_SymtomLabel)
        Me.Controls.Add(Me.C_Pri_Apparent_SymtomComboBox)
        Me.Controls.Add(C_Cause_of_InjuryLabel)
        Me.Controls.Add(Me.C_Cause_of_InjuryComboBox)
        Me.Controls.Add(C_Specific_LocationLabel)
        Me.Controls.Add(Me.C_Specific_LocationComboBox)
        Me.Controls.Add(C_General_LocationLabel)
        Me.Controls.Add(Me.C_General_LocationComboBox)
        Me.Controls.Add(C_Location_of_IncidentLabel)
        Me.Controls.Add(Me.C_Location_of_IncidentComboBox)
        Me.Controls.Add(C_Activity_when_InjuredLabel)
        Me.Controls.Add(Me.C_Activity_when_InjuredComboBox)
        Me.Controls.Add(C_Contributing_FactorsLabel)
        Me.Controls.Add(Me.C_Contributing_FactorsComboBox)
        Me.Controls.Add(C_Human_FactorsLabel)
        Me.Controls.Add(Me.C_Human_FactorsComboBox)
        Me.Controls.Add(C_Story_of_IncidentLabel)
        Me.Controls.Add(C_Story_of_InjuryLabel)
        Me.Controls.Add(C_SeverityLabel)
        Me.Controls.Add(Me.C_SeverityComboBox)
        Me.Controls.Add(C_AffiliationLabel)
        Me.Controls.Add(Me.C_AffiliationComboBox)
        Me.Controls.Add(C_EthnicityLabel)
        Me.Controls.Add(Me.C_EthnicityComboBox)
        Me.Controls.Add(C_RaceLabel)
        Me.Controls.Add(Me.C_RaceComboBox)
        Me.Controls.Add(C_GenderLabel)
        Me.Controls.Add(Me.C_GenderComboBox)
        Me.Controls.Add(C_AgeLabel)
        Me.Controls.Add(Me.C_AgeNumericUpDown)
        Me.Controls.Add(C_Last_NameLabel)
        Me.Controls.Add(Me.C_Last_NameTextBox)
        Me.Controls.Add(C_Middle_InitialLabel)
        Me.Controls.Add(Me.C_Middle_InitialTextBox)
        Me.Controls.Add(C_First_NameLabel)
        Me.Controls.Add(Me.C_First_NameTextBox)
        Me.Controls.Add(C_Casualty_NumberLabel)
        Me.Controls.Add(Me.C_Casualty_NumberTextBox)
        Me.Controls.Add(C_Incident_NumberLabel)
        Me.Controls.Add(Me.C_Incident_NumberTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCivilianCasualties"
        Me.Text = "Civilian Casualties"
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSAve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblCivillianFireCasualtyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_AgeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Story_of_IncidentNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Story_of_InjuryNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CivillianFireCasualtyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C_First_NameTextBox As TextBox
    Friend WithEvents C_Middle_InitialTextBox As TextBox
    Friend WithEvents C_Last_NameTextBox As TextBox
    Friend WithEvents C_Incident_NumberTextBox As TextBox
    Friend WithEvents C_Casualty_NumberTextBox As TextBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicSAve As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents tblCivillianFireCasualtyDataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents C_AgeNumericUpDown As NumericUpDown
    Friend WithEvents C_GenderComboBox As ComboBox
    Friend WithEvents C_RaceComboBox As ComboBox
    Friend WithEvents C_EthnicityComboBox As ComboBox
    Friend WithEvents C_AffiliationComboBox As ComboBox
    Friend WithEvents C_SeverityComboBox As ComboBox
    Friend WithEvents C_Human_FactorsComboBox As ComboBox
    Friend WithEvents C_Contributing_FactorsComboBox As ComboBox
    Friend WithEvents C_Activity_when_InjuredComboBox As ComboBox
    Friend WithEvents C_Location_of_IncidentComboBox As ComboBox
    Friend WithEvents C_General_LocationComboBox As ComboBox
    Friend WithEvents C_Specific_LocationComboBox As ComboBox
    Friend WithEvents C_Cause_of_InjuryComboBox As ComboBox
    Friend WithEvents C_Pri_Apparent_SymtomComboBox As ComboBox
    Friend WithEvents C_Pri_Area_of_Body_InjuredComboBox As ComboBox
    Friend WithEvents C_SuffixComboBox As ComboBox
    Friend WithEvents C_Story_of_IncidentNumericUpDown As NumericUpDown
    Friend WithEvents C_Story_of_InjuryNumericUpDown As NumericUpDown
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents CivillianFireCasualtyBindingSource As BindingSource
    Friend WithEvents CivillianFireCasualtyTableAdapter As DataDemonDataSetTableAdapters.CivillianFireCasualtyTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents Incidents_IncidentIDTextBox As TextBox
    Friend WithEvents CivillianFireCasualtyIDTextBox As TextBox
    Friend WithEvents CasualtyNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MiddleInitialDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SuffixDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GenderDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AgeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CivillianFireCasualtyIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
