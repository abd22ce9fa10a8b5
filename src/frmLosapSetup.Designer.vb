<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLosapSetup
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
        Dim OfficerLabel As System.Windows.Forms.Label
        Dim DrillsLabel As System.Windows.Forms.Label
        Dim MiscLabel As System.Windows.Forms.Label
        Dim TrainingLabel As System.Windows.Forms.Label
        Dim DisabilityLabel As System.Windows.Forms.Label
        Dim MeetingsLabel As System.Windows.Forms.Label
        Dim MilitaryLabel As System.Windows.Forms.Label
        Dim Stand_ByLabel As System.Windows.Forms.Label
        Dim FirePreventionLabel As System.Windows.Forms.Label
        Dim FireLabel As System.Windows.Forms.Label
        Dim EMSLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Custom1_Label As System.Windows.Forms.Label
        Dim Custom1_DescriptionLabel As System.Windows.Forms.Label
        Dim Custom2_Label As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Custom2_DescriptionLabel As System.Windows.Forms.Label
        Dim IncidentCreditSetupLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLosapSetup))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OfficerNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MaxLosapCreditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.DrillsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MiscNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TrainingNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DisabilityNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MeetingsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MilitaryNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Stand_ByNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.FirePreventionNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.FireNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.EMSNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Fire_Percent_for_max_pointsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.EMS_Percent_for_max_pointsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.LabelFire = New System.Windows.Forms.Label()
        Me.LabelEms = New System.Windows.Forms.Label()
        Me.LabelFirePercent = New System.Windows.Forms.Label()
        Me.LabelEmsPercent = New System.Windows.Forms.Label()
        Me.Custom1_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Custom1_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Custom2_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Custom1_NqmeTextBox = New System.Windows.Forms.TextBox()
        Me.IncidentCreditSetupNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.MaxLosapCreditTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.MaxLosapCreditTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Label31 = New System.Windows.Forms.Label()
        OfficerLabel = New System.Windows.Forms.Label()
        DrillsLabel = New System.Windows.Forms.Label()
        MiscLabel = New System.Windows.Forms.Label()
        TrainingLabel = New System.Windows.Forms.Label()
        DisabilityLabel = New System.Windows.Forms.Label()
        MeetingsLabel = New System.Windows.Forms.Label()
        MilitaryLabel = New System.Windows.Forms.Label()
        Stand_ByLabel = New System.Windows.Forms.Label()
        FirePreventionLabel = New System.Windows.Forms.Label()
        FireLabel = New System.Windows.Forms.Label()
        EMSLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Custom1_Label = New System.Windows.Forms.Label()
        Custom1_DescriptionLabel = New System.Windows.Forms.Label()
        Custom2_Label = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Custom2_DescriptionLabel = New System.Windows.Forms.Label()
        IncidentCreditSetupLabel = New System.Windows.Forms.Label()
        CType(Me.OfficerNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxLosapCreditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrillsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiscNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisabilityNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeetingsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MilitaryNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stand_ByNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirePreventionNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FireNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMSNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fire_Percent_for_max_pointsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMS_Percent_for_max_pointsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Custom1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Custom2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentCreditSetupNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OfficerLabel
        '
        OfficerLabel.AutoSize = True
        OfficerLabel.Location = New System.Drawing.Point(65, 119)
        OfficerLabel.Name = "OfficerLabel"
        OfficerLabel.Size = New System.Drawing.Size(102, 16)
        OfficerLabel.TabIndex = 1
        OfficerLabel.Text = "Elected Position:"
        '
        'DrillsLabel
        '
        DrillsLabel.AutoSize = True
        DrillsLabel.Location = New System.Drawing.Point(126, 146)
        DrillsLabel.Name = "DrillsLabel"
        DrillsLabel.Size = New System.Drawing.Size(41, 16)
        DrillsLabel.TabIndex = 2
        DrillsLabel.Text = "Drills:"
        '
        'MiscLabel
        '
        MiscLabel.AutoSize = True
        MiscLabel.Location = New System.Drawing.Point(75, 206)
        MiscLabel.Name = "MiscLabel"
        MiscLabel.Size = New System.Drawing.Size(92, 16)
        MiscLabel.TabIndex = 4
        MiscLabel.Text = "Miscellaneous:"
        '
        'TrainingLabel
        '
        TrainingLabel.AutoSize = True
        TrainingLabel.Location = New System.Drawing.Point(107, 175)
        TrainingLabel.Name = "TrainingLabel"
        TrainingLabel.Size = New System.Drawing.Size(60, 16)
        TrainingLabel.TabIndex = 6
        TrainingLabel.Text = "Training:"
        '
        'DisabilityLabel
        '
        DisabilityLabel.AutoSize = True
        DisabilityLabel.Location = New System.Drawing.Point(67, 235)
        DisabilityLabel.Name = "DisabilityLabel"
        DisabilityLabel.Size = New System.Drawing.Size(100, 16)
        DisabilityLabel.TabIndex = 8
        DisabilityLabel.Text = "Disability Leave:"
        '
        'MeetingsLabel
        '
        MeetingsLabel.AutoSize = True
        MeetingsLabel.Location = New System.Drawing.Point(103, 88)
        MeetingsLabel.Name = "MeetingsLabel"
        MeetingsLabel.Size = New System.Drawing.Size(64, 16)
        MeetingsLabel.TabIndex = 10
        MeetingsLabel.Text = "Meetings:"
        '
        'MilitaryLabel
        '
        MilitaryLabel.AutoSize = True
        MilitaryLabel.Location = New System.Drawing.Point(76, 264)
        MilitaryLabel.Name = "MilitaryLabel"
        MilitaryLabel.Size = New System.Drawing.Size(91, 16)
        MilitaryLabel.TabIndex = 12
        MilitaryLabel.Text = "Military Leave:"
        '
        'Stand_ByLabel
        '
        Stand_ByLabel.AutoSize = True
        Stand_ByLabel.Location = New System.Drawing.Point(103, 291)
        Stand_ByLabel.Name = "Stand_ByLabel"
        Stand_ByLabel.Size = New System.Drawing.Size(64, 16)
        Stand_ByLabel.TabIndex = 14
        Stand_ByLabel.Text = "Stand-By:"
        '
        'FirePreventionLabel
        '
        FirePreventionLabel.AutoSize = True
        FirePreventionLabel.Location = New System.Drawing.Point(68, 322)
        FirePreventionLabel.Name = "FirePreventionLabel"
        FirePreventionLabel.Size = New System.Drawing.Size(99, 16)
        FirePreventionLabel.TabIndex = 16
        FirePreventionLabel.Text = "Fire Prevention:"
        '
        'FireLabel
        '
        FireLabel.AutoSize = True
        FireLabel.Location = New System.Drawing.Point(47, 444)
        FireLabel.Name = "FireLabel"
        FireLabel.Size = New System.Drawing.Size(120, 16)
        FireLabel.TabIndex = 18
        FireLabel.Text = "Fire / Rescue Calls:"
        '
        'EMSLabel
        '
        EMSLabel.AutoSize = True
        EMSLabel.Location = New System.Drawing.Point(42, 471)
        EMSLabel.Name = "EMSLabel"
        EMSLabel.Size = New System.Drawing.Size(125, 16)
        EMSLabel.TabIndex = 20
        EMSLabel.Text = "EMS / Medical Calls:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(238, 90)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(22, 16)
        Label1.TabIndex = 418
        Label1.Text = "20"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(238, 119)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(22, 16)
        Label2.TabIndex = 419
        Label2.Text = "25"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(238, 148)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(22, 16)
        Label3.TabIndex = 420
        Label3.Text = "20"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(238, 206)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(22, 16)
        Label4.TabIndex = 421
        Label4.Text = "15"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(238, 177)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(22, 16)
        Label5.TabIndex = 422
        Label5.Text = "25"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(238, 235)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(22, 16)
        Label6.TabIndex = 423
        Label6.Text = "50"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(238, 264)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(22, 16)
        Label7.TabIndex = 424
        Label7.Text = "50"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(238, 291)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(22, 16)
        Label8.TabIndex = 425
        Label8.Text = "20"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(238, 322)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(15, 16)
        Label9.TabIndex = 426
        Label9.Text = "5"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(238, 444)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(22, 16)
        Label10.TabIndex = 427
        Label10.Text = "25"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(238, 471)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(22, 16)
        Label11.TabIndex = 428
        Label11.Text = "25"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(168, 43)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(837, 29)
        Label12.TabIndex = 429
        Label12.Text = "                        Maximum Annual Credit - Model LOSAP Guideline              " &
    ""
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(299, 88)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(346, 16)
        Label13.TabIndex = 430
        Label13.Text = "One point per meeting - attendance of any official meeting."
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(299, 119)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(377, 16)
        Label14.TabIndex = 431
        Label14.Text = "Completion of one year term in an elected or appointed position."
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(299, 146)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(321, 16)
        Label15.TabIndex = 432
        Label15.Text = "One point per drill - minimum drill length of two hours."
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(299, 175)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(735, 16)
        Label16.TabIndex = 433
        Label16.Text = "Courses 5-19 hours = max 5 points,  20-45 hours = max of 10 points, 46-100 hours " &
    "= max 15 points, >100 hours = 25 points. "
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(299, 206)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(315, 16)
        Label17.TabIndex = 434
        Label17.Text = "Participation in other activities - one point per activity."
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(299, 235)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(341, 16)
        Label18.TabIndex = 435
        Label18.Text = "Five points per month while disabled from the fire service."
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(299, 264)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(433, 16)
        Label19.TabIndex = 436
        Label19.Text = "Fifty points annually while serving in the US Military - five years maximum."
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(299, 293)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(344, 16)
        Label20.TabIndex = 437
        Label20.Text = "One point per stand-by  - minimum stand-by of four hours."
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(299, 322)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(220, 16)
        Label21.TabIndex = 438
        Label21.Text = "One point per fire prevention activity."
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(238, 351)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(22, 16)
        Label23.TabIndex = 447
        Label23.Text = "15"
        '
        'Custom1_Label
        '
        Custom1_Label.AutoSize = True
        Custom1_Label.Location = New System.Drawing.Point(100, 351)
        Custom1_Label.Name = "Custom1_Label"
        Custom1_Label.Size = New System.Drawing.Size(68, 16)
        Custom1_Label.TabIndex = 446
        Custom1_Label.Text = "Custom-1:"
        '
        'Custom1_DescriptionLabel
        '
        Custom1_DescriptionLabel.AutoSize = True
        Custom1_DescriptionLabel.Location = New System.Drawing.Point(299, 351)
        Custom1_DescriptionLabel.Name = "Custom1_DescriptionLabel"
        Custom1_DescriptionLabel.Size = New System.Drawing.Size(135, 16)
        Custom1_DescriptionLabel.TabIndex = 449
        Custom1_DescriptionLabel.Text = "Custom-1 Description:"
        '
        'Custom2_Label
        '
        Custom2_Label.AutoSize = True
        Custom2_Label.Location = New System.Drawing.Point(100, 380)
        Custom2_Label.Name = "Custom2_Label"
        Custom2_Label.Size = New System.Drawing.Size(68, 16)
        Custom2_Label.TabIndex = 446
        Custom2_Label.Text = "Custom-2:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(238, 380)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(22, 16)
        Label24.TabIndex = 447
        Label24.Text = "15"
        '
        'Custom2_DescriptionLabel
        '
        Custom2_DescriptionLabel.AutoSize = True
        Custom2_DescriptionLabel.Location = New System.Drawing.Point(299, 380)
        Custom2_DescriptionLabel.Name = "Custom2_DescriptionLabel"
        Custom2_DescriptionLabel.Size = New System.Drawing.Size(135, 16)
        Custom2_DescriptionLabel.TabIndex = 449
        Custom2_DescriptionLabel.Text = "Custom-2 Description:"
        '
        'IncidentCreditSetupLabel
        '
        IncidentCreditSetupLabel.AutoSize = True
        IncidentCreditSetupLabel.Location = New System.Drawing.Point(34, 542)
        IncidentCreditSetupLabel.Name = "IncidentCreditSetupLabel"
        IncidentCreditSetupLabel.Size = New System.Drawing.Size(133, 16)
        IncidentCreditSetupLabel.TabIndex = 452
        IncidentCreditSetupLabel.Text = "Incident Credit Setup:"
        '
        'OfficerNumericUpDown
        '
        Me.OfficerNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Officer", True)
        Me.OfficerNumericUpDown.Location = New System.Drawing.Point(173, 117)
        Me.OfficerNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.OfficerNumericUpDown.Name = "OfficerNumericUpDown"
        Me.OfficerNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.OfficerNumericUpDown.TabIndex = 1
        '
        'MaxLosapCreditBindingSource
        '
        Me.MaxLosapCreditBindingSource.DataMember = "MaxLosapCredit"
        Me.MaxLosapCreditBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrillsNumericUpDown
        '
        Me.DrillsNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Drills", True)
        Me.DrillsNumericUpDown.Location = New System.Drawing.Point(173, 146)
        Me.DrillsNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DrillsNumericUpDown.Name = "DrillsNumericUpDown"
        Me.DrillsNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.DrillsNumericUpDown.TabIndex = 2
        '
        'MiscNumericUpDown
        '
        Me.MiscNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Misc", True)
        Me.MiscNumericUpDown.Location = New System.Drawing.Point(173, 204)
        Me.MiscNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.MiscNumericUpDown.Name = "MiscNumericUpDown"
        Me.MiscNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.MiscNumericUpDown.TabIndex = 4
        '
        'TrainingNumericUpDown
        '
        Me.TrainingNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Training", True)
        Me.TrainingNumericUpDown.Location = New System.Drawing.Point(173, 175)
        Me.TrainingNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.TrainingNumericUpDown.Name = "TrainingNumericUpDown"
        Me.TrainingNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.TrainingNumericUpDown.TabIndex = 3
        '
        'DisabilityNumericUpDown
        '
        Me.DisabilityNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Disability", True)
        Me.DisabilityNumericUpDown.Location = New System.Drawing.Point(173, 233)
        Me.DisabilityNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DisabilityNumericUpDown.Name = "DisabilityNumericUpDown"
        Me.DisabilityNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.DisabilityNumericUpDown.TabIndex = 5
        '
        'MeetingsNumericUpDown
        '
        Me.MeetingsNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Meetings", True)
        Me.MeetingsNumericUpDown.Location = New System.Drawing.Point(173, 88)
        Me.MeetingsNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.MeetingsNumericUpDown.Name = "MeetingsNumericUpDown"
        Me.MeetingsNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.MeetingsNumericUpDown.TabIndex = 0
        '
        'MilitaryNumericUpDown
        '
        Me.MilitaryNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Military", True)
        Me.MilitaryNumericUpDown.Location = New System.Drawing.Point(173, 262)
        Me.MilitaryNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.MilitaryNumericUpDown.Name = "MilitaryNumericUpDown"
        Me.MilitaryNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.MilitaryNumericUpDown.TabIndex = 6
        '
        'Stand_ByNumericUpDown
        '
        Me.Stand_ByNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "StandBy", True)
        Me.Stand_ByNumericUpDown.Location = New System.Drawing.Point(173, 291)
        Me.Stand_ByNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Stand_ByNumericUpDown.Name = "Stand_ByNumericUpDown"
        Me.Stand_ByNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.Stand_ByNumericUpDown.TabIndex = 7
        '
        'FirePreventionNumericUpDown
        '
        Me.FirePreventionNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "FirePrevention", True)
        Me.FirePreventionNumericUpDown.Location = New System.Drawing.Point(173, 320)
        Me.FirePreventionNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FirePreventionNumericUpDown.Name = "FirePreventionNumericUpDown"
        Me.FirePreventionNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.FirePreventionNumericUpDown.TabIndex = 8
        '
        'FireNumericUpDown
        '
        Me.FireNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Fire", True)
        Me.FireNumericUpDown.Location = New System.Drawing.Point(173, 442)
        Me.FireNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.FireNumericUpDown.Name = "FireNumericUpDown"
        Me.FireNumericUpDown.Size = New System.Drawing.Size(44, 23)
        Me.FireNumericUpDown.TabIndex = 11
        '
        'EMSNumericUpDown
        '
        Me.EMSNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "EMS", True)
        Me.EMSNumericUpDown.Location = New System.Drawing.Point(173, 471)
        Me.EMSNumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.EMSNumericUpDown.Name = "EMSNumericUpDown"
        Me.EMSNumericUpDown.Size = New System.Drawing.Size(44, 23)
        Me.EMSNumericUpDown.TabIndex = 12
        '
        'Fire_Percent_for_max_pointsNumericUpDown
        '
        Me.Fire_Percent_for_max_pointsNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "FirePercentForMaxPoints", True)
        Me.Fire_Percent_for_max_pointsNumericUpDown.Location = New System.Drawing.Point(484, 442)
        Me.Fire_Percent_for_max_pointsNumericUpDown.Name = "Fire_Percent_for_max_pointsNumericUpDown"
        Me.Fire_Percent_for_max_pointsNumericUpDown.Size = New System.Drawing.Size(44, 23)
        Me.Fire_Percent_for_max_pointsNumericUpDown.TabIndex = 13
        '
        'EMS_Percent_for_max_pointsNumericUpDown
        '
        Me.EMS_Percent_for_max_pointsNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "EmsPercentForMaxPoints", True)
        Me.EMS_Percent_for_max_pointsNumericUpDown.Location = New System.Drawing.Point(484, 471)
        Me.EMS_Percent_for_max_pointsNumericUpDown.Name = "EMS_Percent_for_max_pointsNumericUpDown"
        Me.EMS_Percent_for_max_pointsNumericUpDown.Size = New System.Drawing.Size(44, 23)
        Me.EMS_Percent_for_max_pointsNumericUpDown.TabIndex = 14
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(8, 7)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 415
        Me.PicSave.TabStop = False
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(12, 43)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 416
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFire
        '
        Me.LabelFire.AutoSize = True
        Me.LabelFire.Location = New System.Drawing.Point(299, 444)
        Me.LabelFire.Name = "LabelFire"
        Me.LabelFire.Size = New System.Drawing.Size(179, 16)
        Me.LabelFire.TabIndex = 441
        Me.LabelFire.Text = "Minimum attendance required"
        '
        'LabelEms
        '
        Me.LabelEms.AutoSize = True
        Me.LabelEms.Location = New System.Drawing.Point(299, 473)
        Me.LabelEms.Name = "LabelEms"
        Me.LabelEms.Size = New System.Drawing.Size(179, 16)
        Me.LabelEms.TabIndex = 442
        Me.LabelEms.Text = "Minimum attendance required"
        '
        'LabelFirePercent
        '
        Me.LabelFirePercent.AutoSize = True
        Me.LabelFirePercent.Location = New System.Drawing.Point(531, 444)
        Me.LabelFirePercent.Name = "LabelFirePercent"
        Me.LabelFirePercent.Size = New System.Drawing.Size(143, 16)
        Me.LabelFirePercent.TabIndex = 443
        Me.LabelFirePercent.Text = "% to receive fire credit."
        '
        'LabelEmsPercent
        '
        Me.LabelEmsPercent.AutoSize = True
        Me.LabelEmsPercent.Location = New System.Drawing.Point(531, 471)
        Me.LabelEmsPercent.Name = "LabelEmsPercent"
        Me.LabelEmsPercent.Size = New System.Drawing.Size(148, 16)
        Me.LabelEmsPercent.TabIndex = 444
        Me.LabelEmsPercent.Text = "% to receive ems credit."
        '
        'Custom1_NumericUpDown
        '
        Me.Custom1_NumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Custom1_MaxCredit", True)
        Me.Custom1_NumericUpDown.Location = New System.Drawing.Point(173, 349)
        Me.Custom1_NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Custom1_NumericUpDown.Name = "Custom1_NumericUpDown"
        Me.Custom1_NumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.Custom1_NumericUpDown.TabIndex = 445
        '
        'Custom1_NameTextBox
        '
        Me.Custom1_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaxLosapCreditBindingSource, "Custom1_Name", True))
        Me.Custom1_NameTextBox.Location = New System.Drawing.Point(439, 348)
        Me.Custom1_NameTextBox.Name = "Custom1_NameTextBox"
        Me.Custom1_NameTextBox.Size = New System.Drawing.Size(121, 23)
        Me.Custom1_NameTextBox.TabIndex = 448
        '
        'Custom2_NumericUpDown
        '
        Me.Custom2_NumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "Custom2_MaxCredit", True)
        Me.Custom2_NumericUpDown.Location = New System.Drawing.Point(173, 378)
        Me.Custom2_NumericUpDown.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Custom2_NumericUpDown.Name = "Custom2_NumericUpDown"
        Me.Custom2_NumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.Custom2_NumericUpDown.TabIndex = 445
        '
        'Custom1_NqmeTextBox
        '
        Me.Custom1_NqmeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MaxLosapCreditBindingSource, "Custom2_Name", True))
        Me.Custom1_NqmeTextBox.Location = New System.Drawing.Point(439, 377)
        Me.Custom1_NqmeTextBox.Name = "Custom1_NqmeTextBox"
        Me.Custom1_NqmeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.Custom1_NqmeTextBox.TabIndex = 448
        '
        'IncidentCreditSetupNumericUpDown
        '
        Me.IncidentCreditSetupNumericUpDown.DataBindings.Add("Value", Me.MaxLosapCreditBindingSource, "IncidentCreditSetup", True)
        Me.IncidentCreditSetupNumericUpDown.Location = New System.Drawing.Point(173, 542)
        Me.IncidentCreditSetupNumericUpDown.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.IncidentCreditSetupNumericUpDown.Name = "IncidentCreditSetupNumericUpDown"
        Me.IncidentCreditSetupNumericUpDown.Size = New System.Drawing.Size(46, 23)
        Me.IncidentCreditSetupNumericUpDown.TabIndex = 15
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(238, 542)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(152, 16)
        Me.Label22.TabIndex = 454
        Me.Label22.Text = "0 - Standard Percentage."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(238, 558)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 16)
        Me.Label25.TabIndex = 455
        Me.Label25.Text = "1 - Fixed Percentage."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(238, 574)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(322, 16)
        Me.Label26.TabIndex = 456
        Me.Label26.Text = "2 - Member will receive 1 Point for every call attended."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(238, 590)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(334, 16)
        Me.Label27.TabIndex = 457
        Me.Label27.Text = "3 - Member will receive 1/2 Point for every call attended."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(238, 606)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(366, 16)
        Me.Label28.TabIndex = 458
        Me.Label28.Text = "4 - Member will receive 1 point for every 1% of calls attended."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(238, 622)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(584, 16)
        Me.Label29.TabIndex = 459
        Me.Label29.Text = "5 - Member will receive 1 point for every 1% of calls attended after minimum att" &
    "endance is reached."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(238, 638)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(540, 16)
        Me.Label30.TabIndex = 460
        Me.Label30.Text = "6 - Member will receive 1 point for every call attended after minimum attendance " &
    "is reached."
        '
        'MaxLosapCreditTableAdapter
        '
        Me.MaxLosapCreditTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Me.MaxLosapCreditTableAdapter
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
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(238, 654)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(378, 16)
        Me.Label31.TabIndex = 461
        Me.Label31.Text = "7 - Member will receive 1/2 point for every 1% of calls attended."
        '
        'frmLosapSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1058, 697)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(IncidentCreditSetupLabel)
        Me.Controls.Add(Me.IncidentCreditSetupNumericUpDown)
        Me.Controls.Add(Custom2_DescriptionLabel)
        Me.Controls.Add(Custom1_DescriptionLabel)
        Me.Controls.Add(Me.Custom1_NqmeTextBox)
        Me.Controls.Add(Me.Custom1_NameTextBox)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Custom2_Label)
        Me.Controls.Add(Custom1_Label)
        Me.Controls.Add(Me.Custom2_NumericUpDown)
        Me.Controls.Add(Me.Custom1_NumericUpDown)
        Me.Controls.Add(Me.LabelEmsPercent)
        Me.Controls.Add(Me.LabelFirePercent)
        Me.Controls.Add(Me.LabelEms)
        Me.Controls.Add(Me.LabelFire)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.EMS_Percent_for_max_pointsNumericUpDown)
        Me.Controls.Add(Me.Fire_Percent_for_max_pointsNumericUpDown)
        Me.Controls.Add(EMSLabel)
        Me.Controls.Add(Me.EMSNumericUpDown)
        Me.Controls.Add(FireLabel)
        Me.Controls.Add(Me.FireNumericUpDown)
        Me.Controls.Add(FirePreventionLabel)
        Me.Controls.Add(Me.FirePreventionNumericUpDown)
        Me.Controls.Add(Stand_ByLabel)
        Me.Controls.Add(Me.Stand_ByNumericUpDown)
        Me.Controls.Add(MilitaryLabel)
        Me.Controls.Add(Me.MilitaryNumericUpDown)
        Me.Controls.Add(MeetingsLabel)
        Me.Controls.Add(Me.MeetingsNumericUpDown)
        Me.Controls.Add(DisabilityLabel)
        Me.Controls.Add(Me.DisabilityNumericUpDown)
        Me.Controls.Add(TrainingLabel)
        Me.Controls.Add(Me.TrainingNumericUpDown)
        Me.Controls.Add(MiscLabel)
        Me.Controls.Add(Me.MiscNumericUpDown)
        Me.Controls.Add(DrillsLabel)
        Me.Controls.Add(Me.DrillsNumericUpDown)
        Me.Controls.Add(OfficerLabel)
        Me.Controls.Add(Me.OfficerNumericUpDown)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLosapSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit LOSAP Settings"
        CType(Me.OfficerNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxLosapCreditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrillsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiscNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisabilityNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeetingsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MilitaryNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stand_ByNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirePreventionNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FireNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMSNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fire_Percent_for_max_pointsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMS_Percent_for_max_pointsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Custom1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Custom2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentCreditSetupNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OfficerNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DrillsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MiscNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrainingNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DisabilityNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MeetingsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MilitaryNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Stand_ByNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FirePreventionNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FireNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EMSNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fire_Percent_for_max_pointsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EMS_Percent_for_max_pointsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents LabelFire As System.Windows.Forms.Label
    Friend WithEvents LabelEms As System.Windows.Forms.Label
    Friend WithEvents LabelFirePercent As System.Windows.Forms.Label
    Friend WithEvents LabelEmsPercent As System.Windows.Forms.Label
    Friend WithEvents Custom1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Custom1_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Custom2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Custom1_NqmeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IncidentCreditSetupNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents MaxLosapCreditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaxLosapCreditTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.MaxLosapCreditTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label31 As System.Windows.Forms.Label
End Class
