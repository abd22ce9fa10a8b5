<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmFirefighterCasualties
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
        Dim F_IncidentLabel As System.Windows.Forms.Label
        Dim F_CasualtyLabel As System.Windows.Forms.Label
        Dim Last_NameLabel As System.Windows.Forms.Label
        Dim First_NameLabel As System.Windows.Forms.Label
        Dim MILabel As System.Windows.Forms.Label
        Dim SuffixLabel As System.Windows.Forms.Label
        Dim F_AgeLabel As System.Windows.Forms.Label
        Dim F_GenderLabel As System.Windows.Forms.Label
        Dim F_CareerLabel As System.Windows.Forms.Label
        Dim F_ResponsesLabel As System.Windows.Forms.Label
        Dim F_AssignmentLabel As System.Windows.Forms.Label
        Dim F_Cause_of_InjuryLabel As System.Windows.Forms.Label
        Dim F_Phys_ConditionLabel As System.Windows.Forms.Label
        Dim F_SeverityLabel As System.Windows.Forms.Label
        Dim F_PPE_FailLabel As System.Windows.Forms.Label
        Dim F_PPE_ItemLabel As System.Windows.Forms.Label
        Dim F_PPE_ProblemLabel As System.Windows.Forms.Label
        Dim F_ManufacturerLabel As System.Windows.Forms.Label
        Dim F_Model_NumberLabel As System.Windows.Forms.Label
        Dim F_Serial_NumberLabel As System.Windows.Forms.Label
        Dim F_ActivityLabel As System.Windows.Forms.Label
        Dim F_Pri_SymtomLabel As System.Windows.Forms.Label
        Dim F_Pri_Area_InjuredLabel As System.Windows.Forms.Label
        Dim F_FactorsLabel As System.Windows.Forms.Label
        Dim F_Object_InvolvedLabel As System.Windows.Forms.Label
        Dim F_Injury_AccuredLabel As System.Windows.Forms.Label
        Dim F_Injury_RelatedLabel As System.Windows.Forms.Label
        Dim F_Story_of_InjuryLabel As System.Windows.Forms.Label
        Dim F_Specific_LocLabel As System.Windows.Forms.Label
        Dim F_Vehical_TypeLabel As System.Windows.Forms.Label
        Dim F_Taken_toLabel As System.Windows.Forms.Label
        Dim FireServiceCasualtyIDLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim Incidents_IncidentIDLabel As System.Windows.Forms.Label
        Dim IDNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFirefighterCasualties))
        Me.F_IncidentTextBox = New System.Windows.Forms.TextBox()
        Me.FireServiceCasualtyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.F_CasualtyTextBox = New System.Windows.Forms.TextBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.tblFireServiceCasualtyDataGridView = New System.Windows.Forms.DataGridView()
        Me.CasualtyNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suffix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Last_NameTextBox = New System.Windows.Forms.TextBox()
        Me.First_NameTextBox = New System.Windows.Forms.TextBox()
        Me.MITextBox = New System.Windows.Forms.TextBox()
        Me.SuffixTextBox = New System.Windows.Forms.TextBox()
        Me.F_AgeNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.F_GenderComboBox = New System.Windows.Forms.ComboBox()
        Me.F_CareerComboBox = New System.Windows.Forms.ComboBox()
        Me.F_ResponsesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.F_AssignmentComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Cause_of_InjuryComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Phys_ConditionComboBox = New System.Windows.Forms.ComboBox()
        Me.F_SeverityComboBox = New System.Windows.Forms.ComboBox()
        Me.F_PPE_FailComboBox = New System.Windows.Forms.ComboBox()
        Me.F_PPE_ItemComboBox = New System.Windows.Forms.ComboBox()
        Me.F_PPE_ProblemComboBox = New System.Windows.Forms.ComboBox()
        Me.F_ManufacturerTextBox = New System.Windows.Forms.TextBox()
        Me.F_Model_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.F_Serial_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.F_ActivityComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Pri_SymtomComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Pri_Area_InjuredComboBox = New System.Windows.Forms.ComboBox()
        Me.F_FactorsComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Object_InvolvedComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Injury_AccuredComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Injury_RelatedComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Story_of_InjuryNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.F_Specific_LocComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Vehical_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.F_Taken_toComboBox = New System.Windows.Forms.ComboBox()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.FireServiceCasualtyIDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.Incidents_IncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.FireServiceCasualtyTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.FireServiceCasualtyTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.IDNumberComboBox = New System.Windows.Forms.ComboBox()
        F_IncidentLabel = New System.Windows.Forms.Label()
        F_CasualtyLabel = New System.Windows.Forms.Label()
        Last_NameLabel = New System.Windows.Forms.Label()
        First_NameLabel = New System.Windows.Forms.Label()
        MILabel = New System.Windows.Forms.Label()
        SuffixLabel = New System.Windows.Forms.Label()
        F_AgeLabel = New System.Windows.Forms.Label()
        F_GenderLabel = New System.Windows.Forms.Label()
        F_CareerLabel = New System.Windows.Forms.Label()
        F_ResponsesLabel = New System.Windows.Forms.Label()
        F_AssignmentLabel = New System.Windows.Forms.Label()
        F_Cause_of_InjuryLabel = New System.Windows.Forms.Label()
        F_Phys_ConditionLabel = New System.Windows.Forms.Label()
        F_SeverityLabel = New System.Windows.Forms.Label()
        F_PPE_FailLabel = New System.Windows.Forms.Label()
        F_PPE_ItemLabel = New System.Windows.Forms.Label()
        F_PPE_ProblemLabel = New System.Windows.Forms.Label()
        F_ManufacturerLabel = New System.Windows.Forms.Label()
        F_Model_NumberLabel = New System.Windows.Forms.Label()
        F_Serial_NumberLabel = New System.Windows.Forms.Label()
        F_ActivityLabel = New System.Windows.Forms.Label()
        F_Pri_SymtomLabel = New System.Windows.Forms.Label()
        F_Pri_Area_InjuredLabel = New System.Windows.Forms.Label()
        F_FactorsLabel = New System.Windows.Forms.Label()
        F_Object_InvolvedLabel = New System.Windows.Forms.Label()
        F_Injury_AccuredLabel = New System.Windows.Forms.Label()
        F_Injury_RelatedLabel = New System.Windows.Forms.Label()
        F_Story_of_InjuryLabel = New System.Windows.Forms.Label()
        F_Specific_LocLabel = New System.Windows.Forms.Label()
        F_Vehical_TypeLabel = New System.Windows.Forms.Label()
        F_Taken_toLabel = New System.Windows.Forms.Label()
        FireServiceCasualtyIDLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        Incidents_IncidentIDLabel = New System.Windows.Forms.Label()
        IDNumberLabel = New System.Windows.Forms.Label()
        CType(Me.FireServiceCasualtyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblFireServiceCasualtyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F_AgeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F_ResponsesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F_Story_of_InjuryNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'F_IncidentLabel
        '
        F_IncidentLabel.AutoSize = True
        F_IncidentLabel.Location = New System.Drawing.Point(43, 276)
        F_IncidentLabel.Name = "F_IncidentLabel"
        F_IncidentLabel.Size = New System.Drawing.Size(107, 16)
        F_IncidentLabel.TabIndex = 306
        F_IncidentLabel.Text = "Incident Number:"
        '
        'F_CasualtyLabel
        '
        F_CasualtyLabel.AutoSize = True
        F_CasualtyLabel.Location = New System.Drawing.Point(299, 276)
        F_CasualtyLabel.Name = "F_CasualtyLabel"
        F_CasualtyLabel.Size = New System.Drawing.Size(110, 16)
        F_CasualtyLabel.TabIndex = 307
        F_CasualtyLabel.Text = "Casualty Number:"
        '
        'Last_NameLabel
        '
        Last_NameLabel.AutoSize = True
        Last_NameLabel.Location = New System.Drawing.Point(475, 305)
        Last_NameLabel.Name = "Last_NameLabel"
        Last_NameLabel.Size = New System.Drawing.Size(73, 16)
        Last_NameLabel.TabIndex = 324
        Last_NameLabel.Text = "Last Name:"
        '
        'First_NameLabel
        '
        First_NameLabel.AutoSize = True
        First_NameLabel.Location = New System.Drawing.Point(261, 305)
        First_NameLabel.Name = "First_NameLabel"
        First_NameLabel.Size = New System.Drawing.Size(75, 16)
        First_NameLabel.TabIndex = 325
        First_NameLabel.Text = "First Name:"
        '
        'MILabel
        '
        MILabel.AutoSize = True
        MILabel.Location = New System.Drawing.Point(697, 306)
        MILabel.Name = "MILabel"
        MILabel.Size = New System.Drawing.Size(27, 16)
        MILabel.TabIndex = 326
        MILabel.Text = "MI:"
        '
        'SuffixLabel
        '
        SuffixLabel.AutoSize = True
        SuffixLabel.Location = New System.Drawing.Point(793, 305)
        SuffixLabel.Name = "SuffixLabel"
        SuffixLabel.Size = New System.Drawing.Size(45, 16)
        SuffixLabel.TabIndex = 327
        SuffixLabel.Text = "Suffix:"
        '
        'F_AgeLabel
        '
        F_AgeLabel.AutoSize = True
        F_AgeLabel.Location = New System.Drawing.Point(911, 304)
        F_AgeLabel.Name = "F_AgeLabel"
        F_AgeLabel.Size = New System.Drawing.Size(35, 16)
        F_AgeLabel.TabIndex = 380
        F_AgeLabel.Text = "Age:"
        '
        'F_GenderLabel
        '
        F_GenderLabel.AutoSize = True
        F_GenderLabel.Location = New System.Drawing.Point(1026, 305)
        F_GenderLabel.Name = "F_GenderLabel"
        F_GenderLabel.Size = New System.Drawing.Size(54, 16)
        F_GenderLabel.TabIndex = 380
        F_GenderLabel.Text = "Gender:"
        '
        'F_CareerLabel
        '
        F_CareerLabel.AutoSize = True
        F_CareerLabel.Location = New System.Drawing.Point(84, 346)
        F_CareerLabel.Name = "F_CareerLabel"
        F_CareerLabel.Size = New System.Drawing.Size(66, 16)
        F_CareerLabel.TabIndex = 380
        F_CareerLabel.Text = "Affiliation:"
        '
        'F_ResponsesLabel
        '
        F_ResponsesLabel.AutoSize = True
        F_ResponsesLabel.Location = New System.Drawing.Point(808, 347)
        F_ResponsesLabel.Name = "F_ResponsesLabel"
        F_ResponsesLabel.Size = New System.Drawing.Size(295, 16)
        F_ResponsesLabel.TabIndex = 380
        F_ResponsesLabel.Text = "Number of calls responded to in the last 24 hours:"
        '
        'F_AssignmentLabel
        '
        F_AssignmentLabel.AutoSize = True
        F_AssignmentLabel.Location = New System.Drawing.Point(37, 376)
        F_AssignmentLabel.Name = "F_AssignmentLabel"
        F_AssignmentLabel.Size = New System.Drawing.Size(113, 16)
        F_AssignmentLabel.TabIndex = 381
        F_AssignmentLabel.Text = "Usual assignment:"
        '
        'F_Cause_of_InjuryLabel
        '
        F_Cause_of_InjuryLabel.AutoSize = True
        F_Cause_of_InjuryLabel.Location = New System.Drawing.Point(51, 406)
        F_Cause_of_InjuryLabel.Name = "F_Cause_of_InjuryLabel"
        F_Cause_of_InjuryLabel.Size = New System.Drawing.Size(99, 16)
        F_Cause_of_InjuryLabel.TabIndex = 382
        F_Cause_of_InjuryLabel.Text = "Cause of injury:"
        '
        'F_Phys_ConditionLabel
        '
        F_Phys_ConditionLabel.AutoSize = True
        F_Phys_ConditionLabel.Location = New System.Drawing.Point(37, 436)
        F_Phys_ConditionLabel.Name = "F_Phys_ConditionLabel"
        F_Phys_ConditionLabel.Size = New System.Drawing.Size(113, 16)
        F_Phys_ConditionLabel.TabIndex = 384
        F_Phys_ConditionLabel.Text = "Physical condition:"
        '
        'F_SeverityLabel
        '
        F_SeverityLabel.AutoSize = True
        F_SeverityLabel.Location = New System.Drawing.Point(91, 466)
        F_SeverityLabel.Name = "F_SeverityLabel"
        F_SeverityLabel.Size = New System.Drawing.Size(59, 16)
        F_SeverityLabel.TabIndex = 385
        F_SeverityLabel.Text = "Severity:"
        '
        'F_PPE_FailLabel
        '
        F_PPE_FailLabel.AutoSize = True
        F_PPE_FailLabel.Location = New System.Drawing.Point(73, 529)
        F_PPE_FailLabel.Name = "F_PPE_FailLabel"
        F_PPE_FailLabel.Size = New System.Drawing.Size(74, 16)
        F_PPE_FailLabel.TabIndex = 386
        F_PPE_FailLabel.Text = "PPE failure:"
        '
        'F_PPE_ItemLabel
        '
        F_PPE_ItemLabel.AutoSize = True
        F_PPE_ItemLabel.Location = New System.Drawing.Point(84, 559)
        F_PPE_ItemLabel.Name = "F_PPE_ItemLabel"
        F_PPE_ItemLabel.Size = New System.Drawing.Size(63, 16)
        F_PPE_ItemLabel.TabIndex = 387
        F_PPE_ItemLabel.Text = "PPE item:"
        '
        'F_PPE_ProblemLabel
        '
        F_PPE_ProblemLabel.AutoSize = True
        F_PPE_ProblemLabel.Location = New System.Drawing.Point(62, 589)
        F_PPE_ProblemLabel.Name = "F_PPE_ProblemLabel"
        F_PPE_ProblemLabel.Size = New System.Drawing.Size(85, 16)
        F_PPE_ProblemLabel.TabIndex = 388
        F_PPE_ProblemLabel.Text = "PPE problem:"
        '
        'F_ManufacturerLabel
        '
        F_ManufacturerLabel.AutoSize = True
        F_ManufacturerLabel.Location = New System.Drawing.Point(33, 619)
        F_ManufacturerLabel.Name = "F_ManufacturerLabel"
        F_ManufacturerLabel.Size = New System.Drawing.Size(114, 16)
        F_ManufacturerLabel.TabIndex = 389
        F_ManufacturerLabel.Text = "PPE Manufacturer:"
        '
        'F_Model_NumberLabel
        '
        F_Model_NumberLabel.AutoSize = True
        F_Model_NumberLabel.Location = New System.Drawing.Point(51, 648)
        F_Model_NumberLabel.Name = "F_Model_NumberLabel"
        F_Model_NumberLabel.Size = New System.Drawing.Size(95, 16)
        F_Model_NumberLabel.TabIndex = 390
        F_Model_NumberLabel.Text = "Model number:"
        '
        'F_Serial_NumberLabel
        '
        F_Serial_NumberLabel.AutoSize = True
        F_Serial_NumberLabel.Location = New System.Drawing.Point(52, 676)
        F_Serial_NumberLabel.Name = "F_Serial_NumberLabel"
        F_Serial_NumberLabel.Size = New System.Drawing.Size(94, 16)
        F_Serial_NumberLabel.TabIndex = 391
        F_Serial_NumberLabel.Text = "Serial number:"
        '
        'F_ActivityLabel
        '
        F_ActivityLabel.AutoSize = True
        F_ActivityLabel.Location = New System.Drawing.Point(667, 376)
        F_ActivityLabel.Name = "F_ActivityLabel"
        F_ActivityLabel.Size = New System.Drawing.Size(132, 16)
        F_ActivityLabel.TabIndex = 391
        F_ActivityLabel.Text = "Activity when injured:"
        '
        'F_Pri_SymtomLabel
        '
        F_Pri_SymtomLabel.AutoSize = True
        F_Pri_SymtomLabel.Location = New System.Drawing.Point(631, 406)
        F_Pri_SymtomLabel.Name = "F_Pri_SymtomLabel"
        F_Pri_SymtomLabel.Size = New System.Drawing.Size(168, 16)
        F_Pri_SymtomLabel.TabIndex = 392
        F_Pri_SymtomLabel.Text = "Primary apparent symptom:"
        '
        'F_Pri_Area_InjuredLabel
        '
        F_Pri_Area_InjuredLabel.AutoSize = True
        F_Pri_Area_InjuredLabel.Location = New System.Drawing.Point(603, 436)
        F_Pri_Area_InjuredLabel.Name = "F_Pri_Area_InjuredLabel"
        F_Pri_Area_InjuredLabel.Size = New System.Drawing.Size(196, 16)
        F_Pri_Area_InjuredLabel.TabIndex = 393
        F_Pri_Area_InjuredLabel.Text = "Primary part of the body injured:"
        '
        'F_FactorsLabel
        '
        F_FactorsLabel.AutoSize = True
        F_FactorsLabel.Location = New System.Drawing.Point(623, 466)
        F_FactorsLabel.Name = "F_FactorsLabel"
        F_FactorsLabel.Size = New System.Drawing.Size(177, 16)
        F_FactorsLabel.TabIndex = 394
        F_FactorsLabel.Text = "Factors contributing to injury:"
        '
        'F_Object_InvolvedLabel
        '
        F_Object_InvolvedLabel.AutoSize = True
        F_Object_InvolvedLabel.Location = New System.Drawing.Point(636, 496)
        F_Object_InvolvedLabel.Name = "F_Object_InvolvedLabel"
        F_Object_InvolvedLabel.Size = New System.Drawing.Size(164, 16)
        F_Object_InvolvedLabel.TabIndex = 395
        F_Object_InvolvedLabel.Text = "Object involved with injury:"
        '
        'F_Injury_AccuredLabel
        '
        F_Injury_AccuredLabel.AutoSize = True
        F_Injury_AccuredLabel.Location = New System.Drawing.Point(658, 526)
        F_Injury_AccuredLabel.Name = "F_Injury_AccuredLabel"
        F_Injury_AccuredLabel.Size = New System.Drawing.Size(141, 16)
        F_Injury_AccuredLabel.TabIndex = 396
        F_Injury_AccuredLabel.Text = "Where injury occurred:"
        '
        'F_Injury_RelatedLabel
        '
        F_Injury_RelatedLabel.AutoSize = True
        F_Injury_RelatedLabel.Location = New System.Drawing.Point(640, 556)
        F_Injury_RelatedLabel.Name = "F_Injury_RelatedLabel"
        F_Injury_RelatedLabel.Size = New System.Drawing.Size(160, 16)
        F_Injury_RelatedLabel.TabIndex = 397
        F_Injury_RelatedLabel.Text = "Injury related to structure:"
        '
        'F_Story_of_InjuryLabel
        '
        F_Story_of_InjuryLabel.AutoSize = True
        F_Story_of_InjuryLabel.Location = New System.Drawing.Point(626, 585)
        F_Story_of_InjuryLabel.Name = "F_Story_of_InjuryLabel"
        F_Story_of_InjuryLabel.Size = New System.Drawing.Size(173, 16)
        F_Story_of_InjuryLabel.TabIndex = 398
        F_Story_of_InjuryLabel.Text = "Story where injury occurred:"
        '
        'F_Specific_LocLabel
        '
        F_Specific_LocLabel.AutoSize = True
        F_Specific_LocLabel.Location = New System.Drawing.Point(600, 615)
        F_Specific_LocLabel.Name = "F_Specific_LocLabel"
        F_Specific_LocLabel.Size = New System.Drawing.Size(200, 16)
        F_Specific_LocLabel.TabIndex = 399
        F_Specific_LocLabel.Text = "Specific location at time of injury:"
        '
        'F_Vehical_TypeLabel
        '
        F_Vehical_TypeLabel.AutoSize = True
        F_Vehical_TypeLabel.Location = New System.Drawing.Point(718, 646)
        F_Vehical_TypeLabel.Name = "F_Vehical_TypeLabel"
        F_Vehical_TypeLabel.Size = New System.Drawing.Size(82, 16)
        F_Vehical_TypeLabel.TabIndex = 400
        F_Vehical_TypeLabel.Text = "Vehicle type:"
        '
        'F_Taken_toLabel
        '
        F_Taken_toLabel.AutoSize = True
        F_Taken_toLabel.Location = New System.Drawing.Point(702, 676)
        F_Taken_toLabel.Name = "F_Taken_toLabel"
        F_Taken_toLabel.Size = New System.Drawing.Size(98, 16)
        F_Taken_toLabel.TabIndex = 401
        F_Taken_toLabel.Text = "Transported to:"
        '
        'FireServiceCasualtyIDLabel
        '
        FireServiceCasualtyIDLabel.AutoSize = True
        FireServiceCasualtyIDLabel.Location = New System.Drawing.Point(124, 202)
        FireServiceCasualtyIDLabel.Name = "FireServiceCasualtyIDLabel"
        FireServiceCasualtyIDLabel.Size = New System.Drawing.Size(149, 16)
        FireServiceCasualtyIDLabel.TabIndex = 420
        FireServiceCasualtyIDLabel.Text = "Fire Service Casualty ID:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(410, 205)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 421
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Incidents_IncidentIDLabel
        '
        Incidents_IncidentIDLabel.AutoSize = True
        Incidents_IncidentIDLabel.Location = New System.Drawing.Point(698, 205)
        Incidents_IncidentIDLabel.Name = "Incidents_IncidentIDLabel"
        Incidents_IncidentIDLabel.Size = New System.Drawing.Size(129, 16)
        Incidents_IncidentIDLabel.TabIndex = 422
        Incidents_IncidentIDLabel.Text = "Incidents Incident ID:"
        '
        'IDNumberLabel
        '
        IDNumberLabel.AutoSize = True
        IDNumberLabel.Location = New System.Drawing.Point(25, 306)
        IDNumberLabel.Name = "IDNumberLabel"
        IDNumberLabel.Size = New System.Drawing.Size(125, 16)
        IDNumberLabel.TabIndex = 423
        IDNumberLabel.Text = "Member ID Number:"
        '
        'F_IncidentTextBox
        '
        Me.F_IncidentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "IncidentNFIRS", True))
        Me.F_IncidentTextBox.Enabled = False
        Me.F_IncidentTextBox.Location = New System.Drawing.Point(156, 273)
        Me.F_IncidentTextBox.Name = "F_IncidentTextBox"
        Me.F_IncidentTextBox.ReadOnly = True
        Me.F_IncidentTextBox.Size = New System.Drawing.Size(100, 23)
        Me.F_IncidentTextBox.TabIndex = 307
        Me.F_IncidentTextBox.TabStop = False
        '
        'FireServiceCasualtyBindingSource
        '
        Me.FireServiceCasualtyBindingSource.DataMember = "FireServiceCasualty"
        Me.FireServiceCasualtyBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'F_CasualtyTextBox
        '
        Me.F_CasualtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "CasualtyNumber", True))
        Me.F_CasualtyTextBox.Enabled = False
        Me.F_CasualtyTextBox.Location = New System.Drawing.Point(415, 273)
        Me.F_CasualtyTextBox.Name = "F_CasualtyTextBox"
        Me.F_CasualtyTextBox.ReadOnly = True
        Me.F_CasualtyTextBox.Size = New System.Drawing.Size(37, 23)
        Me.F_CasualtyTextBox.TabIndex = 308
        Me.F_CasualtyTextBox.TabStop = False
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(72, 12)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(28, 26)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 323
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Casualty")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(40, 12)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(26, 26)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 322
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Casualty")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(106, 12)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(24, 26)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 321
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Casualty")
        '
        'tblFireServiceCasualtyDataGridView
        '
        Me.tblFireServiceCasualtyDataGridView.AllowUserToAddRows = False
        Me.tblFireServiceCasualtyDataGridView.AllowUserToDeleteRows = False
        Me.tblFireServiceCasualtyDataGridView.AllowUserToResizeColumns = False
        Me.tblFireServiceCasualtyDataGridView.AllowUserToResizeRows = False
        Me.tblFireServiceCasualtyDataGridView.AutoGenerateColumns = False
        Me.tblFireServiceCasualtyDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.tblFireServiceCasualtyDataGridView.ColumnHeadersHeight = 25
        Me.tblFireServiceCasualtyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.tblFireServiceCasualtyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CasualtyNumberDataGridViewTextBoxColumn, Me.IDNumberDataGridViewTextBoxColumn, Me.FirstName, Me.LastName, Me.MI, Me.Suffix, Me.GenderDataGridViewTextBoxColumn, Me.AgeDataGridViewTextBoxColumn})
        Me.tblFireServiceCasualtyDataGridView.DataSource = Me.FireServiceCasualtyBindingSource
        Me.tblFireServiceCasualtyDataGridView.Location = New System.Drawing.Point(36, 63)
        Me.tblFireServiceCasualtyDataGridView.MultiSelect = False
        Me.tblFireServiceCasualtyDataGridView.Name = "tblFireServiceCasualtyDataGridView"
        Me.tblFireServiceCasualtyDataGridView.ReadOnly = True
        Me.tblFireServiceCasualtyDataGridView.RowHeadersVisible = False
        Me.tblFireServiceCasualtyDataGridView.RowHeadersWidth = 25
        Me.tblFireServiceCasualtyDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.tblFireServiceCasualtyDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tblFireServiceCasualtyDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.tblFireServiceCasualtyDataGridView.Size = New System.Drawing.Size(1130, 175)
        Me.tblFireServiceCasualtyDataGridView.TabIndex = 320
        '
        'CasualtyNumberDataGridViewTextBoxColumn
        '
        Me.CasualtyNumberDataGridViewTextBoxColumn.DataPropertyName = "CasualtyNumber"
        Me.CasualtyNumberDataGridViewTextBoxColumn.HeaderText = "Casualty Number"
        Me.CasualtyNumberDataGridViewTextBoxColumn.Name = "CasualtyNumberDataGridViewTextBoxColumn"
        Me.CasualtyNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.CasualtyNumberDataGridViewTextBoxColumn.Width = 125
        '
        'IDNumberDataGridViewTextBoxColumn
        '
        Me.IDNumberDataGridViewTextBoxColumn.DataPropertyName = "IDNumber"
        Me.IDNumberDataGridViewTextBoxColumn.HeaderText = "ID Number"
        Me.IDNumberDataGridViewTextBoxColumn.Name = "IDNumberDataGridViewTextBoxColumn"
        Me.IDNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDNumberDataGridViewTextBoxColumn.Width = 125
        '
        'FirstName
        '
        Me.FirstName.DataPropertyName = "FirstName"
        Me.FirstName.HeaderText = "First Name"
        Me.FirstName.Name = "FirstName"
        Me.FirstName.ReadOnly = True
        Me.FirstName.Width = 200
        '
        'LastName
        '
        Me.LastName.DataPropertyName = "LastName"
        Me.LastName.HeaderText = "Last Name"
        Me.LastName.Name = "LastName"
        Me.LastName.ReadOnly = True
        Me.LastName.Width = 200
        '
        'MI
        '
        Me.MI.DataPropertyName = "MI"
        Me.MI.HeaderText = "MI"
        Me.MI.Name = "MI"
        Me.MI.ReadOnly = True
        '
        'Suffix
        '
        Me.Suffix.DataPropertyName = "Suffix"
        Me.Suffix.HeaderText = "Suffix"
        Me.Suffix.Name = "Suffix"
        Me.Suffix.ReadOnly = True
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
        Me.AgeDataGridViewTextBoxColumn.Width = 150
        '
        'Last_NameTextBox
        '
        Me.Last_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "LastName", True))
        Me.Last_NameTextBox.Enabled = False
        Me.Last_NameTextBox.Location = New System.Drawing.Point(554, 302)
        Me.Last_NameTextBox.Name = "Last_NameTextBox"
        Me.Last_NameTextBox.ReadOnly = True
        Me.Last_NameTextBox.Size = New System.Drawing.Size(111, 23)
        Me.Last_NameTextBox.TabIndex = 325
        Me.Last_NameTextBox.TabStop = False
        '
        'First_NameTextBox
        '
        Me.First_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "FirstName", True))
        Me.First_NameTextBox.Enabled = False
        Me.First_NameTextBox.Location = New System.Drawing.Point(342, 302)
        Me.First_NameTextBox.Name = "First_NameTextBox"
        Me.First_NameTextBox.ReadOnly = True
        Me.First_NameTextBox.Size = New System.Drawing.Size(110, 23)
        Me.First_NameTextBox.TabIndex = 326
        Me.First_NameTextBox.TabStop = False
        '
        'MITextBox
        '
        Me.MITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "MI", True))
        Me.MITextBox.Enabled = False
        Me.MITextBox.Location = New System.Drawing.Point(730, 303)
        Me.MITextBox.Name = "MITextBox"
        Me.MITextBox.ReadOnly = True
        Me.MITextBox.Size = New System.Drawing.Size(44, 23)
        Me.MITextBox.TabIndex = 327
        Me.MITextBox.TabStop = False
        '
        'SuffixTextBox
        '
        Me.SuffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Suffix", True))
        Me.SuffixTextBox.Enabled = False
        Me.SuffixTextBox.Location = New System.Drawing.Point(844, 302)
        Me.SuffixTextBox.Name = "SuffixTextBox"
        Me.SuffixTextBox.ReadOnly = True
        Me.SuffixTextBox.Size = New System.Drawing.Size(52, 23)
        Me.SuffixTextBox.TabIndex = 328
        Me.SuffixTextBox.TabStop = False
        '
        'F_AgeNumericUpDown
        '
        Me.F_AgeNumericUpDown.DataBindings.Add("Value", Me.FireServiceCasualtyBindingSource, "Age", True)
        Me.F_AgeNumericUpDown.Location = New System.Drawing.Point(952, 302)
        Me.F_AgeNumericUpDown.Name = "F_AgeNumericUpDown"
        Me.F_AgeNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.F_AgeNumericUpDown.TabIndex = 1
        '
        'F_GenderComboBox
        '
        Me.F_GenderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Gender", True))
        Me.F_GenderComboBox.FormattingEnabled = True
        Me.F_GenderComboBox.Items.AddRange(New Object() {"1 Male", "2 Female"})
        Me.F_GenderComboBox.Location = New System.Drawing.Point(1086, 302)
        Me.F_GenderComboBox.Name = "F_GenderComboBox"
        Me.F_GenderComboBox.Size = New System.Drawing.Size(80, 24)
        Me.F_GenderComboBox.TabIndex = 2
        '
        'F_CareerComboBox
        '
        Me.F_CareerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Career", True))
        Me.F_CareerComboBox.FormattingEnabled = True
        Me.F_CareerComboBox.Items.AddRange(New Object() {"1 Career", "2 Volunteer"})
        Me.F_CareerComboBox.Location = New System.Drawing.Point(156, 343)
        Me.F_CareerComboBox.Name = "F_CareerComboBox"
        Me.F_CareerComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_CareerComboBox.TabIndex = 3
        '
        'F_ResponsesNumericUpDown
        '
        Me.F_ResponsesNumericUpDown.DataBindings.Add("Value", Me.FireServiceCasualtyBindingSource, "Responses", True)
        Me.F_ResponsesNumericUpDown.Location = New System.Drawing.Point(1109, 345)
        Me.F_ResponsesNumericUpDown.Name = "F_ResponsesNumericUpDown"
        Me.F_ResponsesNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.F_ResponsesNumericUpDown.TabIndex = 14
        '
        'F_AssignmentComboBox
        '
        Me.F_AssignmentComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Assignment", True))
        Me.F_AssignmentComboBox.FormattingEnabled = True
        Me.F_AssignmentComboBox.Items.AddRange(New Object() {"1 Fire suppression, HazMat, rescue, IC", "2 EMS", "3 Prevention or inspection", "4 Training", "5 Maintenance", "6 Communications", "7 Administration", "8 Fire investigation", "0 Other assignment"})
        Me.F_AssignmentComboBox.Location = New System.Drawing.Point(156, 373)
        Me.F_AssignmentComboBox.Name = "F_AssignmentComboBox"
        Me.F_AssignmentComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_AssignmentComboBox.TabIndex = 4
        '
        'F_Cause_of_InjuryComboBox
        '
        Me.F_Cause_of_InjuryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "CauseOfInjury", True))
        Me.F_Cause_of_InjuryComboBox.FormattingEnabled = True
        Me.F_Cause_of_InjuryComboBox.Items.AddRange(New Object() {"1 Fall", "2 Jump", "3 Slip/trip", "4 Exposure to hazard", "5 Struck or assaulted by person/animal", "6 Contact with object", "7 Overexertion/strain", "0 Cause of injury, other", "U Undetermined"})
        Me.F_Cause_of_InjuryComboBox.Location = New System.Drawing.Point(156, 403)
        Me.F_Cause_of_InjuryComboBox.Name = "F_Cause_of_InjuryComboBox"
        Me.F_Cause_of_InjuryComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_Cause_of_InjuryComboBox.TabIndex = 5
        '
        'F_Phys_ConditionComboBox
        '
        Me.F_Phys_ConditionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "PhysCondition", True))
        Me.F_Phys_ConditionComboBox.FormattingEnabled = True
        Me.F_Phys_ConditionComboBox.Items.AddRange(New Object() {"1 Rested", "2 Fatigued"})
        Me.F_Phys_ConditionComboBox.Location = New System.Drawing.Point(156, 433)
        Me.F_Phys_ConditionComboBox.Name = "F_Phys_ConditionComboBox"
        Me.F_Phys_ConditionComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_Phys_ConditionComboBox.TabIndex = 6
        '
        'F_SeverityComboBox
        '
        Me.F_SeverityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Severity", True))
        Me.F_SeverityComboBox.FormattingEnabled = True
        Me.F_SeverityComboBox.Items.AddRange(New Object() {"1 Report only, including exposure", "2 First aid only", "3 Treated by physician, not a lost-time injury", "4 Moderate severity, lost-time injury", "5 Severe, lost-time injury", "6 Life threatening, lost-time injury", "7 Death"})
        Me.F_SeverityComboBox.Location = New System.Drawing.Point(156, 463)
        Me.F_SeverityComboBox.Name = "F_SeverityComboBox"
        Me.F_SeverityComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_SeverityComboBox.TabIndex = 7
        '
        'F_PPE_FailComboBox
        '
        Me.F_PPE_FailComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "PPE_Fail", True))
        Me.F_PPE_FailComboBox.FormattingEnabled = True
        Me.F_PPE_FailComboBox.Items.AddRange(New Object() {"Y PPE contributed to firefighter injury", "N PPE did not contribute to firefighter injury"})
        Me.F_PPE_FailComboBox.Location = New System.Drawing.Point(156, 526)
        Me.F_PPE_FailComboBox.Name = "F_PPE_FailComboBox"
        Me.F_PPE_FailComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_PPE_FailComboBox.TabIndex = 8
        '
        'F_PPE_ItemComboBox
        '
        Me.F_PPE_ItemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "PPE_Item", True))
        Me.F_PPE_ItemComboBox.Enabled = False
        Me.F_PPE_ItemComboBox.FormattingEnabled = True
        Me.F_PPE_ItemComboBox.Items.AddRange(New Object() {"11 Helmet", "12 Full face protector", "13 Partial face protector", "14 Goggles/eye protection", "15 Hood", "16 Ear protector", "17 Neck protector", "10 Head or face protection, other", "21 Protective coat", "22 Protective trousers", "23 Uniform shirt", "24 Uniform T-shirt", "25 Uniform trousers", "26 Uniform coat or jacket", "27 Coveralls", "28 Apron or gown", "20 Coat, shirt, or trousers, other", "31 Knee-length boots w/steel baseplate & steel toe", "32 Knee-length boots with steel toes only", "33 3/4-length boots w/steel baseplate & steel toes", "34 3/4-length boots with steel toes only", "35 Boots without steel baseplate or steel toes", "36 Safety shoes with steel baseplate and steel toe", "37 Safety shoes with steel toes only", "38 Non-safety shoes", "30 Boots or shoes, other", "42 Self-contained breathing apparatus (SCBA)", "44 Non-self-contained breathing apparatus", "45 Cartridge respirator", "46 Dust or particle mask", "40 Respiratory protection, other", "5 Hand Protection", "51 Firefighter gloves with wristlets", "52 Firefighter gloves without wristlets", "53 Work gloves", "54 HazMat gloves", "55 Medical gloves", "50 Hand protection, other", "61 Proximity suit for entry", "62 Proximity suit for non-entry", "63 Totally encapsulated, reusable chemical suit", "64 Totally encapsulated, disposable chemical suit", "65 Partially encapsulated, reusable chemical suit", "66 Partially encapsulated, disposable chemical suit", "67 Flash protection suit", "68 Flight or jump suit", "69 Brush suit", "70 Special equipment, other", "71 Exposure suit", "72 Self-contained underwater breathing apparatus (SCUBA)", "73 Life preserver", "74 Life belt or ladder belt", "75 Personal alert safety system (PASS)", "76 Radio distress device", "77 Personal lighting", "78 Fire shelter or tent", "79 Vehicle safety belt", "00 Protective equipment, other"})
        Me.F_PPE_ItemComboBox.Location = New System.Drawing.Point(156, 556)
        Me.F_PPE_ItemComboBox.Name = "F_PPE_ItemComboBox"
        Me.F_PPE_ItemComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_PPE_ItemComboBox.TabIndex = 9
        '
        'F_PPE_ProblemComboBox
        '
        Me.F_PPE_ProblemComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "PPE_Problem", True))
        Me.F_PPE_ProblemComboBox.Enabled = False
        Me.F_PPE_ProblemComboBox.FormattingEnabled = True
        Me.F_PPE_ProblemComboBox.Items.AddRange(New Object() {"11 Burned", "12 Melted", "21 Fractured, cracked, or broke", "22 Punctured", "23 Scratched", "24 Knocked off", "25 Cut or ripped", "31 Trapped steam or hazardous gas", "32 Insufficient insulation", "33 Object fell in or onto equipment item", "41 Failed under impact", "42 Face piece or hose detached", "43 Exhalation valve inoperative or damaged", "44 Harness detached or separated", "45 Regulator failed to operate", "46 Regulator damaged by contact", "47 Problem with admissions valve", "48 Alarm failed to operate", "49 Alarm damaged by contact", "51 Supply cylinder or valve failed to operate", "52 Supply cylinder or valve damaged by contact", "53 Supply cylinder contained insufficient air", "94 Did not fit properly", "95 Not properly serviced or stored prior to use", "96 Not used for designed purpose", "97 Not used as recommended by manufacturer", "00 Protective equipment problem, other", "UU Undetermined"})
        Me.F_PPE_ProblemComboBox.Location = New System.Drawing.Point(156, 586)
        Me.F_PPE_ProblemComboBox.Name = "F_PPE_ProblemComboBox"
        Me.F_PPE_ProblemComboBox.Size = New System.Drawing.Size(370, 24)
        Me.F_PPE_ProblemComboBox.TabIndex = 10
        '
        'F_ManufacturerTextBox
        '
        Me.F_ManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Manufacturer", True))
        Me.F_ManufacturerTextBox.Enabled = False
        Me.F_ManufacturerTextBox.Location = New System.Drawing.Point(156, 616)
        Me.F_ManufacturerTextBox.Name = "F_ManufacturerTextBox"
        Me.F_ManufacturerTextBox.Size = New System.Drawing.Size(370, 23)
        Me.F_ManufacturerTextBox.TabIndex = 11
        '
        'F_Model_NumberTextBox
        '
        Me.F_Model_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "ModelNumber", True))
        Me.F_Model_NumberTextBox.Enabled = False
        Me.F_Model_NumberTextBox.Location = New System.Drawing.Point(156, 645)
        Me.F_Model_NumberTextBox.Name = "F_Model_NumberTextBox"
        Me.F_Model_NumberTextBox.Size = New System.Drawing.Size(370, 23)
        Me.F_Model_NumberTextBox.TabIndex = 12
        '
        'F_Serial_NumberTextBox
        '
        Me.F_Serial_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "SerialNumber", True))
        Me.F_Serial_NumberTextBox.Enabled = False
        Me.F_Serial_NumberTextBox.Location = New System.Drawing.Point(156, 673)
        Me.F_Serial_NumberTextBox.Name = "F_Serial_NumberTextBox"
        Me.F_Serial_NumberTextBox.Size = New System.Drawing.Size(370, 23)
        Me.F_Serial_NumberTextBox.TabIndex = 13
        '
        'F_ActivityComboBox
        '
        Me.F_ActivityComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Activity", True))
        Me.F_ActivityComboBox.FormattingEnabled = True
        Me.F_ActivityComboBox.Items.AddRange(New Object() {"11 Boarding fire department vehicle", "12 Driving fire department vehicle", "13 Tillering fire department vehicle", "14 Riding fire department vehicle", "15 Exiting fire department vehicle", "16 Driving/riding non-fire department vehicle", "17 Boarding/exiting non-fire department vehicle", "10 Driving or riding vehicle, other", "21 Operating engine or pumper", "22 Operating aerial ladder or elevating platform", "23 Operating EMS vehicle", "24 Operating HazMat vehicle", "25 Operating rescue vehicle", "20 Operating fire department apparatus, other", "31 Handling charged hose lines", "32 Using hand extinguishers", "33 Operating master steam device", "34 Using hand tools in extinguishment activity", "35 Removing power lines", "36 Removing flammable liquids/chemicals", "37 Shutting off utilities, gas lines, etc.", "30 Extinguishing fire/neutralizing incident, other", "41 Forcible entry", "42 Ventilation with power tools", "43 Ventilation with hand tools", "44 Salvage", "45 Overhaul", "40 Suppression support, other", "51 Carrying ground ladder", "52 Raising ground ladder", "53 Lowering ground ladder", "54 Climbing ladder", "55 Scaling", "56 Escaping fire/hazard", "57 Moving/lifting patient with carrying device", "58 Moving/lifting patient without carrying device", "50 Access/egress, other", "61 Searching for victim", "62 Rescuing fire victim", "63 Rescuing non-fire victim", "64 Water rescue", "65 Providing EMS care", "66 Diving operations", "67 Extraction with power tools", "68 Extraction with hand tools", "60 EMS/rescue, other", "71 Directing traffic", "72 Catching hydrant", "73 Laying hose", "74 Moving tools or equipment around scene", "75 Picking up tools, equipment, or hose on scene", "76 Setting up lighting", "77 Operating portable pump", "70 Other incident scene activity, other", "81 Moving about station, alarm sounding", "82 Moving about station, normal activity", "83 Station maintenance", "84 Vehicle maintenance", "85 Equipment maintenance", "86 Physical fitness activity, supervised", "87 Physical fitness activity, unsupervised", "88 Training activity or drill", "80 Station activity, other", "91 Incident investigation, during incident", "92 Incident investigation, after incident", "93 Inspection activity", "94 Administrative work", "95 Communications work", "00 Activity, other", "UU Undetermined"})
        Me.F_ActivityComboBox.Location = New System.Drawing.Point(806, 373)
        Me.F_ActivityComboBox.Name = "F_ActivityComboBox"
        Me.F_ActivityComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_ActivityComboBox.TabIndex = 15
        '
        'F_Pri_SymtomComboBox
        '
        Me.F_Pri_SymtomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "PriSymtom", True))
        Me.F_Pri_SymtomComboBox.FormattingEnabled = True
        Me.F_Pri_SymtomComboBox.Items.AddRange(New Object() {"01 Smoke inhalation", "02 Hazardous fumes inhalation", "03 Breathing difficulty or shortness of breath", "11 Burns and smoke inhalation", "12 Burns only, thermal", "13 Burn, scald", "14 Burn, chemical", "15 Burn, electric", "21 Cut or laceration", "22 Stab wound/puncture wound: penetrating", "23 Gunshot wound; projectile wound", "24 Contusion/bruise, minor trauma", "25 Abrasion", "31 Dislocation", "32 Fracture", "33 Strain or sprain", "34 Swelling", "35 Crushing", "36 Amputation", "41 Cardiac symptoms", "42 Cardiac arrest", "43 Stroke", "44 Respiratory arrest", "51 Chills", "52 Fever", "53 Nausea", "54 Vomiting", "55 Numbness or tingling, paresthesia", "56 Paralysis", "57 Frostbite", "50 Sickness, other", "61 Miscarriage", "62 Eye trauma, avulsion", "63 Drowning", "64 Foreign body obstruction", "65 Electric shock", "66 Poison", "71 Convulsion or seizure", "72 Internal trauma", "73 Hemorrhaging, bleeding internally", "81 Disorientation", "82 Dizziness/fainting/weakness", "83 Exhaustion/fatigue, including heat exhaustion", "84 Heat stroke", "85 Dehydration", "91 Allergic reaction, including anaphylactic shock", "92 Drug overdose", "93 Alcohol impairment", "94 Emotional/psychological stress", "95 Mental disorder", "96 Shock", "97 Unconscious", "98 Pain only", "NN None"})
        Me.F_Pri_SymtomComboBox.Location = New System.Drawing.Point(806, 403)
        Me.F_Pri_SymtomComboBox.Name = "F_Pri_SymtomComboBox"
        Me.F_Pri_SymtomComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Pri_SymtomComboBox.TabIndex = 16
        '
        'F_Pri_Area_InjuredComboBox
        '
        Me.F_Pri_Area_InjuredComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "PriAreaInjured", True))
        Me.F_Pri_Area_InjuredComboBox.FormattingEnabled = True
        Me.F_Pri_Area_InjuredComboBox.Items.AddRange(New Object() {"11 Ear", "12 Eye", "13 Nose", "14 Mouth, included are lips, teeth", "10 Head, other", "21 Neck", "22 Throat", "23 Shoulder", "31 Back, except spine", "32 Chest", "41 Abdomen", "42 Pelvis or groin", "43 Hip, lower back, or buttocks", "51 Spine", "61 Arm, upper, not including elbow or shoulder", "62 Arm, lower, not including elbow or wrist", "63 Elbow", "64 Wrist", "65 Hand and fingers", "71 Leg, upper", "72 Leg, lower", "73 Knee", "74 Ankle", "75 Foot and toes", "81 Trachea and lungs", "82 Heart", "83 Stomach", "84 Intestinal tract", "85 Genito-urinary", "80 Internal, other", "91 Multiple body parts, upper body", "92 Multiple body parts, lower body", "93 Multiple body parts, whole body", "NN None"})
        Me.F_Pri_Area_InjuredComboBox.Location = New System.Drawing.Point(806, 433)
        Me.F_Pri_Area_InjuredComboBox.Name = "F_Pri_Area_InjuredComboBox"
        Me.F_Pri_Area_InjuredComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Pri_Area_InjuredComboBox.TabIndex = 17
        '
        'F_FactorsComboBox
        '
        Me.F_FactorsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Factors", True))
        Me.F_FactorsComboBox.FormattingEnabled = True
        Me.F_FactorsComboBox.Items.AddRange(New Object() {"11 Roof collapse", "12 Wall collapse", "13 Floor collapse", "14 Ceiling collapse", "15 Stair collapse", "16 Falling objects", "17 Cave-in (earth)", "10 Collapse or falling object, other", "21 Fire progress, including smoky conditions", "22 Backdraft", "23 Flashover", "24 Explosion", "20 Fire development, other", "31 Person physically caught or trapped", "32 Lost in building", "33 Operating in confined structural areas", "34 Operating under water or ice", "30 Lost, caught, trapped, or confined, other", "41 Unguarded hole in structure", "42 Hole burned through roof", "43 Hole burned through floor", "40 Holes, other", "51 Icy surface", "52 Wet surface, included are water/soap/foam, etc.", "53 Loose material on surface", "54 Uneven surface, included are holes in ground", "50 Slippery or uneven surfaces, other", "61 Vehicle left road or overturned", "62 Vehicle collided with another vehicle", "63 Vehicle collided with nonvehicular object", "64 Vehicle stopped too fast", "65 Seat belt not fastened", "66 Firefighter standing on apparatus", "60 Vehicle or apparatus, other", "91 Civil unrest, including riots/civil disturbance", "92 Hostile acts", "00 Contributing factor, other", "NN None"})
        Me.F_FactorsComboBox.Location = New System.Drawing.Point(806, 463)
        Me.F_FactorsComboBox.Name = "F_FactorsComboBox"
        Me.F_FactorsComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_FactorsComboBox.TabIndex = 18
        '
        'F_Object_InvolvedComboBox
        '
        Me.F_Object_InvolvedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "ObjectInvolved", True))
        Me.F_Object_InvolvedComboBox.FormattingEnabled = True
        Me.F_Object_InvolvedComboBox.Items.AddRange(New Object() {"11 Coupling", "12 Hose, not charged", "13 Hose, charged", "14 Water from master stream", "15 Water from hose line", "16 Water, not from a hose", "17 Steam", "18 Extinguishing agent, not water", "21 Ladder: aerial", "22 Ladder: ground", "23 Tools/equipment", "24 Knife, scissors", "25 Syringe", "26 FD vehicle/apparatus", "27 FD vehicle door", "28 Station sliding pole", "31 Curb", "32 Door in building", "33 Fire escape", "34 Ledge", "35 Stairs", "36 Wall, including other vertical surfaces", "37 Window", "38 Roof", "39 Floor or ceiling", "30 Structural component, other", "41 Asbestos", "42 Dirt, stones, or debris", "43 Glass", "45 Nails", "46 Splinters", "47 Embers", "48 Hot tar", "49 Hot metal", "51 Biological agents", "52 Chemicals", "53 Fumes, gases, or smoke", "54 Poisonous plants", "55 Insects", "56 Radioactive materials", "61 Electricity", "62 Extreme weather", "63 Utility flames, flares, torches", "64 Heat or flame", "90 Person, other", "91 Person: victim", "92 Property and structure contents", "93 Animal", "94 Non-fire department vehicle", "95 Gun, including all other projectile weapons", "00 Object involved, other", "NN None", "UU Undetermined"})
        Me.F_Object_InvolvedComboBox.Location = New System.Drawing.Point(806, 493)
        Me.F_Object_InvolvedComboBox.Name = "F_Object_InvolvedComboBox"
        Me.F_Object_InvolvedComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Object_InvolvedComboBox.TabIndex = 19
        '
        'F_Injury_AccuredComboBox
        '
        Me.F_Injury_AccuredComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "InjuryAccured", True))
        Me.F_Injury_AccuredComboBox.FormattingEnabled = True
        Me.F_Injury_AccuredComboBox.Items.AddRange(New Object() {"1 Enroute to fire department location", "2 At fire department location", "3 Enroute to incident or assignment", "4 Enroute to medical facility", "5 At scene, in structure", "6 At scene, outside structure", "7 At medical facility", "8 Returning from incident or assignment", "9 Returning from medical facility", "0 Location, other", "U Undetermined"})
        Me.F_Injury_AccuredComboBox.Location = New System.Drawing.Point(806, 523)
        Me.F_Injury_AccuredComboBox.Name = "F_Injury_AccuredComboBox"
        Me.F_Injury_AccuredComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Injury_AccuredComboBox.TabIndex = 20
        '
        'F_Injury_RelatedComboBox
        '
        Me.F_Injury_RelatedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "InjuryRelated", True))
        Me.F_Injury_RelatedComboBox.FormattingEnabled = True
        Me.F_Injury_RelatedComboBox.Items.AddRange(New Object() {"1 Inside or on structure", "2 Outside of structure"})
        Me.F_Injury_RelatedComboBox.Location = New System.Drawing.Point(806, 553)
        Me.F_Injury_RelatedComboBox.Name = "F_Injury_RelatedComboBox"
        Me.F_Injury_RelatedComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Injury_RelatedComboBox.TabIndex = 21
        '
        'F_Story_of_InjuryNumericUpDown
        '
        Me.F_Story_of_InjuryNumericUpDown.DataBindings.Add("Value", Me.FireServiceCasualtyBindingSource, "StoryOfInjury", True)
        Me.F_Story_of_InjuryNumericUpDown.Enabled = False
        Me.F_Story_of_InjuryNumericUpDown.Location = New System.Drawing.Point(807, 583)
        Me.F_Story_of_InjuryNumericUpDown.Name = "F_Story_of_InjuryNumericUpDown"
        Me.F_Story_of_InjuryNumericUpDown.Size = New System.Drawing.Size(57, 23)
        Me.F_Story_of_InjuryNumericUpDown.TabIndex = 22
        '
        'F_Specific_LocComboBox
        '
        Me.F_Specific_LocComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "SpecificLoc", True))
        Me.F_Specific_LocComboBox.FormattingEnabled = True
        Me.F_Specific_LocComboBox.Items.AddRange(New Object() {"22 Outside at grade", "23 On roof", "24 On aerial ladder or in basket", "25 On ground ladder", "26 On vertical surface or ledge", "27 On fire escape or outside stairway", "28 On steep grade", "31 In open pit", "32 In ditch or trench", "33 In quarry or mine", "34 In ravine", "35 In well", "36 In water", "45 In attic or other confined structural space", "49 In structure, excluding attic, roof, or wall", "53 In tunnel", "54 In sewer", "61 In motor vehicle", "63 In rail vehicle", "64 In boat, ship, or barge", "65 In aircraft", "00 Specific location, other", "UU Undetermined"})
        Me.F_Specific_LocComboBox.Location = New System.Drawing.Point(806, 612)
        Me.F_Specific_LocComboBox.Name = "F_Specific_LocComboBox"
        Me.F_Specific_LocComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Specific_LocComboBox.TabIndex = 23
        '
        'F_Vehical_TypeComboBox
        '
        Me.F_Vehical_TypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "VehicalType", True))
        Me.F_Vehical_TypeComboBox.Enabled = False
        Me.F_Vehical_TypeComboBox.FormattingEnabled = True
        Me.F_Vehical_TypeComboBox.Items.AddRange(New Object() {"1 Suppression vehicle", "2 EMS vehicle", "3 Other fire department vehicle", "4 Non-fire department vehicle", "N None"})
        Me.F_Vehical_TypeComboBox.Location = New System.Drawing.Point(806, 643)
        Me.F_Vehical_TypeComboBox.Name = "F_Vehical_TypeComboBox"
        Me.F_Vehical_TypeComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Vehical_TypeComboBox.TabIndex = 24
        '
        'F_Taken_toComboBox
        '
        Me.F_Taken_toComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "TakenTo", True))
        Me.F_Taken_toComboBox.FormattingEnabled = True
        Me.F_Taken_toComboBox.Items.AddRange(New Object() {"1 Hospital", "4 Doctor's office", "5 Morgue or funeral home", "6 Residence", "7 Station or quarters", "0 Taken to, other", "N Not transported"})
        Me.F_Taken_toComboBox.Location = New System.Drawing.Point(806, 673)
        Me.F_Taken_toComboBox.Name = "F_Taken_toComboBox"
        Me.F_Taken_toComboBox.Size = New System.Drawing.Size(360, 24)
        Me.F_Taken_toComboBox.TabIndex = 25
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(100, 38)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 418
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(73, 38)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 417
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(37, 38)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 416
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FireServiceCasualtyIDTextBox
        '
        Me.FireServiceCasualtyIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "FireServiceCasualtyID", True))
        Me.FireServiceCasualtyIDTextBox.Location = New System.Drawing.Point(279, 199)
        Me.FireServiceCasualtyIDTextBox.Name = "FireServiceCasualtyIDTextBox"
        Me.FireServiceCasualtyIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FireServiceCasualtyIDTextBox.TabIndex = 421
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(565, 202)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 422
        '
        'Incidents_IncidentIDTextBox
        '
        Me.Incidents_IncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "Incidents_IncidentID", True))
        Me.Incidents_IncidentIDTextBox.Location = New System.Drawing.Point(833, 202)
        Me.Incidents_IncidentIDTextBox.Name = "Incidents_IncidentIDTextBox"
        Me.Incidents_IncidentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Incidents_IncidentIDTextBox.TabIndex = 423
        '
        'FireServiceCasualtyTableAdapter
        '
        Me.FireServiceCasualtyTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FireServiceCasualtyTableAdapter = Me.FireServiceCasualtyTableAdapter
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
        'IDNumberComboBox
        '
        Me.IDNumberComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FireServiceCasualtyBindingSource, "IDNumber", True))
        Me.IDNumberComboBox.DropDownWidth = 300
        Me.IDNumberComboBox.FormattingEnabled = True
        Me.IDNumberComboBox.Location = New System.Drawing.Point(156, 303)
        Me.IDNumberComboBox.MaxDropDownItems = 23
        Me.IDNumberComboBox.Name = "IDNumberComboBox"
        Me.IDNumberComboBox.Size = New System.Drawing.Size(100, 24)
        Me.IDNumberComboBox.TabIndex = 0
        '
        'frmFirefighterCasualties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1198, 717)
        Me.Controls.Add(IDNumberLabel)
        Me.Controls.Add(Me.IDNumberComboBox)
        Me.Controls.Add(Me.tblFireServiceCasualtyDataGridView)
        Me.Controls.Add(Incidents_IncidentIDLabel)
        Me.Controls.Add(Me.Incidents_IncidentIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(FireServiceCasualtyIDLabel)
        Me.Controls.Add(Me.FireServiceCasualtyIDTextBox)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(F_Taken_toLabel)
        Me.Controls.Add(Me.F_Taken_toComboBox)
        Me.Controls.Add(F_Vehical_TypeLabel)
        Me.Controls.Add(Me.F_Vehical_TypeComboBox)
        Me.Controls.Add(F_Specific_LocLabel)
        Me.Controls.Add(Me.F_Specific_LocComboBox)
        Me.Controls.Add(F_Story_of_InjuryLabel)
        Me.Controls.Add(Me.F_Story_of_InjuryNumericUpDown)
        Me.Controls.Add(F_Injury_RelatedLabel)
        Me.Controls.Add(Me.F_Injury_RelatedComboBox)
        Me.Controls.Add(F_Injury_AccuredLabel)
        Me.Controls.Add(Me.F_Injury_AccuredComboBox)
        Me.Controls.Add(F_Object_InvolvedLabel)
        Me.Controls.Add(Me.F_Object_InvolvedComboBox)
        Me.Controls.Add(F_FactorsLabel)
        Me.Controls.Add(Me.F_FactorsComboBox)
        Me.Controls.Add(F_Pri_Area_InjuredLabel)
        Me.Controls.Add(Me.F_Pri_Area_InjuredComboBox)
        Me.Controls.Add(F_Pri_SymtomLabel)
        Me.Controls.Add(Me.F_Pri_SymtomComboBox)
        Me.Controls.Add(F_ActivityLabel)
        Me.Controls.Add(Me.F_ActivityComboBox)
        Me.Controls.Add(F_Serial_NumberLabel)
        Me.Controls.Add(Me.F_Serial_NumberTextBox)
        Me.Controls.Add(F_Model_NumberLabel)
        Me.Controls.Add(Me.F_Model_NumberTextBox)
        Me.Controls.Add(F_ManufacturerLabel)
        Me.Controls.Add(Me.F_ManufacturerTextBox)
        Me.Controls.Add(F_PPE_ProblemLabel)
        Me.Controls.Add(Me.F_PPE_ProblemComboBox)
        Me.Controls.Add(F_PPE_ItemLabel)
        Me.Controls.Add(Me.F_PPE_ItemComboBox)
        Me.Controls.Add(F_PPE_FailLabel)
        Me.Controls.Add(Me.F_PPE_FailComboBox)
        Me.Controls.Add(F_SeverityLabel)
        Me.Controls.Add(Me.F_SeverityComboBox)
        Me.Controls.Add(F_Phys_ConditionLabel)
        Me.Controls.Add(Me.F_Phys_ConditionComboBox)
        Me.Controls.Add(F_Cause_of_InjuryLabel)
        Me.Controls.Add(Me.F_Cause_of_InjuryComboBox)
        Me.Controls.Add(F_AssignmentLabel)
        Me.Controls.Add(Me.F_AssignmentComboBox)
        Me.Controls.Add(F_ResponsesLabel)
        Me.Controls.Add(Me.F_ResponsesNumericUpDown)
        Me.Controls.Add(Me.F_CareerComboBox)
        Me.Controls.Add(F_CareerLabel)
        Me.Controls.Add(F_GenderLabel)
        Me.Controls.Add(Me.F_GenderComboBox)
        Me.Controls.Add(F_AgeLabel)
        Me.Controls.Add(Me.F_AgeNumericUpDown)
        Me.Controls.Add(SuffixLabel)
        Me.Controls.Add(Me.SuffixTextBox)
        Me.Controls.Add(MILabel)
        Me.Controls.Add(Me.MITextBox)
        Me.Controls.Add(First_NameLabel)
        Me.Controls.Add(Me.First_NameTextBox)
        Me.Controls.Add(Last_NameLabel)
        Me.Controls.Add(Me.Last_NameTextBox)
        Me.Controls.Add(F_CasualtyLabel)
        Me.Controls.Add(Me.F_CasualtyTextBox)
        Me.Controls.Add(F_IncidentLabel)
        Me.Controls.Add(Me.F_IncidentTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFirefighterCasualties"
        Me.Text = "Firefighter Casualties"
        CType(Me.FireServiceCasualtyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblFireServiceCasualtyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F_AgeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F_ResponsesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F_Story_of_InjuryNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents F_IncidentTextBox As TextBox
    Friend WithEvents F_CasualtyTextBox As TextBox
    Friend WithEvents PicAdd As PictureBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents tblFireServiceCasualtyDataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Last_NameTextBox As TextBox
    Friend WithEvents First_NameTextBox As TextBox
    Friend WithEvents MITextBox As TextBox
    Friend WithEvents SuffixTextBox As TextBox
    Friend WithEvents F_AgeNumericUpDown As NumericUpDown
    Friend WithEvents F_GenderComboBox As ComboBox
    Friend WithEvents F_CareerComboBox As ComboBox
    Friend WithEvents F_ResponsesNumericUpDown As NumericUpDown
    Friend WithEvents F_AssignmentComboBox As ComboBox
    Friend WithEvents F_Cause_of_InjuryComboBox As ComboBox
    Friend WithEvents F_Phys_ConditionComboBox As ComboBox
    Friend WithEvents F_SeverityComboBox As ComboBox
    Friend WithEvents F_PPE_FailComboBox As ComboBox
    Friend WithEvents F_PPE_ItemComboBox As ComboBox
    Friend WithEvents F_PPE_ProblemComboBox As ComboBox
    Friend WithEvents F_ManufacturerTextBox As TextBox
    Friend WithEvents F_Model_NumberTextBox As TextBox
    Friend WithEvents F_Serial_NumberTextBox As TextBox
    Friend WithEvents F_ActivityComboBox As ComboBox
    Friend WithEvents F_Pri_SymtomComboBox As ComboBox
    Friend WithEvents F_Pri_Area_InjuredComboBox As ComboBox
    Friend WithEvents F_FactorsComboBox As ComboBox
    Friend WithEvents F_Object_InvolvedComboBox As ComboBox
    Friend WithEvents F_Injury_AccuredComboBox As ComboBox
    Friend WithEvents F_Injury_RelatedComboBox As ComboBox
    Friend WithEvents F_Story_of_InjuryNumericUpDown As NumericUpDown
    Friend WithEvents F_Specific_LocComboBox As ComboBox
    Friend WithEvents F_Vehical_TypeComboBox As ComboBox
    Friend WithEvents F_Taken_toComboBox As ComboBox
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents FireServiceCasualtyBindingSource As BindingSource
    Friend WithEvents FireServiceCasualtyTableAdapter As DataDemonDataSetTableAdapters.FireServiceCasualtyTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FireServiceCasualtyIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents Incidents_IncidentIDTextBox As TextBox
    Friend WithEvents CasualtyNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstName As DataGridViewTextBoxColumn
    Friend WithEvents LastName As DataGridViewTextBoxColumn
    Friend WithEvents MI As DataGridViewTextBoxColumn
    Friend WithEvents Suffix As DataGridViewTextBoxColumn
    Friend WithEvents GenderDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AgeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDNumberComboBox As ComboBox
End Class
