<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFIRSExporter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFIRSExporter))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.IncidentListBox = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ErrorListBox = New System.Windows.Forms.ListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.WarningListBox = New System.Windows.Forms.ListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.NFIRSFlatFileTextBox = New System.Windows.Forms.TextBox()
        Me.lblEmailAddress = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.Lable2 = New System.Windows.Forms.Label()
        Me.Lable1 = New System.Windows.Forms.Label()
        Me.lblSendIncidentsToNFIRS = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicCheckErrors = New System.Windows.Forms.PictureBox()
        Me.PicSend = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelSend = New System.Windows.Forms.Label()
        Me.NfireExporterLabel = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.WarningProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.IncidentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncidentsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.IncidentsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PicCheckErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 86)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1156, 441)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.IncidentListBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1148, 415)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Incident Summary"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'IncidentListBox
        '
        Me.IncidentListBox.FormattingEnabled = True
        Me.IncidentListBox.Location = New System.Drawing.Point(10, 21)
        Me.IncidentListBox.Name = "IncidentListBox"
        Me.IncidentListBox.Size = New System.Drawing.Size(1116, 381)
        Me.IncidentListBox.TabIndex = 0
        Me.IncidentListBox.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ErrorListBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1148, 415)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Error Log"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ErrorListBox
        '
        Me.ErrorListBox.FormattingEnabled = True
        Me.ErrorListBox.Location = New System.Drawing.Point(10, 18)
        Me.ErrorListBox.Name = "ErrorListBox"
        Me.ErrorListBox.Size = New System.Drawing.Size(1132, 381)
        Me.ErrorListBox.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.WarningListBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1148, 415)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Warning Log"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'WarningListBox
        '
        Me.WarningListBox.FormattingEnabled = True
        Me.WarningListBox.Location = New System.Drawing.Point(10, 16)
        Me.WarningListBox.Name = "WarningListBox"
        Me.WarningListBox.Size = New System.Drawing.Size(1122, 381)
        Me.WarningListBox.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.NFIRSFlatFileTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1148, 415)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "NFIRS Flat File"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'NFIRSFlatFileTextBox
        '
        Me.NFIRSFlatFileTextBox.BackColor = System.Drawing.Color.White
        Me.NFIRSFlatFileTextBox.Location = New System.Drawing.Point(10, 15)
        Me.NFIRSFlatFileTextBox.Multiline = True
        Me.NFIRSFlatFileTextBox.Name = "NFIRSFlatFileTextBox"
        Me.NFIRSFlatFileTextBox.ReadOnly = True
        Me.NFIRSFlatFileTextBox.Size = New System.Drawing.Size(1122, 383)
        Me.NFIRSFlatFileTextBox.TabIndex = 2
        Me.NFIRSFlatFileTextBox.TabStop = False
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.AutoSize = True
        Me.lblEmailAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAddress.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEmailAddress.Location = New System.Drawing.Point(70, 572)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(0, 16)
        Me.lblEmailAddress.TabIndex = 26
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblState.Location = New System.Drawing.Point(70, 543)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(0, 16)
        Me.lblState.TabIndex = 25
        '
        'Lable2
        '
        Me.Lable2.AutoSize = True
        Me.Lable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lable2.Location = New System.Drawing.Point(19, 572)
        Me.Lable2.Name = "Lable2"
        Me.Lable2.Size = New System.Drawing.Size(45, 16)
        Me.Lable2.TabIndex = 24
        Me.Lable2.Text = "Email:"
        '
        'Lable1
        '
        Me.Lable1.AutoSize = True
        Me.Lable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lable1.Location = New System.Drawing.Point(19, 543)
        Me.Lable1.Name = "Lable1"
        Me.Lable1.Size = New System.Drawing.Size(42, 16)
        Me.Lable1.TabIndex = 23
        Me.Lable1.Text = "State:"
        '
        'lblSendIncidentsToNFIRS
        '
        Me.lblSendIncidentsToNFIRS.AutoSize = True
        Me.lblSendIncidentsToNFIRS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSendIncidentsToNFIRS.Location = New System.Drawing.Point(135, 22)
        Me.lblSendIncidentsToNFIRS.Name = "lblSendIncidentsToNFIRS"
        Me.lblSendIncidentsToNFIRS.Size = New System.Drawing.Size(205, 16)
        Me.lblSendIncidentsToNFIRS.TabIndex = 22
        Me.lblSendIncidentsToNFIRS.Text = "Send incidents  to NFIRS monthly"
        '
        'PicCheckErrors
        '
        Me.PicCheckErrors.Image = CType(resources.GetObject("PicCheckErrors.Image"), System.Drawing.Image)
        Me.PicCheckErrors.Location = New System.Drawing.Point(22, 9)
        Me.PicCheckErrors.Name = "PicCheckErrors"
        Me.PicCheckErrors.Size = New System.Drawing.Size(35, 31)
        Me.PicCheckErrors.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCheckErrors.TabIndex = 151
        Me.PicCheckErrors.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicCheckErrors, "Check current incident for errors")
        '
        'PicSend
        '
        Me.PicSend.Image = My.Resources.Resources.Send_mail
        Me.PicSend.Location = New System.Drawing.Point(71, 9)
        Me.PicSend.Name = "PicSend"
        Me.PicSend.Size = New System.Drawing.Size(46, 40)
        Me.PicSend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSend.TabIndex = 106
        Me.PicSend.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSend, "Send all pending incidents to NFIRS")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "Check"
        '
        'LabelSend
        '
        Me.LabelSend.AutoSize = True
        Me.LabelSend.Location = New System.Drawing.Point(85, 43)
        Me.LabelSend.Name = "LabelSend"
        Me.LabelSend.Size = New System.Drawing.Size(32, 13)
        Me.LabelSend.TabIndex = 153
        Me.LabelSend.Text = "Send"
        '
        'NfireExporterLabel
        '
        Me.NfireExporterLabel.AutoSize = True
        Me.NfireExporterLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NfireExporterLabel.Location = New System.Drawing.Point(512, 11)
        Me.NfireExporterLabel.Name = "NfireExporterLabel"
        Me.NfireExporterLabel.Size = New System.Drawing.Size(177, 29)
        Me.NfireExporterLabel.TabIndex = 402
        Me.NfireExporterLabel.Text = "NFIRS Exporter"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'WarningProvider1
        '
        Me.WarningProvider1.ContainerControl = Me
        Me.WarningProvider1.Icon = CType(resources.GetObject("WarningProvider1.Icon"), System.Drawing.Icon)
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IncidentsBindingSource
        '
        Me.IncidentsBindingSource.DataMember = "Incidents"
        Me.IncidentsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'IncidentsTableAdapter
        '
        Me.IncidentsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentsTableAdapter = Me.IncidentsTableAdapter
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
        'frmNFIRSExporter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 608)
        Me.Controls.Add(Me.NfireExporterLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelSend)
        Me.Controls.Add(Me.PicCheckErrors)
        Me.Controls.Add(Me.PicSend)
        Me.Controls.Add(Me.lblEmailAddress)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.Lable2)
        Me.Controls.Add(Me.Lable1)
        Me.Controls.Add(Me.lblSendIncidentsToNFIRS)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFIRSExporter"
        Me.Text = "NFIRS Exporter"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PicCheckErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents IncidentListBox As System.Windows.Forms.ListBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ErrorListBox As System.Windows.Forms.ListBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents WarningListBox As System.Windows.Forms.ListBox
    Friend WithEvents lblEmailAddress As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents Lable2 As System.Windows.Forms.Label
    Friend WithEvents Lable1 As System.Windows.Forms.Label
    Friend WithEvents lblSendIncidentsToNFIRS As System.Windows.Forms.Label
    Friend WithEvents PicSend As System.Windows.Forms.PictureBox
    Friend WithEvents PicCheckErrors As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelSend As System.Windows.Forms.Label
    Friend WithEvents NfireExporterLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents NFIRSFlatFileTextBox As System.Windows.Forms.TextBox
    Public WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents WarningProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents IncidentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents IncidentsTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.IncidentsTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
End Class
