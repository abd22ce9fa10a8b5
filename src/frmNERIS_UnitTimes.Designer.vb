<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmNERIS_UnitTimes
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
        Dim Time_dispatchLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Hospital_destinationLabel As System.Windows.Forms.Label
        Dim Response_modeLabel As System.Windows.Forms.Label
        Dim Transport_modeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_UnitTimes))
        Me.DispatchedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.NERIS_mod_unit_responseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.EnrouteDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ArrivedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.StagedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.CanceledDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ClearedDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Response_modeComboBox = New System.Windows.Forms.ComboBox()
        Me.SaveUnitResponseTimesButton = New System.Windows.Forms.Button()
        Me.DeleteCanceled = New System.Windows.Forms.PictureBox()
        Me.DeleteStaged = New System.Windows.Forms.PictureBox()
        Me.DeleteArrived = New System.Windows.Forms.PictureBox()
        Me.CopyArrivedTimePic = New System.Windows.Forms.PictureBox()
        Me.CopyEnroutePic = New System.Windows.Forms.PictureBox()
        Me.CopyDispatchTimePic = New System.Windows.Forms.PictureBox()
        Me.DeleteEnroute = New System.Windows.Forms.PictureBox()
        Me.NERIS_mod_unit_responseTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.NERIS_mod_unit_responseTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Transport_modeComboBox = New System.Windows.Forms.ComboBox()
        Me.SavePatientTransportTimesButton = New System.Windows.Forms.Button()
        Me.Hospital_destinationTextBox = New System.Windows.Forms.TextBox()
        Me.TransferToFacilityDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.PatientDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EnrouteToHospitalDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ArrivedAtHospitalDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.TransferToAgencyDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ClearedFromHospitalDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DeleteClearFromHospital = New System.Windows.Forms.PictureBox()
        Me.DeletePatient = New System.Windows.Forms.PictureBox()
        Me.DeleteEnrouteToHospital = New System.Windows.Forms.PictureBox()
        Me.DeleteTransferFacility = New System.Windows.Forms.PictureBox()
        Me.DeleteTransferAgency = New System.Windows.Forms.PictureBox()
        Me.DeleteArrivedAtHospital = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.EnrouteTextBox = New System.Windows.Forms.TextBox()
        Me.DispatchedTextBox = New System.Windows.Forms.TextBox()
        Me.ArrivedTextBox = New System.Windows.Forms.TextBox()
        Me.StagedTextBox = New System.Windows.Forms.TextBox()
        Me.CanceledTextBox = New System.Windows.Forms.TextBox()
        Me.ClearedTextBox = New System.Windows.Forms.TextBox()
        Me.ClosedTextBox = New System.Windows.Forms.TextBox()
        Me.PatientTextBox = New System.Windows.Forms.TextBox()
        Me.EnrouteToHospitalTextBox = New System.Windows.Forms.TextBox()
        Me.ArrivedAtHospitalTextBox = New System.Windows.Forms.TextBox()
        Me.TransferToAgencyTextBox = New System.Windows.Forms.TextBox()
        Me.TransferToFacilityTextBox = New System.Windows.Forms.TextBox()
        Me.ClearedFromHospitalTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CopyClearedTimePic = New System.Windows.Forms.PictureBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Time_dispatchLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Hospital_destinationLabel = New System.Windows.Forms.Label()
        Response_modeLabel = New System.Windows.Forms.Label()
        Transport_modeLabel = New System.Windows.Forms.Label()
        CType(Me.NERIS_mod_unit_responseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DeleteCanceled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteStaged, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteArrived, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyArrivedTimePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyEnroutePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyDispatchTimePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteEnroute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DeleteClearFromHospital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeletePatient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteEnrouteToHospital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteTransferFacility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteTransferAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteArrivedAtHospital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyClearedTimePic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Time_dispatchLabel
        '
        Time_dispatchLabel.AutoSize = True
        Time_dispatchLabel.Location = New System.Drawing.Point(52, 37)
        Time_dispatchLabel.Name = "Time_dispatchLabel"
        Time_dispatchLabel.Size = New System.Drawing.Size(71, 16)
        Time_dispatchLabel.TabIndex = 3
        Time_dispatchLabel.Text = "Dispached:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(64, 66)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(57, 16)
        Label1.TabIndex = 3
        Label1.Text = "Enroute:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(68, 95)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(54, 16)
        Label2.TabIndex = 3
        Label2.Text = "Arrived:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(65, 182)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(57, 16)
        Label3.TabIndex = 3
        Label3.Text = "Cleared:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(68, 124)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(53, 16)
        Label5.TabIndex = 3
        Label5.Text = "Staged:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(58, 153)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(65, 16)
        Label6.TabIndex = 3
        Label6.Text = "Canceled:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(15, 154)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(155, 16)
        Label9.TabIndex = 3
        Label9.Text = "Transfer to other agency:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(53, 97)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(117, 16)
        Label10.TabIndex = 3
        Label10.Text = "Arrived at hospital:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(46, 126)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(124, 16)
        Label11.TabIndex = 3
        Label11.Text = "Transferd to facility:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(50, 68)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(120, 16)
        Label12.TabIndex = 3
        Label12.Text = "Enroute to hospital:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(34, 184)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(136, 16)
        Label13.TabIndex = 3
        Label13.Text = "Cleared from hospital:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(44, 39)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(126, 16)
        Label14.TabIndex = 3
        Label14.Text = "First patient contact:"
        '
        'Hospital_destinationLabel
        '
        Hospital_destinationLabel.AutoSize = True
        Hospital_destinationLabel.Location = New System.Drawing.Point(46, 257)
        Hospital_destinationLabel.Name = "Hospital_destinationLabel"
        Hospital_destinationLabel.Size = New System.Drawing.Size(124, 16)
        Hospital_destinationLabel.TabIndex = 115
        Hospital_destinationLabel.Text = "Hospital destination:"
        '
        'Response_modeLabel
        '
        Response_modeLabel.AutoSize = True
        Response_modeLabel.Location = New System.Drawing.Point(17, 231)
        Response_modeLabel.Name = "Response_modeLabel"
        Response_modeLabel.Size = New System.Drawing.Size(104, 16)
        Response_modeLabel.TabIndex = 121
        Response_modeLabel.Text = "Response mode:"
        '
        'Transport_modeLabel
        '
        Transport_modeLabel.AutoSize = True
        Transport_modeLabel.Location = New System.Drawing.Point(65, 227)
        Transport_modeLabel.Name = "Transport_modeLabel"
        Transport_modeLabel.Size = New System.Drawing.Size(105, 16)
        Transport_modeLabel.TabIndex = 121
        Transport_modeLabel.Text = "Transport mode:"
        '
        'DispatchedDatePicker
        '
        Me.DispatchedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.DispatchedDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_dispatch", True)
        Me.DispatchedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DispatchedDatePicker.Location = New System.Drawing.Point(128, 32)
        Me.DispatchedDatePicker.Name = "DispatchedDatePicker"
        Me.DispatchedDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.DispatchedDatePicker.TabIndex = 0
        '
        'NERIS_mod_unit_responseBindingSource
        '
        Me.NERIS_mod_unit_responseBindingSource.DataMember = "NERIS_mod_unit_response"
        Me.NERIS_mod_unit_responseBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EnrouteDatePicker
        '
        Me.EnrouteDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.EnrouteDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_enroute_to_scene", True)
        Me.EnrouteDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EnrouteDatePicker.Location = New System.Drawing.Point(128, 61)
        Me.EnrouteDatePicker.Name = "EnrouteDatePicker"
        Me.EnrouteDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.EnrouteDatePicker.TabIndex = 1
        '
        'ArrivedDatePicker
        '
        Me.ArrivedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.ArrivedDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_on_scene", True)
        Me.ArrivedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ArrivedDatePicker.Location = New System.Drawing.Point(128, 90)
        Me.ArrivedDatePicker.Name = "ArrivedDatePicker"
        Me.ArrivedDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.ArrivedDatePicker.TabIndex = 2
        '
        'StagedDatePicker
        '
        Me.StagedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.StagedDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_staging", True)
        Me.StagedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StagedDatePicker.Location = New System.Drawing.Point(128, 119)
        Me.StagedDatePicker.Name = "StagedDatePicker"
        Me.StagedDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.StagedDatePicker.TabIndex = 3
        '
        'CanceledDatePicker
        '
        Me.CanceledDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.CanceledDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_canceled_enroute", True)
        Me.CanceledDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CanceledDatePicker.Location = New System.Drawing.Point(128, 148)
        Me.CanceledDatePicker.Name = "CanceledDatePicker"
        Me.CanceledDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.CanceledDatePicker.TabIndex = 4
        '
        'ClearedDatePicker
        '
        Me.ClearedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.ClearedDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_unit_clear", True)
        Me.ClearedDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ClearedDatePicker.Location = New System.Drawing.Point(128, 177)
        Me.ClearedDatePicker.Name = "ClearedDatePicker"
        Me.ClearedDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.ClearedDatePicker.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(45, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 18)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "Unit Response  Times"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CopyClearedTimePic)
        Me.Panel1.Controls.Add(Response_modeLabel)
        Me.Panel1.Controls.Add(Me.Response_modeComboBox)
        Me.Panel1.Controls.Add(Me.SaveUnitResponseTimesButton)
        Me.Panel1.Controls.Add(Me.DispatchedDatePicker)
        Me.Panel1.Controls.Add(Me.EnrouteDatePicker)
        Me.Panel1.Controls.Add(Me.ArrivedDatePicker)
        Me.Panel1.Controls.Add(Me.StagedDatePicker)
        Me.Panel1.Controls.Add(Me.CanceledDatePicker)
        Me.Panel1.Controls.Add(Me.ClearedDatePicker)
        Me.Panel1.Controls.Add(Me.DeleteCanceled)
        Me.Panel1.Controls.Add(Me.DeleteStaged)
        Me.Panel1.Controls.Add(Me.DeleteArrived)
        Me.Panel1.Controls.Add(Me.CopyArrivedTimePic)
        Me.Panel1.Controls.Add(Me.CopyEnroutePic)
        Me.Panel1.Controls.Add(Me.CopyDispatchTimePic)
        Me.Panel1.Controls.Add(Me.DeleteEnroute)
        Me.Panel1.Controls.Add(Time_dispatchLabel)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Location = New System.Drawing.Point(30, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(404, 358)
        Me.Panel1.TabIndex = 122
        '
        'Response_modeComboBox
        '
        Me.Response_modeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "response_mode", True))
        Me.Response_modeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Response_modeComboBox.FormattingEnabled = True
        Me.Response_modeComboBox.ItemHeight = 16
        Me.Response_modeComboBox.Items.AddRange(New Object() {"EMERGENT", "NON_EMERGENT"})
        Me.Response_modeComboBox.Location = New System.Drawing.Point(128, 228)
        Me.Response_modeComboBox.Name = "Response_modeComboBox"
        Me.Response_modeComboBox.Size = New System.Drawing.Size(183, 24)
        Me.Response_modeComboBox.TabIndex = 122
        '
        'SaveUnitResponseTimesButton
        '
        Me.SaveUnitResponseTimesButton.Location = New System.Drawing.Point(180, 297)
        Me.SaveUnitResponseTimesButton.Name = "SaveUnitResponseTimesButton"
        Me.SaveUnitResponseTimesButton.Size = New System.Drawing.Size(204, 38)
        Me.SaveUnitResponseTimesButton.TabIndex = 121
        Me.SaveUnitResponseTimesButton.Text = "Save Unit Response Times"
        Me.SaveUnitResponseTimesButton.UseVisualStyleBackColor = True
        '
        'DeleteCanceled
        '
        Me.DeleteCanceled.Image = My.Resources.Resources.delete
        Me.DeleteCanceled.Location = New System.Drawing.Point(327, 148)
        Me.DeleteCanceled.Name = "DeleteCanceled"
        Me.DeleteCanceled.Size = New System.Drawing.Size(22, 23)
        Me.DeleteCanceled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteCanceled.TabIndex = 115
        Me.DeleteCanceled.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteCanceled, "Canceled Time")
        '
        'DeleteStaged
        '
        Me.DeleteStaged.Image = My.Resources.Resources.delete
        Me.DeleteStaged.Location = New System.Drawing.Point(327, 119)
        Me.DeleteStaged.Name = "DeleteStaged"
        Me.DeleteStaged.Size = New System.Drawing.Size(22, 23)
        Me.DeleteStaged.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteStaged.TabIndex = 115
        Me.DeleteStaged.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteStaged, "Staged Time")
        '
        'DeleteArrived
        '
        Me.DeleteArrived.Image = My.Resources.Resources.delete
        Me.DeleteArrived.Location = New System.Drawing.Point(327, 90)
        Me.DeleteArrived.Name = "DeleteArrived"
        Me.DeleteArrived.Size = New System.Drawing.Size(22, 23)
        Me.DeleteArrived.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteArrived.TabIndex = 115
        Me.DeleteArrived.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteArrived, "Arrived Time")
        '
        'CopyArrivedTimePic
        '
        Me.CopyArrivedTimePic.Image = My.Resources.Resources.Import2
        Me.CopyArrivedTimePic.Location = New System.Drawing.Point(355, 119)
        Me.CopyArrivedTimePic.Name = "CopyArrivedTimePic"
        Me.CopyArrivedTimePic.Size = New System.Drawing.Size(22, 23)
        Me.CopyArrivedTimePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CopyArrivedTimePic.TabIndex = 115
        Me.CopyArrivedTimePic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CopyArrivedTimePic, "Arrived Time")
        '
        'CopyEnroutePic
        '
        Me.CopyEnroutePic.Image = My.Resources.Resources.Import2
        Me.CopyEnroutePic.Location = New System.Drawing.Point(355, 90)
        Me.CopyEnroutePic.Name = "CopyEnroutePic"
        Me.CopyEnroutePic.Size = New System.Drawing.Size(22, 23)
        Me.CopyEnroutePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CopyEnroutePic.TabIndex = 115
        Me.CopyEnroutePic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CopyEnroutePic, "Enroute Time")
        '
        'CopyDispatchTimePic
        '
        Me.CopyDispatchTimePic.Image = My.Resources.Resources.Import2
        Me.CopyDispatchTimePic.Location = New System.Drawing.Point(355, 61)
        Me.CopyDispatchTimePic.Name = "CopyDispatchTimePic"
        Me.CopyDispatchTimePic.Size = New System.Drawing.Size(22, 23)
        Me.CopyDispatchTimePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CopyDispatchTimePic.TabIndex = 115
        Me.CopyDispatchTimePic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CopyDispatchTimePic, "Dispatch Time")
        '
        'DeleteEnroute
        '
        Me.DeleteEnroute.Image = My.Resources.Resources.delete
        Me.DeleteEnroute.Location = New System.Drawing.Point(327, 61)
        Me.DeleteEnroute.Name = "DeleteEnroute"
        Me.DeleteEnroute.Size = New System.Drawing.Size(22, 23)
        Me.DeleteEnroute.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteEnroute.TabIndex = 115
        Me.DeleteEnroute.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteEnroute, "Enroute Time")
        '
        'NERIS_mod_unit_responseTableAdapter
        '
        Me.NERIS_mod_unit_responseTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Transport_modeLabel)
        Me.Panel2.Controls.Add(Me.Transport_modeComboBox)
        Me.Panel2.Controls.Add(Me.SavePatientTransportTimesButton)
        Me.Panel2.Controls.Add(Hospital_destinationLabel)
        Me.Panel2.Controls.Add(Me.Hospital_destinationTextBox)
        Me.Panel2.Controls.Add(Me.TransferToFacilityDatePicker)
        Me.Panel2.Controls.Add(Me.PatientDatePicker)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Me.EnrouteToHospitalDatePicker)
        Me.Panel2.Controls.Add(Label10)
        Me.Panel2.Controls.Add(Me.ArrivedAtHospitalDatePicker)
        Me.Panel2.Controls.Add(Label11)
        Me.Panel2.Controls.Add(Me.TransferToAgencyDatePicker)
        Me.Panel2.Controls.Add(Label12)
        Me.Panel2.Controls.Add(Label13)
        Me.Panel2.Controls.Add(Me.ClearedFromHospitalDatePicker)
        Me.Panel2.Controls.Add(Label14)
        Me.Panel2.Controls.Add(Me.DeleteClearFromHospital)
        Me.Panel2.Controls.Add(Me.DeletePatient)
        Me.Panel2.Controls.Add(Me.DeleteEnrouteToHospital)
        Me.Panel2.Controls.Add(Me.DeleteTransferFacility)
        Me.Panel2.Controls.Add(Me.DeleteTransferAgency)
        Me.Panel2.Controls.Add(Me.DeleteArrivedAtHospital)
        Me.Panel2.Location = New System.Drawing.Point(474, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(445, 358)
        Me.Panel2.TabIndex = 124
        '
        'Transport_modeComboBox
        '
        Me.Transport_modeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "transport_mode", True))
        Me.Transport_modeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Transport_modeComboBox.FormattingEnabled = True
        Me.Transport_modeComboBox.ItemHeight = 16
        Me.Transport_modeComboBox.Items.AddRange(New Object() {"", "EMERGENT", "NON_EMERGENT"})
        Me.Transport_modeComboBox.Location = New System.Drawing.Point(178, 224)
        Me.Transport_modeComboBox.Name = "Transport_modeComboBox"
        Me.Transport_modeComboBox.Size = New System.Drawing.Size(183, 24)
        Me.Transport_modeComboBox.TabIndex = 14
        '
        'SavePatientTransportTimesButton
        '
        Me.SavePatientTransportTimesButton.Location = New System.Drawing.Point(221, 297)
        Me.SavePatientTransportTimesButton.Name = "SavePatientTransportTimesButton"
        Me.SavePatientTransportTimesButton.Size = New System.Drawing.Size(203, 38)
        Me.SavePatientTransportTimesButton.TabIndex = 121
        Me.SavePatientTransportTimesButton.Text = "Save Patient Transport Times"
        Me.SavePatientTransportTimesButton.UseVisualStyleBackColor = True
        '
        'Hospital_destinationTextBox
        '
        Me.Hospital_destinationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "hospital_destination", True))
        Me.Hospital_destinationTextBox.Location = New System.Drawing.Point(178, 254)
        Me.Hospital_destinationTextBox.Name = "Hospital_destinationTextBox"
        Me.Hospital_destinationTextBox.Size = New System.Drawing.Size(183, 23)
        Me.Hospital_destinationTextBox.TabIndex = 15
        '
        'TransferToFacilityDatePicker
        '
        Me.TransferToFacilityDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.TransferToFacilityDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_transfer_to_facility", True)
        Me.TransferToFacilityDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TransferToFacilityDatePicker.Location = New System.Drawing.Point(178, 121)
        Me.TransferToFacilityDatePicker.Name = "TransferToFacilityDatePicker"
        Me.TransferToFacilityDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.TransferToFacilityDatePicker.TabIndex = 11
        '
        'PatientDatePicker
        '
        Me.PatientDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.PatientDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_at_patient", True)
        Me.PatientDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PatientDatePicker.Location = New System.Drawing.Point(178, 34)
        Me.PatientDatePicker.Name = "PatientDatePicker"
        Me.PatientDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.PatientDatePicker.TabIndex = 8
        '
        'EnrouteToHospitalDatePicker
        '
        Me.EnrouteToHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.EnrouteToHospitalDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_enroute_hospital", True)
        Me.EnrouteToHospitalDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EnrouteToHospitalDatePicker.Location = New System.Drawing.Point(178, 63)
        Me.EnrouteToHospitalDatePicker.Name = "EnrouteToHospitalDatePicker"
        Me.EnrouteToHospitalDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.EnrouteToHospitalDatePicker.TabIndex = 9
        '
        'ArrivedAtHospitalDatePicker
        '
        Me.ArrivedAtHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.ArrivedAtHospitalDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_arrived_hospital", True)
        Me.ArrivedAtHospitalDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ArrivedAtHospitalDatePicker.Location = New System.Drawing.Point(178, 92)
        Me.ArrivedAtHospitalDatePicker.Name = "ArrivedAtHospitalDatePicker"
        Me.ArrivedAtHospitalDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.ArrivedAtHospitalDatePicker.TabIndex = 10
        '
        'TransferToAgencyDatePicker
        '
        Me.TransferToAgencyDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.TransferToAgencyDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_transfer_to_agency", True)
        Me.TransferToAgencyDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TransferToAgencyDatePicker.Location = New System.Drawing.Point(178, 149)
        Me.TransferToAgencyDatePicker.Name = "TransferToAgencyDatePicker"
        Me.TransferToAgencyDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.TransferToAgencyDatePicker.TabIndex = 12
        '
        'ClearedFromHospitalDatePicker
        '
        Me.ClearedFromHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        Me.ClearedFromHospitalDatePicker.DataBindings.Add("Value", Me.NERIS_mod_unit_responseBindingSource, "time_hospital_clear", True)
        Me.ClearedFromHospitalDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ClearedFromHospitalDatePicker.Location = New System.Drawing.Point(178, 179)
        Me.ClearedFromHospitalDatePicker.Name = "ClearedFromHospitalDatePicker"
        Me.ClearedFromHospitalDatePicker.Size = New System.Drawing.Size(183, 23)
        Me.ClearedFromHospitalDatePicker.TabIndex = 13
        '
        'DeleteClearFromHospital
        '
        Me.DeleteClearFromHospital.Image = My.Resources.Resources.delete
        Me.DeleteClearFromHospital.Location = New System.Drawing.Point(377, 179)
        Me.DeleteClearFromHospital.Name = "DeleteClearFromHospital"
        Me.DeleteClearFromHospital.Size = New System.Drawing.Size(22, 23)
        Me.DeleteClearFromHospital.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteClearFromHospital.TabIndex = 115
        Me.DeleteClearFromHospital.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteClearFromHospital, "Cleared Time")
        '
        'DeletePatient
        '
        Me.DeletePatient.Image = My.Resources.Resources.delete
        Me.DeletePatient.Location = New System.Drawing.Point(377, 34)
        Me.DeletePatient.Name = "DeletePatient"
        Me.DeletePatient.Size = New System.Drawing.Size(22, 23)
        Me.DeletePatient.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeletePatient.TabIndex = 115
        Me.DeletePatient.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeletePatient, "Patient Contact Time")
        '
        'DeleteEnrouteToHospital
        '
        Me.DeleteEnrouteToHospital.Image = My.Resources.Resources.delete
        Me.DeleteEnrouteToHospital.Location = New System.Drawing.Point(377, 63)
        Me.DeleteEnrouteToHospital.Name = "DeleteEnrouteToHospital"
        Me.DeleteEnrouteToHospital.Size = New System.Drawing.Size(22, 23)
        Me.DeleteEnrouteToHospital.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteEnrouteToHospital.TabIndex = 115
        Me.DeleteEnrouteToHospital.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteEnrouteToHospital, "Enroute Time")
        '
        'DeleteTransferFacility
        '
        Me.DeleteTransferFacility.Image = My.Resources.Resources.delete
        Me.DeleteTransferFacility.Location = New System.Drawing.Point(377, 121)
        Me.DeleteTransferFacility.Name = "DeleteTransferFacility"
        Me.DeleteTransferFacility.Size = New System.Drawing.Size(22, 23)
        Me.DeleteTransferFacility.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteTransferFacility.TabIndex = 115
        Me.DeleteTransferFacility.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteTransferFacility, "Transfer Time")
        '
        'DeleteTransferAgency
        '
        Me.DeleteTransferAgency.Image = My.Resources.Resources.delete
        Me.DeleteTransferAgency.Location = New System.Drawing.Point(377, 149)
        Me.DeleteTransferAgency.Name = "DeleteTransferAgency"
        Me.DeleteTransferAgency.Size = New System.Drawing.Size(22, 23)
        Me.DeleteTransferAgency.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteTransferAgency.TabIndex = 115
        Me.DeleteTransferAgency.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteTransferAgency, "Transfer Time")
        '
        'DeleteArrivedAtHospital
        '
        Me.DeleteArrivedAtHospital.Image = My.Resources.Resources.delete
        Me.DeleteArrivedAtHospital.Location = New System.Drawing.Point(377, 92)
        Me.DeleteArrivedAtHospital.Name = "DeleteArrivedAtHospital"
        Me.DeleteArrivedAtHospital.Size = New System.Drawing.Size(22, 23)
        Me.DeleteArrivedAtHospital.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DeleteArrivedAtHospital.TabIndex = 115
        Me.DeleteArrivedAtHospital.TabStop = False
        Me.ToolTip2.SetToolTip(Me.DeleteArrivedAtHospital, "Arrived Time")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(497, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 18)
        Me.Label8.TabIndex = 125
        Me.Label8.Text = "Patient Transport"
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
        Me.TableAdapterManager.Connection = Nothing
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
        'EnrouteTextBox
        '
        Me.EnrouteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_enroute_to_scene", True))
        Me.EnrouteTextBox.Location = New System.Drawing.Point(447, 493)
        Me.EnrouteTextBox.Name = "EnrouteTextBox"
        Me.EnrouteTextBox.Size = New System.Drawing.Size(33, 23)
        Me.EnrouteTextBox.TabIndex = 123
        '
        'DispatchedTextBox
        '
        Me.DispatchedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_dispatch", True))
        Me.DispatchedTextBox.Location = New System.Drawing.Point(447, 464)
        Me.DispatchedTextBox.Name = "DispatchedTextBox"
        Me.DispatchedTextBox.Size = New System.Drawing.Size(33, 23)
        Me.DispatchedTextBox.TabIndex = 123
        '
        'ArrivedTextBox
        '
        Me.ArrivedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_on_scene", True))
        Me.ArrivedTextBox.Location = New System.Drawing.Point(447, 522)
        Me.ArrivedTextBox.Name = "ArrivedTextBox"
        Me.ArrivedTextBox.Size = New System.Drawing.Size(33, 23)
        Me.ArrivedTextBox.TabIndex = 123
        '
        'StagedTextBox
        '
        Me.StagedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_staging", True))
        Me.StagedTextBox.Location = New System.Drawing.Point(447, 551)
        Me.StagedTextBox.Name = "StagedTextBox"
        Me.StagedTextBox.Size = New System.Drawing.Size(33, 23)
        Me.StagedTextBox.TabIndex = 123
        '
        'CanceledTextBox
        '
        Me.CanceledTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_canceled_enroute", True))
        Me.CanceledTextBox.Location = New System.Drawing.Point(447, 580)
        Me.CanceledTextBox.Name = "CanceledTextBox"
        Me.CanceledTextBox.Size = New System.Drawing.Size(33, 23)
        Me.CanceledTextBox.TabIndex = 123
        '
        'ClearedTextBox
        '
        Me.ClearedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_unit_clear", True))
        Me.ClearedTextBox.Location = New System.Drawing.Point(447, 609)
        Me.ClearedTextBox.Name = "ClearedTextBox"
        Me.ClearedTextBox.Size = New System.Drawing.Size(33, 23)
        Me.ClearedTextBox.TabIndex = 123
        '
        'ClosedTextBox
        '
        Me.ClosedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_incident_clear", True))
        Me.ClosedTextBox.Location = New System.Drawing.Point(447, 635)
        Me.ClosedTextBox.Name = "ClosedTextBox"
        Me.ClosedTextBox.Size = New System.Drawing.Size(33, 23)
        Me.ClosedTextBox.TabIndex = 123
        '
        'PatientTextBox
        '
        Me.PatientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_at_patient", True))
        Me.PatientTextBox.Location = New System.Drawing.Point(408, 492)
        Me.PatientTextBox.Name = "PatientTextBox"
        Me.PatientTextBox.Size = New System.Drawing.Size(33, 23)
        Me.PatientTextBox.TabIndex = 123
        '
        'EnrouteToHospitalTextBox
        '
        Me.EnrouteToHospitalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_enroute_hospital", True))
        Me.EnrouteToHospitalTextBox.Location = New System.Drawing.Point(408, 521)
        Me.EnrouteToHospitalTextBox.Name = "EnrouteToHospitalTextBox"
        Me.EnrouteToHospitalTextBox.Size = New System.Drawing.Size(33, 23)
        Me.EnrouteToHospitalTextBox.TabIndex = 123
        '
        'ArrivedAtHospitalTextBox
        '
        Me.ArrivedAtHospitalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_arrived_hospital", True))
        Me.ArrivedAtHospitalTextBox.Location = New System.Drawing.Point(408, 550)
        Me.ArrivedAtHospitalTextBox.Name = "ArrivedAtHospitalTextBox"
        Me.ArrivedAtHospitalTextBox.Size = New System.Drawing.Size(33, 23)
        Me.ArrivedAtHospitalTextBox.TabIndex = 123
        '
        'TransferToAgencyTextBox
        '
        Me.TransferToAgencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_transfer_to_agency", True))
        Me.TransferToAgencyTextBox.Location = New System.Drawing.Point(408, 579)
        Me.TransferToAgencyTextBox.Name = "TransferToAgencyTextBox"
        Me.TransferToAgencyTextBox.Size = New System.Drawing.Size(33, 23)
        Me.TransferToAgencyTextBox.TabIndex = 123
        '
        'TransferToFacilityTextBox
        '
        Me.TransferToFacilityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_transfer_to_facility", True))
        Me.TransferToFacilityTextBox.Location = New System.Drawing.Point(408, 608)
        Me.TransferToFacilityTextBox.Name = "TransferToFacilityTextBox"
        Me.TransferToFacilityTextBox.Size = New System.Drawing.Size(33, 23)
        Me.TransferToFacilityTextBox.TabIndex = 123
        '
        'ClearedFromHospitalTextBox
        '
        Me.ClearedFromHospitalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NERIS_mod_unit_responseBindingSource, "time_hospital_clear", True))
        Me.ClearedFromHospitalTextBox.Location = New System.Drawing.Point(408, 637)
        Me.ClearedFromHospitalTextBox.Name = "ClearedFromHospitalTextBox"
        Me.ClearedFromHospitalTextBox.Size = New System.Drawing.Size(33, 23)
        Me.ClearedFromHospitalTextBox.TabIndex = 123
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Copy"
        '
        'CopyClearedTimePic
        '
        Me.CopyClearedTimePic.Image = My.Resources.Resources.Import2
        Me.CopyClearedTimePic.Location = New System.Drawing.Point(355, 148)
        Me.CopyClearedTimePic.Name = "CopyClearedTimePic"
        Me.CopyClearedTimePic.Size = New System.Drawing.Size(22, 23)
        Me.CopyClearedTimePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CopyClearedTimePic.TabIndex = 123
        Me.CopyClearedTimePic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CopyClearedTimePic, "Cleared Time")
        '
        'ToolTip2
        '
        Me.ToolTip2.ToolTipTitle = "Delete"
        '
        'frmNERIS_UnitTimes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 436)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ClearedFromHospitalTextBox)
        Me.Controls.Add(Me.TransferToFacilityTextBox)
        Me.Controls.Add(Me.TransferToAgencyTextBox)
        Me.Controls.Add(Me.ArrivedAtHospitalTextBox)
        Me.Controls.Add(Me.EnrouteToHospitalTextBox)
        Me.Controls.Add(Me.PatientTextBox)
        Me.Controls.Add(Me.ClosedTextBox)
        Me.Controls.Add(Me.ClearedTextBox)
        Me.Controls.Add(Me.CanceledTextBox)
        Me.Controls.Add(Me.StagedTextBox)
        Me.Controls.Add(Me.ArrivedTextBox)
        Me.Controls.Add(Me.DispatchedTextBox)
        Me.Controls.Add(Me.EnrouteTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_UnitTimes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Times and Staffing"
        CType(Me.NERIS_mod_unit_responseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DeleteCanceled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteStaged, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteArrived, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyArrivedTimePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyEnroutePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyDispatchTimePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteEnroute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DeleteClearFromHospital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeletePatient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteEnrouteToHospital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteTransferFacility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteTransferAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteArrivedAtHospital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyClearedTimePic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents NERIS_mod_unit_responseBindingSource As BindingSource
    Friend WithEvents NERIS_mod_unit_responseTableAdapter As DataDemonDataSetTableAdapters.NERIS_mod_unit_responseTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DispatchedDatePicker As DateTimePicker
    Friend WithEvents EnrouteDatePicker As DateTimePicker
    Friend WithEvents DeleteEnroute As PictureBox
    Friend WithEvents ArrivedDatePicker As DateTimePicker
    Friend WithEvents DeleteArrived As PictureBox
    Friend WithEvents StagedDatePicker As DateTimePicker
    Friend WithEvents DeleteStaged As PictureBox
    Friend WithEvents CanceledDatePicker As DateTimePicker
    Friend WithEvents DeleteCanceled As PictureBox
    Friend WithEvents ClearedDatePicker As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents SaveUnitResponseTimesButton As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Hospital_destinationTextBox As TextBox
    Friend WithEvents TransferToFacilityDatePicker As DateTimePicker
    Friend WithEvents PatientDatePicker As DateTimePicker
    Friend WithEvents EnrouteToHospitalDatePicker As DateTimePicker
    Friend WithEvents ArrivedAtHospitalDatePicker As DateTimePicker
    Friend WithEvents TransferToAgencyDatePicker As DateTimePicker
    Friend WithEvents ClearedFromHospitalDatePicker As DateTimePicker
    Friend WithEvents DeleteTransferFacility As PictureBox
    Friend WithEvents DeleteEnrouteToHospital As PictureBox
    Friend WithEvents DeleteTransferAgency As PictureBox
    Friend WithEvents DeleteArrivedAtHospital As PictureBox
    Friend WithEvents DeleteClearFromHospital As PictureBox
    Friend WithEvents DeletePatient As PictureBox
    Friend WithEvents SavePatientTransportTimesButton As Button
    Friend WithEvents EnrouteTextBox As TextBox
    Friend WithEvents DispatchedTextBox As TextBox
    Friend WithEvents ArrivedTextBox As TextBox
    Friend WithEvents StagedTextBox As TextBox
    Friend WithEvents CanceledTextBox As TextBox
    Friend WithEvents ClearedTextBox As TextBox
    Friend WithEvents ClosedTextBox As TextBox
    Friend WithEvents PatientTextBox As TextBox
    Friend WithEvents EnrouteToHospitalTextBox As TextBox
    Friend WithEvents ArrivedAtHospitalTextBox As TextBox
    Friend WithEvents TransferToAgencyTextBox As TextBox
    Friend WithEvents TransferToFacilityTextBox As TextBox
    Friend WithEvents ClearedFromHospitalTextBox As TextBox
    Friend WithEvents Response_modeComboBox As ComboBox
    Friend WithEvents Transport_modeComboBox As ComboBox
    Friend WithEvents CopyDispatchTimePic As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CopyEnroutePic As PictureBox
    Friend WithEvents CopyArrivedTimePic As PictureBox
    Friend WithEvents CopyClearedTimePic As PictureBox
    Friend WithEvents ToolTip2 As ToolTip
End Class
