<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_FirefighterCasualies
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_FirefighterCasualies))
        Dim Ff_rescue_birth_month_yearLabel As System.Windows.Forms.Label
        Dim Ff_rescue_genderLabel As System.Windows.Forms.Label
        Dim Ff_rescue_raceLabel As System.Windows.Forms.Label
        Dim Ff_casualty_rankLabel As System.Windows.Forms.Label
        Dim Ff_casualty_typeLabel As System.Windows.Forms.Label
        Dim Ff_casualty_classificationLabel As System.Windows.Forms.Label
        Dim Ff_casualty_duty_typeLabel As System.Windows.Forms.Label
        Dim Ff_casualty_causeLabel As System.Windows.Forms.Label
        Dim Ff_casualty_actionLabel As System.Windows.Forms.Label
        Dim Ff_casualty_ppeLabel As System.Windows.Forms.Label
        Dim Ff_casualty_linked_unit_idLabel As System.Windows.Forms.Label
        Dim Ff_casualty_reported_unit_idLabel As System.Windows.Forms.Label
        Dim Ff_casualty_incident_timelineLabel As System.Windows.Forms.Label
        Dim Ff_casualty_serviceLabel As System.Windows.Forms.Label
        Dim Ff_rescue_typeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_primary_modeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_actionsLabel As System.Windows.Forms.Label
        Dim Ff_rescue_impedance_typeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_mayday_relative_timeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_room_typeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_elevation_typeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_removal_path_typeLabel As System.Windows.Forms.Label
        Dim Ff_rescue_fire_relative_timeLabel As System.Windows.Forms.Label
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.NERIS_mod_rescue_ffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NERIS_mod_rescue_ffTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_rescue_ffTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Ff_rescue_birth_month_yearTextBox = New System.Windows.Forms.TextBox()
        Me.Ff_rescue_genderComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_raceComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_rankComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_classificationComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_duty_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_causeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_actionComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_ppeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_linked_unit_idTextBox = New System.Windows.Forms.TextBox()
        Me.Ff_casualty_reported_unit_idComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_incident_timelineComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_casualty_serviceNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Ff_casualty_unit_contCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ff_casualty_incident_commandCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ff_rescue_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_primary_modeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_actionsTextBox = New System.Windows.Forms.TextBox()
        Me.Ff_rescue_impedance_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_maydayCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ff_rescue_mayday_relative_timeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_rit_activatedCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ff_rescue_room_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_elevation_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_gas_isolationCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ff_rescue_removal_path_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Ff_rescue_fire_relative_timeComboBox = New System.Windows.Forms.ComboBox()
        Me.Rescue_FF_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.Incident_IncidentIDTextBox = New System.Windows.Forms.TextBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.PicEditRankList = New System.Windows.Forms.PictureBox()
        Ff_rescue_birth_month_yearLabel = New System.Windows.Forms.Label()
        Ff_rescue_genderLabel = New System.Windows.Forms.Label()
        Ff_rescue_raceLabel = New System.Windows.Forms.Label()
        Ff_casualty_rankLabel = New System.Windows.Forms.Label()
        Ff_casualty_typeLabel = New System.Windows.Forms.Label()
        Ff_casualty_classificationLabel = New System.Windows.Forms.Label()
        Ff_casualty_duty_typeLabel = New System.Windows.Forms.Label()
        Ff_casualty_causeLabel = New System.Windows.Forms.Label()
        Ff_casualty_actionLabel = New System.Windows.Forms.Label()
        Ff_casualty_ppeLabel = New System.Windows.Forms.Label()
        Ff_casualty_linked_unit_idLabel = New System.Windows.Forms.Label()
        Ff_casualty_reported_unit_idLabel = New System.Windows.Forms.Label()
        Ff_casualty_incident_timelineLabel = New System.Windows.Forms.Label()
        Ff_casualty_serviceLabel = New System.Windows.Forms.Label()
        Ff_rescue_typeLabel = New System.Windows.Forms.Label()
        Ff_rescue_primary_modeLabel = New System.Windows.Forms.Label()
        Ff_rescue_actionsLabel = New System.Windows.Forms.Label()
        Ff_rescue_impedance_typeLabel = New System.Windows.Forms.Label()
        Ff_rescue_mayday_relative_timeLabel = New System.Windows.Forms.Label()
        Ff_rescue_room_typeLabel = New System.Windows.Forms.Label()
        Ff_rescue_elevation_typeLabel = New System.Windows.Forms.Label()
        Ff_rescue_removal_path_typeLabel = New System.Windows.Forms.Label()
        Ff_rescue_fire_relative_timeLabel = New System.Windows.Forms.Label()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NERIS_mod_rescue_ffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ff_casualty_serviceNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditRankList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NERIS_mod_rescue_ffBindingSource
        '
        Me.NERIS_mod_rescue_ffBindingSource.DataMember = "NERIS_mod_rescue_ff"
        Me.NERIS_mod_rescue_ffBindingSource.DataSource = Me.DataDemonDataSet
        '
        'NERIS_mod_rescue_ffTableAdapter
        '
        Me.NERIS_mod_rescue_ffTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.NERIS_mod_rescue_ffTableAdapter = Me.NERIS_mod_rescue_ffTableAdapter
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Ff_rescue_birth_month_yearLabel
        '
        Ff_rescue_birth_month_yearLabel.AutoSize = True
        Ff_rescue_birth_month_yearLabel.Location = New System.Drawing.Point(20, 80)
        Ff_rescue_birth_month_yearLabel.Name = "Ff_rescue_birth_month_yearLabel"
        Ff_rescue_birth_month_yearLabel.Text = "Birth month/year:"
        '
        'Ff_rescue_birth_month_yearTextBox
        '
        Me.Ff_rescue_birth_month_yearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_birth_month_year", True))
        Me.Ff_rescue_birth_month_yearTextBox.Location = New System.Drawing.Point(20, 98)
        Me.Ff_rescue_birth_month_yearTextBox.Name = "Ff_rescue_birth_month_yearTextBox"
        Me.Ff_rescue_birth_month_yearTextBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_birth_month_yearTextBox.TabIndex = 0
        '
        'Ff_rescue_genderLabel
        '
        Ff_rescue_genderLabel.AutoSize = True
        Ff_rescue_genderLabel.Location = New System.Drawing.Point(350, 80)
        Ff_rescue_genderLabel.Name = "Ff_rescue_genderLabel"
        Ff_rescue_genderLabel.Text = "Gender:"
        '
        'Ff_rescue_genderComboBox
        '
        Me.Ff_rescue_genderComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_gender", True))
        Me.Ff_rescue_genderComboBox.FormattingEnabled = True
        Me.Ff_rescue_genderComboBox.Items.AddRange(New Object() {"MALE", "FEMALE", "NON_BINARY", "UNKNOWN"})
        Me.Ff_rescue_genderComboBox.Location = New System.Drawing.Point(350, 98)
        Me.Ff_rescue_genderComboBox.Name = "Ff_rescue_genderComboBox"
        Me.Ff_rescue_genderComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_genderComboBox.TabIndex = 1
        '
        'Ff_rescue_raceLabel
        '
        Ff_rescue_raceLabel.AutoSize = True
        Ff_rescue_raceLabel.Location = New System.Drawing.Point(680, 80)
        Ff_rescue_raceLabel.Name = "Ff_rescue_raceLabel"
        Ff_rescue_raceLabel.Text = "Race:"
        '
        'Ff_rescue_raceComboBox
        '
        Me.Ff_rescue_raceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_race", True))
        Me.Ff_rescue_raceComboBox.FormattingEnabled = True
        Me.Ff_rescue_raceComboBox.Items.AddRange(New Object() {"WHITE", "BLACK_AFRICAN_AMERICAN", "ASIAN", "AMERICAN_INDIAN_ALASKA_NATIVE", "NATIVE_HAWAIIAN_PACIFIC_ISLANDER", "OTHER", "UNKNOWN"})
        Me.Ff_rescue_raceComboBox.Location = New System.Drawing.Point(680, 98)
        Me.Ff_rescue_raceComboBox.Name = "Ff_rescue_raceComboBox"
        Me.Ff_rescue_raceComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_raceComboBox.TabIndex = 2
        '
        'Ff_casualty_rankLabel
        '
        Ff_casualty_rankLabel.AutoSize = True
        Ff_casualty_rankLabel.Location = New System.Drawing.Point(20, 130)
        Ff_casualty_rankLabel.Name = "Ff_casualty_rankLabel"
        Ff_casualty_rankLabel.Text = "Rank:"
        '
        'Ff_casualty_rankComboBox
        '
        Me.Ff_casualty_rankComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_rank", True))
        Me.Ff_casualty_rankComboBox.FormattingEnabled = True
        Me.Ff_casualty_rankComboBox.Location = New System.Drawing.Point(20, 148)
        Me.Ff_casualty_rankComboBox.Name = "Ff_casualty_rankComboBox"
        Me.Ff_casualty_rankComboBox.Size = New System.Drawing.Size(250, 21)
        Me.Ff_casualty_rankComboBox.TabIndex = 3
        '
        'Ff_casualty_typeLabel
        '
        Ff_casualty_typeLabel.AutoSize = True
        Ff_casualty_typeLabel.Location = New System.Drawing.Point(350, 130)
        Ff_casualty_typeLabel.Name = "Ff_casualty_typeLabel"
        Ff_casualty_typeLabel.Text = "Casualty type:"
        '
        'Ff_casualty_typeComboBox
        '
        Me.Ff_casualty_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_type", True))
        Me.Ff_casualty_typeComboBox.FormattingEnabled = True
        Me.Ff_casualty_typeComboBox.Items.AddRange(New Object() {"INJURY", "DEATH", "EXPOSURE"})
        Me.Ff_casualty_typeComboBox.Location = New System.Drawing.Point(350, 148)
        Me.Ff_casualty_typeComboBox.Name = "Ff_casualty_typeComboBox"
        Me.Ff_casualty_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_typeComboBox.TabIndex = 4
        '
        'Ff_casualty_classificationLabel
        '
        Ff_casualty_classificationLabel.AutoSize = True
        Ff_casualty_classificationLabel.Location = New System.Drawing.Point(680, 130)
        Ff_casualty_classificationLabel.Name = "Ff_casualty_classificationLabel"
        Ff_casualty_classificationLabel.Text = "Classification:"
        '
        'Ff_casualty_classificationComboBox
        '
        Me.Ff_casualty_classificationComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_classification", True))
        Me.Ff_casualty_classificationComboBox.FormattingEnabled = True
        Me.Ff_casualty_classificationComboBox.Location = New System.Drawing.Point(680, 148)
        Me.Ff_casualty_classificationComboBox.Name = "Ff_casualty_classificationComboBox"
        Me.Ff_casualty_classificationComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_classificationComboBox.TabIndex = 5
        '
        'Ff_casualty_duty_typeLabel
        '
        Ff_casualty_duty_typeLabel.AutoSize = True
        Ff_casualty_duty_typeLabel.Location = New System.Drawing.Point(20, 180)
        Ff_casualty_duty_typeLabel.Name = "Ff_casualty_duty_typeLabel"
        Ff_casualty_duty_typeLabel.Text = "Duty type:"
        '
        'Ff_casualty_duty_typeComboBox
        '
        Me.Ff_casualty_duty_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_duty_type", True))
        Me.Ff_casualty_duty_typeComboBox.FormattingEnabled = True
        Me.Ff_casualty_duty_typeComboBox.Items.AddRange(New Object() {"ON_DUTY", "OFF_DUTY"})
        Me.Ff_casualty_duty_typeComboBox.Location = New System.Drawing.Point(20, 198)
        Me.Ff_casualty_duty_typeComboBox.Name = "Ff_casualty_duty_typeComboBox"
        Me.Ff_casualty_duty_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_duty_typeComboBox.TabIndex = 6
        '
        'Ff_casualty_causeLabel
        '
        Ff_casualty_causeLabel.AutoSize = True
        Ff_casualty_causeLabel.Location = New System.Drawing.Point(350, 180)
        Ff_casualty_causeLabel.Name = "Ff_casualty_causeLabel"
        Ff_casualty_causeLabel.Text = "Cause:"
        '
        'Ff_casualty_causeComboBox
        '
        Me.Ff_casualty_causeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_cause", True))
        Me.Ff_casualty_causeComboBox.FormattingEnabled = True
        Me.Ff_casualty_causeComboBox.Location = New System.Drawing.Point(350, 198)
        Me.Ff_casualty_causeComboBox.Name = "Ff_casualty_causeComboBox"
        Me.Ff_casualty_causeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_causeComboBox.TabIndex = 7
        '
        'Ff_casualty_actionLabel
        '
        Ff_casualty_actionLabel.AutoSize = True
        Ff_casualty_actionLabel.Location = New System.Drawing.Point(680, 180)
        Ff_casualty_actionLabel.Name = "Ff_casualty_actionLabel"
        Ff_casualty_actionLabel.Text = "Action at time of injury:"
        '
        'Ff_casualty_actionComboBox
        '
        Me.Ff_casualty_actionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_action", True))
        Me.Ff_casualty_actionComboBox.FormattingEnabled = True
        Me.Ff_casualty_actionComboBox.Location = New System.Drawing.Point(680, 198)
        Me.Ff_casualty_actionComboBox.Name = "Ff_casualty_actionComboBox"
        Me.Ff_casualty_actionComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_actionComboBox.TabIndex = 8
        '
        'Ff_casualty_ppeLabel
        '
        Ff_casualty_ppeLabel.AutoSize = True
        Ff_casualty_ppeLabel.Location = New System.Drawing.Point(20, 230)
        Ff_casualty_ppeLabel.Name = "Ff_casualty_ppeLabel"
        Ff_casualty_ppeLabel.Text = "PPE:"
        '
        'Ff_casualty_ppeComboBox
        '
        Me.Ff_casualty_ppeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_ppe", True))
        Me.Ff_casualty_ppeComboBox.FormattingEnabled = True
        Me.Ff_casualty_ppeComboBox.Location = New System.Drawing.Point(20, 248)
        Me.Ff_casualty_ppeComboBox.Name = "Ff_casualty_ppeComboBox"
        Me.Ff_casualty_ppeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_ppeComboBox.TabIndex = 9
        '
        'Ff_casualty_linked_unit_idLabel
        '
        Ff_casualty_linked_unit_idLabel.AutoSize = True
        Ff_casualty_linked_unit_idLabel.Location = New System.Drawing.Point(350, 230)
        Ff_casualty_linked_unit_idLabel.Name = "Ff_casualty_linked_unit_idLabel"
        Ff_casualty_linked_unit_idLabel.Text = "Linked unit:"
        '
        'Ff_casualty_linked_unit_idTextBox
        '
        Me.Ff_casualty_linked_unit_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_linked_unit_id", True))
        Me.Ff_casualty_linked_unit_idTextBox.Location = New System.Drawing.Point(350, 248)
        Me.Ff_casualty_linked_unit_idTextBox.Name = "Ff_casualty_linked_unit_idTextBox"
        Me.Ff_casualty_linked_unit_idTextBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_linked_unit_idTextBox.TabIndex = 10
        '
        'Ff_casualty_reported_unit_idLabel
        '
        Ff_casualty_reported_unit_idLabel.AutoSize = True
        Ff_casualty_reported_unit_idLabel.Location = New System.Drawing.Point(680, 230)
        Ff_casualty_reported_unit_idLabel.Name = "Ff_casualty_reported_unit_idLabel"
        Ff_casualty_reported_unit_idLabel.Text = "Reported unit:"
        '
        'Ff_casualty_reported_unit_idComboBox
        '
        Me.Ff_casualty_reported_unit_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_reported_unit_id", True))
        Me.Ff_casualty_reported_unit_idComboBox.Location = New System.Drawing.Point(680, 248)
        Me.Ff_casualty_reported_unit_idComboBox.Name = "Ff_casualty_reported_unit_idComboBox"
        Me.Ff_casualty_reported_unit_idComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_reported_unit_idComboBox.TabIndex = 11
        '
        'Ff_casualty_incident_timelineLabel
        '
        Ff_casualty_incident_timelineLabel.AutoSize = True
        Ff_casualty_incident_timelineLabel.Location = New System.Drawing.Point(20, 280)
        Ff_casualty_incident_timelineLabel.Name = "Ff_casualty_incident_timelineLabel"
        Ff_casualty_incident_timelineLabel.Text = "Incident timeline:"
        '
        'Ff_casualty_incident_timelineComboBox
        '
        Me.Ff_casualty_incident_timelineComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_incident_timeline", True))
        Me.Ff_casualty_incident_timelineComboBox.FormattingEnabled = True
        Me.Ff_casualty_incident_timelineComboBox.Location = New System.Drawing.Point(20, 298)
        Me.Ff_casualty_incident_timelineComboBox.Name = "Ff_casualty_incident_timelineComboBox"
        Me.Ff_casualty_incident_timelineComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_incident_timelineComboBox.TabIndex = 12
        '
        'Ff_casualty_serviceLabel
        '
        Ff_casualty_serviceLabel.AutoSize = True
        Ff_casualty_serviceLabel.Location = New System.Drawing.Point(350, 280)
        Ff_casualty_serviceLabel.Name = "Ff_casualty_serviceLabel"
        Ff_casualty_serviceLabel.Text = "Years of service:"
        '
        'Ff_casualty_serviceNumericUpDown
        '
        Me.Ff_casualty_serviceNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_service", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 0))
        Me.Ff_casualty_serviceNumericUpDown.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ff_casualty_serviceNumericUpDown.Location = New System.Drawing.Point(350, 298)
        Me.Ff_casualty_serviceNumericUpDown.Name = "Ff_casualty_serviceNumericUpDown"
        Me.Ff_casualty_serviceNumericUpDown.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_serviceNumericUpDown.TabIndex = 13
        '
        'Ff_casualty_unit_contCheckBox
        '
        Me.Ff_casualty_unit_contCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_unit_cont", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Ff_casualty_unit_contCheckBox.Text = "Unit continuity"
        Me.Ff_casualty_unit_contCheckBox.AutoSize = True
        Me.Ff_casualty_unit_contCheckBox.Location = New System.Drawing.Point(680, 280)
        Me.Ff_casualty_unit_contCheckBox.Name = "Ff_casualty_unit_contCheckBox"
        Me.Ff_casualty_unit_contCheckBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_unit_contCheckBox.TabIndex = 14
        '
        'Ff_casualty_incident_commandCheckBox
        '
        Me.Ff_casualty_incident_commandCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_rescue_ffBindingSource, "ff_casualty_incident_command", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Ff_casualty_incident_commandCheckBox.Text = "Incident command"
        Me.Ff_casualty_incident_commandCheckBox.AutoSize = True
        Me.Ff_casualty_incident_commandCheckBox.Location = New System.Drawing.Point(20, 330)
        Me.Ff_casualty_incident_commandCheckBox.Name = "Ff_casualty_incident_commandCheckBox"
        Me.Ff_casualty_incident_commandCheckBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_casualty_incident_commandCheckBox.TabIndex = 15
        '
        'Ff_rescue_typeLabel
        '
        Ff_rescue_typeLabel.AutoSize = True
        Ff_rescue_typeLabel.Location = New System.Drawing.Point(350, 330)
        Ff_rescue_typeLabel.Name = "Ff_rescue_typeLabel"
        Ff_rescue_typeLabel.Text = "Rescue type:"
        '
        'Ff_rescue_typeComboBox
        '
        Me.Ff_rescue_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_type", True))
        Me.Ff_rescue_typeComboBox.FormattingEnabled = True
        Me.Ff_rescue_typeComboBox.Items.AddRange(New Object() {"RESCUED_BY_FIREFIGHTER", "RESCUED_BY_FF_RIT", "RESCUED_BY_NONFIREFIGHTER", "SELF_RESCUE", "NOT_RESCUED"})
        Me.Ff_rescue_typeComboBox.Location = New System.Drawing.Point(350, 348)
        Me.Ff_rescue_typeComboBox.Name = "Ff_rescue_typeComboBox"
        Me.Ff_rescue_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_typeComboBox.TabIndex = 16
        '
        'Ff_rescue_primary_modeLabel
        '
        Ff_rescue_primary_modeLabel.AutoSize = True
        Ff_rescue_primary_modeLabel.Location = New System.Drawing.Point(680, 330)
        Ff_rescue_primary_modeLabel.Name = "Ff_rescue_primary_modeLabel"
        Ff_rescue_primary_modeLabel.Text = "Primary mode:"
        '
        'Ff_rescue_primary_modeComboBox
        '
        Me.Ff_rescue_primary_modeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_primary_mode", True))
        Me.Ff_rescue_primary_modeComboBox.FormattingEnabled = True
        Me.Ff_rescue_primary_modeComboBox.Items.AddRange(New Object() {"REMOVAL_FROM_STRUCTURE", "EXTRICATION", "DISENTANGLEMENT", "OTHER"})
        Me.Ff_rescue_primary_modeComboBox.Location = New System.Drawing.Point(680, 348)
        Me.Ff_rescue_primary_modeComboBox.Name = "Ff_rescue_primary_modeComboBox"
        Me.Ff_rescue_primary_modeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_primary_modeComboBox.TabIndex = 17
        '
        'Ff_rescue_actionsLabel
        '
        Ff_rescue_actionsLabel.AutoSize = True
        Ff_rescue_actionsLabel.Location = New System.Drawing.Point(20, 380)
        Ff_rescue_actionsLabel.Name = "Ff_rescue_actionsLabel"
        Ff_rescue_actionsLabel.Text = "Rescue actions:"
        '
        'Ff_rescue_actionsTextBox
        '
        Me.Ff_rescue_actionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_actions", True))
        Me.Ff_rescue_actionsTextBox.Location = New System.Drawing.Point(20, 398)
        Me.Ff_rescue_actionsTextBox.Name = "Ff_rescue_actionsTextBox"
        Me.Ff_rescue_actionsTextBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_actionsTextBox.TabIndex = 18
        '
        'Ff_rescue_impedance_typeLabel
        '
        Ff_rescue_impedance_typeLabel.AutoSize = True
        Ff_rescue_impedance_typeLabel.Location = New System.Drawing.Point(350, 380)
        Ff_rescue_impedance_typeLabel.Name = "Ff_rescue_impedance_typeLabel"
        Ff_rescue_impedance_typeLabel.Text = "Impedance:"
        '
        'Ff_rescue_impedance_typeComboBox
        '
        Me.Ff_rescue_impedance_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_impedance_type", True))
        Me.Ff_rescue_impedance_typeComboBox.FormattingEnabled = True
        Me.Ff_rescue_impedance_typeComboBox.Location = New System.Drawing.Point(350, 398)
        Me.Ff_rescue_impedance_typeComboBox.Name = "Ff_rescue_impedance_typeComboBox"
        Me.Ff_rescue_impedance_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_impedance_typeComboBox.TabIndex = 19
        '
        'Ff_rescue_maydayCheckBox
        '
        Me.Ff_rescue_maydayCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_mayday", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Ff_rescue_maydayCheckBox.Text = "Mayday"
        Me.Ff_rescue_maydayCheckBox.AutoSize = True
        Me.Ff_rescue_maydayCheckBox.Location = New System.Drawing.Point(680, 380)
        Me.Ff_rescue_maydayCheckBox.Name = "Ff_rescue_maydayCheckBox"
        Me.Ff_rescue_maydayCheckBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_maydayCheckBox.TabIndex = 20
        '
        'Ff_rescue_mayday_relative_timeLabel
        '
        Ff_rescue_mayday_relative_timeLabel.AutoSize = True
        Ff_rescue_mayday_relative_timeLabel.Location = New System.Drawing.Point(20, 430)
        Ff_rescue_mayday_relative_timeLabel.Name = "Ff_rescue_mayday_relative_timeLabel"
        Ff_rescue_mayday_relative_timeLabel.Text = "Mayday relative time:"
        '
        'Ff_rescue_mayday_relative_timeComboBox
        '
        Me.Ff_rescue_mayday_relative_timeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_mayday_relative_time", True))
        Me.Ff_rescue_mayday_relative_timeComboBox.FormattingEnabled = True
        Me.Ff_rescue_mayday_relative_timeComboBox.Location = New System.Drawing.Point(20, 448)
        Me.Ff_rescue_mayday_relative_timeComboBox.Name = "Ff_rescue_mayday_relative_timeComboBox"
        Me.Ff_rescue_mayday_relative_timeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_mayday_relative_timeComboBox.TabIndex = 21
        '
        'Ff_rescue_rit_activatedCheckBox
        '
        Me.Ff_rescue_rit_activatedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_rit_activated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Ff_rescue_rit_activatedCheckBox.Text = "RIT activated"
        Me.Ff_rescue_rit_activatedCheckBox.AutoSize = True
        Me.Ff_rescue_rit_activatedCheckBox.Location = New System.Drawing.Point(350, 430)
        Me.Ff_rescue_rit_activatedCheckBox.Name = "Ff_rescue_rit_activatedCheckBox"
        Me.Ff_rescue_rit_activatedCheckBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_rit_activatedCheckBox.TabIndex = 22
        '
        'Ff_rescue_room_typeLabel
        '
        Ff_rescue_room_typeLabel.AutoSize = True
        Ff_rescue_room_typeLabel.Location = New System.Drawing.Point(680, 430)
        Ff_rescue_room_typeLabel.Name = "Ff_rescue_room_typeLabel"
        Ff_rescue_room_typeLabel.Text = "Room type:"
        '
        'Ff_rescue_room_typeComboBox
        '
        Me.Ff_rescue_room_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_room_type", True))
        Me.Ff_rescue_room_typeComboBox.FormattingEnabled = True
        Me.Ff_rescue_room_typeComboBox.Location = New System.Drawing.Point(680, 448)
        Me.Ff_rescue_room_typeComboBox.Name = "Ff_rescue_room_typeComboBox"
        Me.Ff_rescue_room_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_room_typeComboBox.TabIndex = 23
        '
        'Ff_rescue_elevation_typeLabel
        '
        Ff_rescue_elevation_typeLabel.AutoSize = True
        Ff_rescue_elevation_typeLabel.Location = New System.Drawing.Point(20, 480)
        Ff_rescue_elevation_typeLabel.Name = "Ff_rescue_elevation_typeLabel"
        Ff_rescue_elevation_typeLabel.Text = "Elevation:"
        '
        'Ff_rescue_elevation_typeComboBox
        '
        Me.Ff_rescue_elevation_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_elevation_type", True))
        Me.Ff_rescue_elevation_typeComboBox.FormattingEnabled = True
        Me.Ff_rescue_elevation_typeComboBox.Location = New System.Drawing.Point(20, 498)
        Me.Ff_rescue_elevation_typeComboBox.Name = "Ff_rescue_elevation_typeComboBox"
        Me.Ff_rescue_elevation_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_elevation_typeComboBox.TabIndex = 24
        '
        'Ff_rescue_gas_isolationCheckBox
        '
        Me.Ff_rescue_gas_isolationCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_gas_isolation", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Ff_rescue_gas_isolationCheckBox.Text = "Gas isolation"
        Me.Ff_rescue_gas_isolationCheckBox.AutoSize = True
        Me.Ff_rescue_gas_isolationCheckBox.Location = New System.Drawing.Point(350, 480)
        Me.Ff_rescue_gas_isolationCheckBox.Name = "Ff_rescue_gas_isolationCheckBox"
        Me.Ff_rescue_gas_isolationCheckBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_gas_isolationCheckBox.TabIndex = 25
        '
        'Ff_rescue_removal_path_typeLabel
        '
        Ff_rescue_removal_path_typeLabel.AutoSize = True
        Ff_rescue_removal_path_typeLabel.Location = New System.Drawing.Point(680, 480)
        Ff_rescue_removal_path_typeLabel.Name = "Ff_rescue_removal_path_typeLabel"
        Ff_rescue_removal_path_typeLabel.Text = "Removal path:"
        '
        'Ff_rescue_removal_path_typeComboBox
        '
        Me.Ff_rescue_removal_path_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_removal_path_type", True))
        Me.Ff_rescue_removal_path_typeComboBox.FormattingEnabled = True
        Me.Ff_rescue_removal_path_typeComboBox.Location = New System.Drawing.Point(680, 498)
        Me.Ff_rescue_removal_path_typeComboBox.Name = "Ff_rescue_removal_path_typeComboBox"
        Me.Ff_rescue_removal_path_typeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_removal_path_typeComboBox.TabIndex = 26
        '
        'Ff_rescue_fire_relative_timeLabel
        '
        Ff_rescue_fire_relative_timeLabel.AutoSize = True
        Ff_rescue_fire_relative_timeLabel.Location = New System.Drawing.Point(20, 530)
        Ff_rescue_fire_relative_timeLabel.Name = "Ff_rescue_fire_relative_timeLabel"
        Ff_rescue_fire_relative_timeLabel.Text = "Fire relative time:"
        '
        'Ff_rescue_fire_relative_timeComboBox
        '
        Me.Ff_rescue_fire_relative_timeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "ff_rescue_fire_relative_time", True))
        Me.Ff_rescue_fire_relative_timeComboBox.FormattingEnabled = True
        Me.Ff_rescue_fire_relative_timeComboBox.Location = New System.Drawing.Point(20, 548)
        Me.Ff_rescue_fire_relative_timeComboBox.Name = "Ff_rescue_fire_relative_timeComboBox"
        Me.Ff_rescue_fire_relative_timeComboBox.Size = New System.Drawing.Size(280, 21)
        Me.Ff_rescue_fire_relative_timeComboBox.TabIndex = 27
        '
        'Rescue_FF_IDTextBox
        '
        Me.Rescue_FF_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "Rescue_FF_ID", True))
        Me.Rescue_FF_IDTextBox.Location = New System.Drawing.Point(20, 695)
        Me.Rescue_FF_IDTextBox.Name = "Rescue_FF_IDTextBox"
        Me.Rescue_FF_IDTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(140, 695)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Incident_IncidentIDTextBox
        '
        Me.Incident_IncidentIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_rescue_ffBindingSource, "Incident_IncidentID", True))
        Me.Incident_IncidentIDTextBox.Location = New System.Drawing.Point(260, 695)
        Me.Incident_IncidentIDTextBox.Name = "Incident_IncidentIDTextBox"
        Me.Incident_IncidentIDTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'PicSave
        '
        Me.PicSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(20, 10)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(40, 40)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabStop = False
        '
        'PicEditRankList
        '
        Me.PicEditRankList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicEditRankList.Image = CType(resources.GetObject("PicEditRankList.Image"), System.Drawing.Image)
        Me.PicEditRankList.Location = New System.Drawing.Point(275, 146)
        Me.PicEditRankList.Name = "PicEditRankList"
        Me.PicEditRankList.Size = New System.Drawing.Size(24, 24)
        Me.PicEditRankList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditRankList.TabStop = False
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.Location = New System.Drawing.Point(22, 52)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Text = "Save"
        '
        'frmNERIS_FirefighterCasualies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 640)
        Me.Controls.Add(Ff_rescue_birth_month_yearLabel)
        Me.Controls.Add(Me.Ff_rescue_birth_month_yearTextBox)
        Me.Controls.Add(Ff_rescue_genderLabel)
        Me.Controls.Add(Me.Ff_rescue_genderComboBox)
        Me.Controls.Add(Ff_rescue_raceLabel)
        Me.Controls.Add(Me.Ff_rescue_raceComboBox)
        Me.Controls.Add(Ff_casualty_rankLabel)
        Me.Controls.Add(Me.Ff_casualty_rankComboBox)
        Me.Controls.Add(Ff_casualty_typeLabel)
        Me.Controls.Add(Me.Ff_casualty_typeComboBox)
        Me.Controls.Add(Ff_casualty_classificationLabel)
        Me.Controls.Add(Me.Ff_casualty_classificationComboBox)
        Me.Controls.Add(Ff_casualty_duty_typeLabel)
        Me.Controls.Add(Me.Ff_casualty_duty_typeComboBox)
        Me.Controls.Add(Ff_casualty_causeLabel)
        Me.Controls.Add(Me.Ff_casualty_causeComboBox)
        Me.Controls.Add(Ff_casualty_actionLabel)
        Me.Controls.Add(Me.Ff_casualty_actionComboBox)
        Me.Controls.Add(Ff_casualty_ppeLabel)
        Me.Controls.Add(Me.Ff_casualty_ppeComboBox)
        Me.Controls.Add(Ff_casualty_linked_unit_idLabel)
        Me.Controls.Add(Me.Ff_casualty_linked_unit_idTextBox)
        Me.Controls.Add(Ff_casualty_reported_unit_idLabel)
        Me.Controls.Add(Me.Ff_casualty_reported_unit_idComboBox)
        Me.Controls.Add(Ff_casualty_incident_timelineLabel)
        Me.Controls.Add(Me.Ff_casualty_incident_timelineComboBox)
        Me.Controls.Add(Ff_casualty_serviceLabel)
        Me.Controls.Add(Me.Ff_casualty_serviceNumericUpDown)
        Me.Controls.Add(Me.Ff_casualty_unit_contCheckBox)
        Me.Controls.Add(Me.Ff_casualty_incident_commandCheckBox)
        Me.Controls.Add(Ff_rescue_typeLabel)
        Me.Controls.Add(Me.Ff_rescue_typeComboBox)
        Me.Controls.Add(Ff_rescue_primary_modeLabel)
        Me.Controls.Add(Me.Ff_rescue_primary_modeComboBox)
        Me.Controls.Add(Ff_rescue_actionsLabel)
        Me.Controls.Add(Me.Ff_rescue_actionsTextBox)
        Me.Controls.Add(Ff_rescue_impedance_typeLabel)
        Me.Controls.Add(Me.Ff_rescue_impedance_typeComboBox)
        Me.Controls.Add(Me.Ff_rescue_maydayCheckBox)
        Me.Controls.Add(Ff_rescue_mayday_relative_timeLabel)
        Me.Controls.Add(Me.Ff_rescue_mayday_relative_timeComboBox)
        Me.Controls.Add(Me.Ff_rescue_rit_activatedCheckBox)
        Me.Controls.Add(Ff_rescue_room_typeLabel)
        Me.Controls.Add(Me.Ff_rescue_room_typeComboBox)
        Me.Controls.Add(Ff_rescue_elevation_typeLabel)
        Me.Controls.Add(Me.Ff_rescue_elevation_typeComboBox)
        Me.Controls.Add(Me.Ff_rescue_gas_isolationCheckBox)
        Me.Controls.Add(Ff_rescue_removal_path_typeLabel)
        Me.Controls.Add(Me.Ff_rescue_removal_path_typeComboBox)
        Me.Controls.Add(Ff_rescue_fire_relative_timeLabel)
        Me.Controls.Add(Me.Ff_rescue_fire_relative_timeComboBox)
        Me.Controls.Add(Me.Rescue_FF_IDTextBox)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.Incident_IncidentIDTextBox)
        Me.Controls.Add(Me.PicEditRankList)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNERIS_FirefighterCasualies"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Firefighter Casualies"
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NERIS_mod_rescue_ffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ff_casualty_serviceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditRankList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents NERIS_mod_rescue_ffBindingSource As BindingSource
    Friend WithEvents NERIS_mod_rescue_ffTableAdapter As DataDemonDataSetTableAdapters.NERIS_mod_rescue_ffTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ff_rescue_birth_month_yearTextBox As TextBox
    Friend WithEvents Ff_rescue_genderComboBox As ComboBox
    Friend WithEvents Ff_rescue_raceComboBox As ComboBox
    Friend WithEvents Ff_casualty_rankComboBox As ComboBox
    Friend WithEvents Ff_casualty_typeComboBox As ComboBox
    Friend WithEvents Ff_casualty_classificationComboBox As ComboBox
    Friend WithEvents Ff_casualty_duty_typeComboBox As ComboBox
    Friend WithEvents Ff_casualty_causeComboBox As ComboBox
    Friend WithEvents Ff_casualty_actionComboBox As ComboBox
    Friend WithEvents Ff_casualty_ppeComboBox As ComboBox
    Friend WithEvents Ff_casualty_linked_unit_idTextBox As TextBox
    Friend WithEvents Ff_casualty_reported_unit_idComboBox As ComboBox
    Friend WithEvents Ff_casualty_incident_timelineComboBox As ComboBox
    Friend WithEvents Ff_casualty_serviceNumericUpDown As NumericUpDown
    Friend WithEvents Ff_casualty_unit_contCheckBox As CheckBox
    Friend WithEvents Ff_casualty_incident_commandCheckBox As CheckBox
    Friend WithEvents Ff_rescue_typeComboBox As ComboBox
    Friend WithEvents Ff_rescue_primary_modeComboBox As ComboBox
    Friend WithEvents Ff_rescue_actionsTextBox As TextBox
    Friend WithEvents Ff_rescue_impedance_typeComboBox As ComboBox
    Friend WithEvents Ff_rescue_maydayCheckBox As CheckBox
    Friend WithEvents Ff_rescue_mayday_relative_timeComboBox As ComboBox
    Friend WithEvents Ff_rescue_rit_activatedCheckBox As CheckBox
    Friend WithEvents Ff_rescue_room_typeComboBox As ComboBox
    Friend WithEvents Ff_rescue_elevation_typeComboBox As ComboBox
    Friend WithEvents Ff_rescue_gas_isolationCheckBox As CheckBox
    Friend WithEvents Ff_rescue_removal_path_typeComboBox As ComboBox
    Friend WithEvents Ff_rescue_fire_relative_timeComboBox As ComboBox
    Friend WithEvents Rescue_FF_IDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents Incident_IncidentIDTextBox As TextBox
    Friend WithEvents PicSave As PictureBox
    Friend WithEvents lblSave As Label
    Friend WithEvents PicEditRankList As PictureBox
End Class
