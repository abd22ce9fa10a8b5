<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_CivilianCasualies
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
        Dim Nonff_rescue_birth_month_yearLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_genderLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_raceLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_typeLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_presence_knownLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_primary_modeLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_impedance_typeLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_room_typeLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_elevation_typeLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_removal_path_typeLabel As System.Windows.Forms.Label
        Dim Nonff_casualty_casualty_typeLabel As System.Windows.Forms.Label
        Dim Nonff_casualty_casualty_causeLabel As System.Windows.Forms.Label
        Dim Rescue_nonFF_IDLabel As System.Windows.Forms.Label
        Dim Nonff_rescue_fire_relative_timeLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim Incident_IncidentIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_CivilianCasualies))
        Dim Ff_rescue_actionsLabel As System.Windows.Forms.Label
        Me.NERIS_mod_rescue_nonffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.Nonff_rescue_primary_modeComboBox = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_impedance_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_room_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_elevation_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_gas_isolationCheckBox = New System.Windows.Forms.CheckBox()
        Me.Nonff_rescue_removal_path_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Nonff_casualty_casualty_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Nonff_casualty_casualty_causeComboBox = New System.Windows.Forms.ComboBox()
        Me.Rescue_nonFF_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Nonff_rescue_fire_relative_timeComboBox = New System.Windows.Forms.ComboBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.NERIS_mod_rescue_nonffTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_rescue_nonffTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_IncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Nonff_rescue_actionsTextBox = New System.Windows.Forms.TextBox()
        Me.rescue_actionCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.StructurePanel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Nonff_rescue_genderComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_raceComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_presence_knownComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_typeComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Nonff_rescue_birth_month_yearTextBox = New System.Windows.Forms.TextBox()
        Me.RescuePanel = New System.Windows.Forms.Panel()
        Nonff_rescue_birth_month_yearLabel = New System.Windows.Forms.Label()
        Nonff_rescue_genderLabel = New System.Windows.Forms.Label()
        Nonff_rescue_raceLabel = New System.Windows.Forms.Label()
        Nonff_rescue_typeLabel = New System.Windows.Forms.Label()
        Nonff_rescue_presence_knownLabel = New System.Windows.Forms.Label()
        Nonff_rescue_primary_modeLabel = New System.Windows.Forms.Label()
        Nonff_rescue_impedance_typeLabel = New System.Windows.Forms.Label()
        Nonff_rescue_room_typeLabel = New System.Windows.Forms.Label()
        Nonff_rescue_elevation_typeLabel = New System.Windows.Forms.Label()
        Nonff_rescue_removal_path_typeLabel = New System.Windows.Forms.Label()
        Nonff_casualty_casualty_typeLabel = New System.Windows.Forms.Label()
        Nonff_casualty_casualty_causeLabel = New System.Windows.Forms.Label()
        Rescue_nonFF_IDLabel = New System.Windows.Forms.Label()
        Nonff_rescue_fire_relative_timeLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        Incident_IncidentIDLabel = New System.Windows.Forms.Label()
        Ff_rescue_actionsLabel = New System.Windows.Forms.Label()
        CType(Me.NERIS_mod_rescue_nonffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StructurePanel.SuspendLayout()
        Me.RescuePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Nonff_rescue_birth_month_yearLabel
        '
        Nonff_rescue_birth_month_yearLabel.AutoSize = True
        Nonff_rescue_birth_month_yearLabel.Location = New System.Drawing.Point(124, 146)
        Nonff_rescue_birth_month_yearLabel.Name = "Nonff_rescue_birth_month_yearLabel"
        Nonff_rescue_birth_month_yearLabel.Size = New System.Drawing.Size(240, 16)
        Nonff_rescue_birth_month_yearLabel.TabIndex = 3
        Nonff_rescue_birth_month_yearLabel.Text = "Occupants birth month year  (mm/yyyy):"
        '
        'Nonff_rescue_genderLabel
        '
        Nonff_rescue_genderLabel.AutoSize = True
        Nonff_rescue_genderLabel.Location = New System.Drawing.Point(252, 176)
        Nonff_rescue_genderLabel.Name = "Nonff_rescue_genderLabel"
        Nonff_rescue_genderLabel.Size = New System.Drawing.Size(110, 16)
        Nonff_rescue_genderLabel.TabIndex = 4
        Nonff_rescue_genderLabel.Text = "Occupant gender:"
        '
        'Nonff_rescue_raceLabel
        '
        Nonff_rescue_raceLabel.AutoSize = True
        Nonff_rescue_raceLabel.Location = New System.Drawing.Point(267, 208)
        Nonff_rescue_raceLabel.Name = "Nonff_rescue_raceLabel"
        Nonff_rescue_raceLabel.Size = New System.Drawing.Size(95, 16)
        Nonff_rescue_raceLabel.TabIndex = 6
        Nonff_rescue_raceLabel.Text = "Occupant race:"
        '
        'Nonff_rescue_typeLabel
        '
        Nonff_rescue_typeLabel.AutoSize = True
        Nonff_rescue_typeLabel.Location = New System.Drawing.Point(992, 120)
        Nonff_rescue_typeLabel.Name = "Nonff_rescue_typeLabel"
        Nonff_rescue_typeLabel.Size = New System.Drawing.Size(82, 16)
        Nonff_rescue_typeLabel.TabIndex = 8
        Nonff_rescue_typeLabel.Text = "Rescue type:"
        '
        'Nonff_rescue_presence_knownLabel
        '
        Nonff_rescue_presence_knownLabel.AutoSize = True
        Nonff_rescue_presence_knownLabel.Location = New System.Drawing.Point(10, 355)
        Nonff_rescue_presence_knownLabel.Name = "Nonff_rescue_presence_knownLabel"
        Nonff_rescue_presence_knownLabel.Size = New System.Drawing.Size(354, 16)
        Nonff_rescue_presence_knownLabel.TabIndex = 10
        Nonff_rescue_presence_knownLabel.Text = "The presence of the occupant in need of rescue was known:"
        '
        'Nonff_rescue_primary_modeLabel
        '
        Nonff_rescue_primary_modeLabel.AutoSize = True
        Nonff_rescue_primary_modeLabel.Location = New System.Drawing.Point(86, 39)
        Nonff_rescue_primary_modeLabel.Name = "Nonff_rescue_primary_modeLabel"
        Nonff_rescue_primary_modeLabel.Size = New System.Drawing.Size(181, 16)
        Nonff_rescue_primary_modeLabel.TabIndex = 12
        Nonff_rescue_primary_modeLabel.Text = "The primary mode for rescue:"
        '
        'Nonff_rescue_impedance_typeLabel
        '
        Nonff_rescue_impedance_typeLabel.AutoSize = True
        Nonff_rescue_impedance_typeLabel.Location = New System.Drawing.Point(21, 7)
        Nonff_rescue_impedance_typeLabel.Name = "Nonff_rescue_impedance_typeLabel"
        Nonff_rescue_impedance_typeLabel.Size = New System.Drawing.Size(244, 16)
        Nonff_rescue_impedance_typeLabel.TabIndex = 16
        Nonff_rescue_impedance_typeLabel.Text = "Conditions impacted the ability of rescue:"
        '
        'Nonff_rescue_room_typeLabel
        '
        Nonff_rescue_room_typeLabel.AutoSize = True
        Nonff_rescue_room_typeLabel.Location = New System.Drawing.Point(37, 32)
        Nonff_rescue_room_typeLabel.Name = "Nonff_rescue_room_typeLabel"
        Nonff_rescue_room_typeLabel.Size = New System.Drawing.Size(349, 16)
        Nonff_rescue_room_typeLabel.TabIndex = 18
        Nonff_rescue_room_typeLabel.Text = "Type of room/space from which the occupant was rescued:"
        '
        'Nonff_rescue_elevation_typeLabel
        '
        Nonff_rescue_elevation_typeLabel.AutoSize = True
        Nonff_rescue_elevation_typeLabel.Location = New System.Drawing.Point(130, 64)
        Nonff_rescue_elevation_typeLabel.Name = "Nonff_rescue_elevation_typeLabel"
        Nonff_rescue_elevation_typeLabel.Size = New System.Drawing.Size(256, 16)
        Nonff_rescue_elevation_typeLabel.TabIndex = 20
        Nonff_rescue_elevation_typeLabel.Text = "Elevation at which the occupant was found:"
        '
        'Nonff_rescue_removal_path_typeLabel
        '
        Nonff_rescue_removal_path_typeLabel.AutoSize = True
        Nonff_rescue_removal_path_typeLabel.Location = New System.Drawing.Point(54, 135)
        Nonff_rescue_removal_path_typeLabel.Name = "Nonff_rescue_removal_path_typeLabel"
        Nonff_rescue_removal_path_typeLabel.Size = New System.Drawing.Size(330, 16)
        Nonff_rescue_removal_path_typeLabel.TabIndex = 24
        Nonff_rescue_removal_path_typeLabel.Text = "Route along which removal from the structure occurred:"
        '
        'Nonff_casualty_casualty_typeLabel
        '
        Nonff_casualty_casualty_typeLabel.AutoSize = True
        Nonff_casualty_casualty_typeLabel.Location = New System.Drawing.Point(172, 294)
        Nonff_casualty_casualty_typeLabel.Name = "Nonff_casualty_casualty_typeLabel"
        Nonff_casualty_casualty_typeLabel.Size = New System.Drawing.Size(190, 16)
        Nonff_casualty_casualty_typeLabel.TabIndex = 28
        Nonff_casualty_casualty_typeLabel.Text = "Whether the casualty was fatal:"
        '
        'Nonff_casualty_casualty_causeLabel
        '
        Nonff_casualty_casualty_causeLabel.AutoSize = True
        Nonff_casualty_casualty_causeLabel.Location = New System.Drawing.Point(104, 324)
        Nonff_casualty_casualty_causeLabel.Name = "Nonff_casualty_casualty_causeLabel"
        Nonff_casualty_casualty_causeLabel.Size = New System.Drawing.Size(258, 16)
        Nonff_casualty_casualty_causeLabel.TabIndex = 30
        Nonff_casualty_casualty_causeLabel.Text = "The apparent cause of the injury or fatality:"
        '
        'Rescue_nonFF_IDLabel
        '
        Rescue_nonFF_IDLabel.AutoSize = True
        Rescue_nonFF_IDLabel.Location = New System.Drawing.Point(287, 117)
        Rescue_nonFF_IDLabel.Name = "Rescue_nonFF_IDLabel"
        Rescue_nonFF_IDLabel.Size = New System.Drawing.Size(77, 16)
        Rescue_nonFF_IDLabel.TabIndex = 32
        Rescue_nonFF_IDLabel.Text = "Casualty ID:"
        '
        'Nonff_rescue_fire_relative_timeLabel
        '
        Nonff_rescue_fire_relative_timeLabel.AutoSize = True
        Nonff_rescue_fire_relative_timeLabel.Location = New System.Drawing.Point(72, 166)
        Nonff_rescue_fire_relative_timeLabel.Name = "Nonff_rescue_fire_relative_timeLabel"
        Nonff_rescue_fire_relative_timeLabel.Size = New System.Drawing.Size(312, 16)
        Nonff_rescue_fire_relative_timeLabel.TabIndex = 33
        Nonff_rescue_fire_relative_timeLabel.Text = "When was the occupant removed from the structure:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(359, 698)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 443
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'Incident_IncidentIDLabel
        '
        Incident_IncidentIDLabel.AutoSize = True
        Incident_IncidentIDLabel.Location = New System.Drawing.Point(385, 727)
        Incident_IncidentIDLabel.Name = "Incident_IncidentIDLabel"
        Incident_IncidentIDLabel.Size = New System.Drawing.Size(123, 16)
        Incident_IncidentIDLabel.TabIndex = 444
        Incident_IncidentIDLabel.Text = "Incident Incident ID:"
        '
        'Ff_rescue_actionsLabel
        '
        Ff_rescue_actionsLabel.AutoSize = True
        Ff_rescue_actionsLabel.Location = New System.Drawing.Point(49, 74)
        Ff_rescue_actionsLabel.Name = "Ff_rescue_actionsLabel"
        Ff_rescue_actionsLabel.Size = New System.Drawing.Size(225, 16)
        Ff_rescue_actionsLabel.TabIndex = 491
        Ff_rescue_actionsLabel.Text = "Action(s) taken to support the rescue:"
        '
        'NERIS_mod_rescue_nonffBindingSource
        '
        Me.NERIS_mod_rescue_nonffBindingSource.DataMember = "NERIS_mod_rescue_nonff"
        Me.NERIS_mod_rescue_nonffBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Nonff_rescue_primary_modeComboBox
        '
        Me.Nonff_rescue_primary_modeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_rescue_primary_modeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_rescue_primary_modeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_primary_mode", True))
        Me.Nonff_rescue_primary_modeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_primary_modeComboBox.FormattingEnabled = True
        Me.Nonff_rescue_primary_modeComboBox.Items.AddRange(New Object() {"REMOVAL_FROM_STRUCTURE", "EXTRICATION", "DISENTANGLEMENT", "RECOVERY", "OTHER"})
        Me.Nonff_rescue_primary_modeComboBox.Location = New System.Drawing.Point(279, 36)
        Me.Nonff_rescue_primary_modeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Nonff_rescue_primary_modeComboBox.Name = "Nonff_rescue_primary_modeComboBox"
        Me.Nonff_rescue_primary_modeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_primary_modeComboBox.TabIndex = 8
        '
        'Nonff_rescue_impedance_typeComboBox
        '
        Me.Nonff_rescue_impedance_typeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_rescue_impedance_typeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_rescue_impedance_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_impedance_type", True))
        Me.Nonff_rescue_impedance_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_impedance_typeComboBox.FormattingEnabled = True
        Me.Nonff_rescue_impedance_typeComboBox.Items.AddRange(New Object() {"HOARDING_CONDITIONS", "ACCESS_LIMITATIONS", "PHYSICAL_MEDICAL_CONDITIONS_PERSON", "IMPAIRED_PERSON", "OTHER", "NONE"})
        Me.Nonff_rescue_impedance_typeComboBox.Location = New System.Drawing.Point(279, 4)
        Me.Nonff_rescue_impedance_typeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Nonff_rescue_impedance_typeComboBox.Name = "Nonff_rescue_impedance_typeComboBox"
        Me.Nonff_rescue_impedance_typeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_impedance_typeComboBox.TabIndex = 7
        '
        'Nonff_rescue_room_typeComboBox
        '
        Me.Nonff_rescue_room_typeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_rescue_room_typeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_rescue_room_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_room_type", True))
        Me.Nonff_rescue_room_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_room_typeComboBox.FormattingEnabled = True
        Me.Nonff_rescue_room_typeComboBox.Items.AddRange(New Object() {"ASSEMBLY", "BATHROOM", "BEDROOM", "KITCHEN", "LIVING_SPACE", "HALLWAY_FOYER", "GARAGE", "BALCONY_PORCH_DECK", "BASEMENT", "ATTIC", "OFFICE", "UTILITY_ROOM", "OTHER", "UNKNOWN"})
        Me.Nonff_rescue_room_typeComboBox.Location = New System.Drawing.Point(398, 29)
        Me.Nonff_rescue_room_typeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Nonff_rescue_room_typeComboBox.Name = "Nonff_rescue_room_typeComboBox"
        Me.Nonff_rescue_room_typeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_room_typeComboBox.TabIndex = 10
        '
        'Nonff_rescue_elevation_typeComboBox
        '
        Me.Nonff_rescue_elevation_typeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_rescue_elevation_typeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_rescue_elevation_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_elevation_type", True))
        Me.Nonff_rescue_elevation_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_elevation_typeComboBox.FormattingEnabled = True
        Me.Nonff_rescue_elevation_typeComboBox.Items.AddRange(New Object() {"ON_FLOOR", "ON_BED", "ON_FURNITURE", "OTHER"})
        Me.Nonff_rescue_elevation_typeComboBox.Location = New System.Drawing.Point(398, 61)
        Me.Nonff_rescue_elevation_typeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Nonff_rescue_elevation_typeComboBox.Name = "Nonff_rescue_elevation_typeComboBox"
        Me.Nonff_rescue_elevation_typeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_elevation_typeComboBox.TabIndex = 11
        '
        'Nonff_rescue_gas_isolationCheckBox
        '
        Me.Nonff_rescue_gas_isolationCheckBox.DataBindings.Add("CheckState", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_gas_isolation", True)
        Me.Nonff_rescue_gas_isolationCheckBox.Location = New System.Drawing.Point(40, 96)
        Me.Nonff_rescue_gas_isolationCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Nonff_rescue_gas_isolationCheckBox.Name = "Nonff_rescue_gas_isolationCheckBox"
        Me.Nonff_rescue_gas_isolationCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Nonff_rescue_gas_isolationCheckBox.Size = New System.Drawing.Size(372, 30)
        Me.Nonff_rescue_gas_isolationCheckBox.TabIndex = 12
        Me.Nonff_rescue_gas_isolationCheckBox.Text = "  :The space was isolated from heat and toxic gases"
        Me.Nonff_rescue_gas_isolationCheckBox.UseVisualStyleBackColor = True
        '
        'Nonff_rescue_removal_path_typeComboBox
        '
        Me.Nonff_rescue_removal_path_typeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_rescue_removal_path_typeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_rescue_removal_path_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_removal_path_type", True))
        Me.Nonff_rescue_removal_path_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_removal_path_typeComboBox.FormattingEnabled = True
        Me.Nonff_rescue_removal_path_typeComboBox.Items.AddRange(New Object() {"REMOVAL_ALONG_PRIMARY_PATH", "REMOVAL_ALONG_ALT_PATH"})
        Me.Nonff_rescue_removal_path_typeComboBox.Location = New System.Drawing.Point(398, 132)
        Me.Nonff_rescue_removal_path_typeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Nonff_rescue_removal_path_typeComboBox.Name = "Nonff_rescue_removal_path_typeComboBox"
        Me.Nonff_rescue_removal_path_typeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_removal_path_typeComboBox.TabIndex = 13
        '
        'Nonff_casualty_casualty_typeComboBox
        '
        Me.Nonff_casualty_casualty_typeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_casualty_casualty_typeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_casualty_casualty_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_casualty_casualty_type", True))
        Me.Nonff_casualty_casualty_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_casualty_casualty_typeComboBox.FormattingEnabled = True
        Me.Nonff_casualty_casualty_typeComboBox.Items.AddRange(New Object() {"UNINJURED", "INJURED_NONFATAL", "INJURED_FATAL"})
        Me.Nonff_casualty_casualty_typeComboBox.Location = New System.Drawing.Point(376, 291)
        Me.Nonff_casualty_casualty_typeComboBox.Name = "Nonff_casualty_casualty_typeComboBox"
        Me.Nonff_casualty_casualty_typeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_casualty_casualty_typeComboBox.TabIndex = 3
        '
        'Nonff_casualty_casualty_causeComboBox
        '
        Me.Nonff_casualty_casualty_causeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_casualty_casualty_causeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_casualty_casualty_causeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_casualty_casualty_cause", True))
        Me.Nonff_casualty_casualty_causeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_casualty_casualty_causeComboBox.FormattingEnabled = True
        Me.Nonff_casualty_casualty_causeComboBox.Items.AddRange(New Object() {"CAUGHT_TRAPPED_BY_FIRE_EXPLOSION", "FALL_JUMP", "STRESS_OVEREXERTION", "COLLAPSE", "CAUGHT_TRAPPED_BY_OBJECT", "STRUCK_CONTACT_WITH_OBJECT", "EXPOSURE", "VEHICLE_COLLISION", "OTHER"})
        Me.Nonff_casualty_casualty_causeComboBox.Location = New System.Drawing.Point(376, 321)
        Me.Nonff_casualty_casualty_causeComboBox.Name = "Nonff_casualty_casualty_causeComboBox"
        Me.Nonff_casualty_casualty_causeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_casualty_casualty_causeComboBox.TabIndex = 4
        '
        'Rescue_nonFF_IDTextBox
        '
        Me.Rescue_nonFF_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "Rescue_nonFF_ID", True))
        Me.Rescue_nonFF_IDTextBox.Location = New System.Drawing.Point(376, 114)
        Me.Rescue_nonFF_IDTextBox.Name = "Rescue_nonFF_IDTextBox"
        Me.Rescue_nonFF_IDTextBox.ReadOnly = True
        Me.Rescue_nonFF_IDTextBox.Size = New System.Drawing.Size(114, 23)
        Me.Rescue_nonFF_IDTextBox.TabIndex = 33
        Me.Rescue_nonFF_IDTextBox.TabStop = False
        '
        'Nonff_rescue_fire_relative_timeComboBox
        '
        Me.Nonff_rescue_fire_relative_timeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Nonff_rescue_fire_relative_timeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Nonff_rescue_fire_relative_timeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_fire_relative_time", True))
        Me.Nonff_rescue_fire_relative_timeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_fire_relative_timeComboBox.FormattingEnabled = True
        Me.Nonff_rescue_fire_relative_timeComboBox.Items.AddRange(New Object() {"PRE_SUPPRESSION", "DURING_SUPPRESSION", "POST_SUPPRESSION"})
        Me.Nonff_rescue_fire_relative_timeComboBox.Location = New System.Drawing.Point(398, 163)
        Me.Nonff_rescue_fire_relative_timeComboBox.Name = "Nonff_rescue_fire_relative_timeComboBox"
        Me.Nonff_rescue_fire_relative_timeComboBox.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_fire_relative_timeComboBox.TabIndex = 14
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(15, 46)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 443
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NERIS_mod_rescue_nonffTableAdapter
        '
        Me.NERIS_mod_rescue_nonffTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.NERIS_mod_rescue_nonffTableAdapter = Me.NERIS_mod_rescue_nonffTableAdapter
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
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(514, 695)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 444
        '
        'Incident_IncidentIDTextBox
        '
        Me.Incident_IncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "Incident_IncidentID", True))
        Me.Incident_IncidentIDTextBox.Location = New System.Drawing.Point(514, 724)
        Me.Incident_IncidentIDTextBox.Name = "Incident_IncidentIDTextBox"
        Me.Incident_IncidentIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Incident_IncidentIDTextBox.TabIndex = 445
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(12, 12)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 442
        Me.PicSave.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(561, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(242, 23)
        Me.Label1.TabIndex = 446
        Me.Label1.Text = "All fields must be populated"
        '
        'Nonff_rescue_actionsTextBox
        '
        Me.Nonff_rescue_actionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_actions", True))
        Me.Nonff_rescue_actionsTextBox.Location = New System.Drawing.Point(729, 698)
        Me.Nonff_rescue_actionsTextBox.Name = "Nonff_rescue_actionsTextBox"
        Me.Nonff_rescue_actionsTextBox.Size = New System.Drawing.Size(276, 23)
        Me.Nonff_rescue_actionsTextBox.TabIndex = 447
        '
        'rescue_actionCheckedListBox
        '
        Me.rescue_actionCheckedListBox.ForeColor = System.Drawing.Color.Black
        Me.rescue_actionCheckedListBox.FormattingEnabled = True
        Me.rescue_actionCheckedListBox.Items.AddRange(New Object() {"VENTILATION", "HYDRAULIC_TOOL_USE", "UNDERWATER_DIVE", "ROPE_RIGGING", "BREAK_BREACH_WALL", "BRACE_WALL_INFRASTRUCTURE", "TRENCH_SHORING", "SUPPLY_AIR"})
        Me.rescue_actionCheckedListBox.Location = New System.Drawing.Point(279, 71)
        Me.rescue_actionCheckedListBox.Name = "rescue_actionCheckedListBox"
        Me.rescue_actionCheckedListBox.Size = New System.Drawing.Size(264, 148)
        Me.rescue_actionCheckedListBox.TabIndex = 492
        Me.rescue_actionCheckedListBox.TabStop = False
        '
        'StructurePanel
        '
        Me.StructurePanel.Controls.Add(Me.Nonff_rescue_room_typeComboBox)
        Me.StructurePanel.Controls.Add(Nonff_rescue_room_typeLabel)
        Me.StructurePanel.Controls.Add(Me.Nonff_rescue_elevation_typeComboBox)
        Me.StructurePanel.Controls.Add(Nonff_rescue_elevation_typeLabel)
        Me.StructurePanel.Controls.Add(Me.Label4)
        Me.StructurePanel.Controls.Add(Me.Nonff_rescue_gas_isolationCheckBox)
        Me.StructurePanel.Controls.Add(Me.Nonff_rescue_removal_path_typeComboBox)
        Me.StructurePanel.Controls.Add(Nonff_rescue_removal_path_typeLabel)
        Me.StructurePanel.Controls.Add(Me.Nonff_rescue_fire_relative_timeComboBox)
        Me.StructurePanel.Controls.Add(Nonff_rescue_fire_relative_timeLabel)
        Me.StructurePanel.Location = New System.Drawing.Point(690, 424)
        Me.StructurePanel.Name = "StructurePanel"
        Me.StructurePanel.Size = New System.Drawing.Size(674, 192)
        Me.StructurePanel.TabIndex = 493
        Me.StructurePanel.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(395, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 16)
        Me.Label4.TabIndex = 495
        Me.Label4.Text = "Removal:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1085, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 16)
        Me.Label5.TabIndex = 496
        Me.Label5.Text = "Rescue:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(373, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 16)
        Me.Label3.TabIndex = 497
        Me.Label3.Text = "Injury:"
        '
        'Nonff_rescue_genderComboBox1
        '
        Me.Nonff_rescue_genderComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_gender", True))
        Me.Nonff_rescue_genderComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_genderComboBox1.FormattingEnabled = True
        Me.Nonff_rescue_genderComboBox1.Items.AddRange(New Object() {"MALE", "FEMALE", "TRANSGENDER_MALE_FEMALE_TO_MALE", "TRANSGENDER_FEMALE_MALE_TO_FEMALE", "OTHER_GENDER_IDENTITY", "UNKNOWN"})
        Me.Nonff_rescue_genderComboBox1.Location = New System.Drawing.Point(376, 173)
        Me.Nonff_rescue_genderComboBox1.Name = "Nonff_rescue_genderComboBox1"
        Me.Nonff_rescue_genderComboBox1.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_genderComboBox1.TabIndex = 1
        '
        'Nonff_rescue_raceComboBox1
        '
        Me.Nonff_rescue_raceComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_race", True))
        Me.Nonff_rescue_raceComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_raceComboBox1.FormattingEnabled = True
        Me.Nonff_rescue_raceComboBox1.Items.AddRange(New Object() {"AMERICAN_INDIAN_ALASKA_NATIVE", "ASIAN", "BLACK_AFRICAN_AMERICAN", "HISPANIC_LATINO", "NATIVE_HAWAIIAN_PACIFIC_ISLANDER", "WHITE"})
        Me.Nonff_rescue_raceComboBox1.Location = New System.Drawing.Point(376, 205)
        Me.Nonff_rescue_raceComboBox1.Name = "Nonff_rescue_raceComboBox1"
        Me.Nonff_rescue_raceComboBox1.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_raceComboBox1.TabIndex = 2
        '
        'Nonff_rescue_presence_knownComboBox1
        '
        Me.Nonff_rescue_presence_knownComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_presence_known", True))
        Me.Nonff_rescue_presence_knownComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_presence_knownComboBox1.FormattingEnabled = True
        Me.Nonff_rescue_presence_knownComboBox1.Items.AddRange(New Object() {"KNOWN_DISPATCH", "KNOWN_ARRIVAL", "KNOWN_DURING"})
        Me.Nonff_rescue_presence_knownComboBox1.Location = New System.Drawing.Point(376, 352)
        Me.Nonff_rescue_presence_knownComboBox1.Name = "Nonff_rescue_presence_knownComboBox1"
        Me.Nonff_rescue_presence_knownComboBox1.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_presence_knownComboBox1.TabIndex = 5
        '
        'Nonff_rescue_typeComboBox1
        '
        Me.Nonff_rescue_typeComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_type", True))
        Me.Nonff_rescue_typeComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nonff_rescue_typeComboBox1.FormattingEnabled = True
        Me.Nonff_rescue_typeComboBox1.Items.AddRange(New Object() {"RESCUED_BY_FIREFIGHTER", "RESCUED_BY_FF_RIT", "RESCUED_BY_NONFIREFIGHTER", "EVAC_ASSISTED_BY_FIREFIGHTER", "SELF_EVACUATION", "NO_RESCUE_NEEDED"})
        Me.Nonff_rescue_typeComboBox1.Location = New System.Drawing.Point(1088, 116)
        Me.Nonff_rescue_typeComboBox1.Name = "Nonff_rescue_typeComboBox1"
        Me.Nonff_rescue_typeComboBox1.Size = New System.Drawing.Size(264, 24)
        Me.Nonff_rescue_typeComboBox1.TabIndex = 6
        '
        'Nonff_rescue_birth_month_yearTextBox
        '
        Me.Nonff_rescue_birth_month_yearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_nonffBindingSource, "nonff_rescue_birth_month_year", True))
        Me.Nonff_rescue_birth_month_yearTextBox.Location = New System.Drawing.Point(376, 144)
        Me.Nonff_rescue_birth_month_yearTextBox.Name = "Nonff_rescue_birth_month_yearTextBox"
        Me.Nonff_rescue_birth_month_yearTextBox.Size = New System.Drawing.Size(78, 23)
        Me.Nonff_rescue_birth_month_yearTextBox.TabIndex = 0
        '
        'RescuePanel
        '
        Me.RescuePanel.Controls.Add(Me.Nonff_rescue_impedance_typeComboBox)
        Me.RescuePanel.Controls.Add(Nonff_rescue_impedance_typeLabel)
        Me.RescuePanel.Controls.Add(Me.Nonff_rescue_primary_modeComboBox)
        Me.RescuePanel.Controls.Add(Nonff_rescue_primary_modeLabel)
        Me.RescuePanel.Controls.Add(Me.rescue_actionCheckedListBox)
        Me.RescuePanel.Controls.Add(Ff_rescue_actionsLabel)
        Me.RescuePanel.Location = New System.Drawing.Point(809, 146)
        Me.RescuePanel.Name = "RescuePanel"
        Me.RescuePanel.Size = New System.Drawing.Size(555, 232)
        Me.RescuePanel.TabIndex = 498
        '
        'frmNERIS_CivilianCasualies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1384, 641)
        Me.Controls.Add(Me.RescuePanel)
        Me.Controls.Add(Me.Nonff_rescue_birth_month_yearTextBox)
        Me.Controls.Add(Me.Nonff_rescue_typeComboBox1)
        Me.Controls.Add(Me.Nonff_rescue_presence_knownComboBox1)
        Me.Controls.Add(Me.Nonff_rescue_raceComboBox1)
        Me.Controls.Add(Me.Nonff_rescue_genderComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StructurePanel)
        Me.Controls.Add(Me.Nonff_rescue_actionsTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Incident_IncidentIDLabel)
        Me.Controls.Add(Me.Incident_IncidentIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Rescue_nonFF_IDLabel)
        Me.Controls.Add(Me.Rescue_nonFF_IDTextBox)
        Me.Controls.Add(Nonff_casualty_casualty_causeLabel)
        Me.Controls.Add(Me.Nonff_casualty_casualty_causeComboBox)
        Me.Controls.Add(Nonff_casualty_casualty_typeLabel)
        Me.Controls.Add(Me.Nonff_casualty_casualty_typeComboBox)
        Me.Controls.Add(Nonff_rescue_presence_knownLabel)
        Me.Controls.Add(Nonff_rescue_typeLabel)
        Me.Controls.Add(Nonff_rescue_raceLabel)
        Me.Controls.Add(Nonff_rescue_genderLabel)
        Me.Controls.Add(Nonff_rescue_birth_month_yearLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_CivilianCasualies"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Non Firefighter Casualies"
        CType(Me.NERIS_mod_rescue_nonffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StructurePanel.ResumeLayout(False)
        Me.StructurePanel.PerformLayout()
        Me.RescuePanel.ResumeLayout(False)
        Me.RescuePanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents NERIS_mod_rescue_nonffBindingSource As BindingSource
    Friend WithEvents NERIS_mod_rescue_nonffTableAdapter As DataDemonDataSetTableAdapters.NERIS_mod_rescue_nonffTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Nonff_rescue_primary_modeComboBox As ComboBox
    Friend WithEvents Nonff_rescue_impedance_typeComboBox As ComboBox
    Friend WithEvents Nonff_rescue_room_typeComboBox As ComboBox
    Friend WithEvents Nonff_rescue_elevation_typeComboBox As ComboBox
    Friend WithEvents Nonff_rescue_gas_isolationCheckBox As CheckBox
    Friend WithEvents Nonff_rescue_removal_path_typeComboBox As ComboBox
    Friend WithEvents Nonff_casualty_casualty_typeComboBox As ComboBox
    Friend WithEvents Nonff_casualty_casualty_causeComboBox As ComboBox
    Friend WithEvents Rescue_nonFF_IDTextBox As TextBox
    Friend WithEvents Nonff_rescue_fire_relative_timeComboBox As ComboBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents lblSave As Label
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents Incident_IncidentIDTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Nonff_rescue_actionsTextBox As TextBox
    Friend WithEvents rescue_actionCheckedListBox As CheckedListBox
    Friend WithEvents StructurePanel As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Nonff_rescue_genderComboBox1 As ComboBox
    Friend WithEvents Nonff_rescue_raceComboBox1 As ComboBox
    Friend WithEvents Nonff_rescue_presence_knownComboBox1 As ComboBox
    Friend WithEvents Nonff_rescue_typeComboBox1 As ComboBox
    Friend WithEvents Nonff_rescue_birth_month_yearTextBox As TextBox
    Friend WithEvents RescuePanel As Panel
End Class
