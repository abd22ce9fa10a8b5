<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTechSupport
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
        components = New ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechSupport))
        lblContact = New Label()
        lblWebAddress = New LinkLabel()
        lblConact1 = New Label()
        lblPhone1 = New Label()
        lblemailaddr1 = New LinkLabel()
        lblEmail1 = New Label()
        lblEmail2 = New Label()
        lblEmailAddr2 = New LinkLabel()
        lblPhone2 = New Label()
        lblContact2 = New Label()
        RequestRemoteAssistanceButton = New Button()
        PicDDimage = New PictureBox()
        CpuUsageTimer = New Timer(components)
        cpuLabel = New Label()
        ViewLicenseAgreementButton = New Button()
        StartTeamViewerTimer = New Timer(components)
        CType(PicDDimage, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' lblContact
        ' 
        lblContact.AutoSize = True
        lblContact.Font = New Font("Tahoma", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblContact.Location = New Point(8, 60)
        lblContact.Margin = New Padding(2, 0, 2, 0)
        lblContact.Name = "lblContact"
        lblContact.Size = New Size(180, 19)
        lblContact.TabIndex = 0
        lblContact.Text = "Contact Information:"
        ' 
        ' lblWebAddress
        ' 
        lblWebAddress.AutoSize = True
        lblWebAddress.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblWebAddress.LinkBehavior = LinkBehavior.AlwaysUnderline
        lblWebAddress.Location = New Point(9, 78)
        lblWebAddress.Margin = New Padding(2, 0, 2, 0)
        lblWebAddress.Name = "lblWebAddress"
        lblWebAddress.Size = New Size(182, 16)
        lblWebAddress.TabIndex = 1
        lblWebAddress.TabStop = True
        lblWebAddress.Text = "http://www.northwind-software.example"
        ' 
        ' lblConact1
        ' 
        lblConact1.AutoSize = True
        lblConact1.Font = New Font("Tahoma", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblConact1.Location = New Point(228, 129)
        lblConact1.Margin = New Padding(2, 0, 2, 0)
        lblConact1.Name = "lblConact1"
        lblConact1.Size = New Size(106, 18)
        lblConact1.TabIndex = 2
        lblConact1.Text = "Alex Morgan"
        ' 
        ' lblPhone1
        ' 
        lblPhone1.AutoSize = True
        lblPhone1.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblPhone1.Location = New Point(228, 147)
        lblPhone1.Margin = New Padding(2, 0, 2, 0)
        lblPhone1.Name = "lblPhone1"
        lblPhone1.Size = New Size(141, 16)
        lblPhone1.TabIndex = 3
        lblPhone1.Text = "Phone: (555) 010-0001"
        ' 
        ' lblemailaddr1
        ' 
        lblemailaddr1.AutoSize = True
        lblemailaddr1.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblemailaddr1.LinkBehavior = LinkBehavior.AlwaysUnderline
        lblemailaddr1.Location = New Point(274, 163)
        lblemailaddr1.Margin = New Padding(2, 0, 2, 0)
        lblemailaddr1.Name = "lblemailaddr1"
        lblemailaddr1.Size = New Size(167, 16)
        lblemailaddr1.TabIndex = 4
        lblemailaddr1.TabStop = True
        lblemailaddr1.Text = "amorgan@northwind-software.example"
        ' 
        ' lblEmail1
        ' 
        lblEmail1.AutoSize = True
        lblEmail1.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblEmail1.Location = New Point(228, 163)
        lblEmail1.Margin = New Padding(2, 0, 2, 0)
        lblEmail1.Name = "lblEmail1"
        lblEmail1.Size = New Size(44, 16)
        lblEmail1.TabIndex = 5
        lblEmail1.Text = "Email:"
        ' 
        ' lblEmail2
        ' 
        lblEmail2.AutoSize = True
        lblEmail2.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblEmail2.Location = New Point(228, 257)
        lblEmail2.Margin = New Padding(2, 0, 2, 0)
        lblEmail2.Name = "lblEmail2"
        lblEmail2.Size = New Size(44, 16)
        lblEmail2.TabIndex = 9
        lblEmail2.Text = "Email:"
        ' 
        ' lblEmailAddr2
        ' 
        lblEmailAddr2.AutoSize = True
        lblEmailAddr2.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblEmailAddr2.LinkBehavior = LinkBehavior.AlwaysUnderline
        lblEmailAddr2.Location = New Point(272, 257)
        lblEmailAddr2.Margin = New Padding(2, 0, 2, 0)
        lblEmailAddr2.Name = "lblEmailAddr2"
        lblEmailAddr2.Size = New Size(169, 16)
        lblEmailAddr2.TabIndex = 8
        lblEmailAddr2.TabStop = True
        lblEmailAddr2.Text = "staylor@northwind-software.example"
        ' 
        ' lblPhone2
        ' 
        lblPhone2.AutoSize = True
        lblPhone2.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblPhone2.Location = New Point(228, 239)
        lblPhone2.Margin = New Padding(2, 0, 2, 0)
        lblPhone2.Name = "lblPhone2"
        lblPhone2.Size = New Size(141, 16)
        lblPhone2.TabIndex = 7
        lblPhone2.Text = "Phone: (555) 010-0002"
        ' 
        ' lblContact2
        ' 
        lblContact2.AutoSize = True
        lblContact2.Font = New Font("Tahoma", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblContact2.Location = New Point(228, 220)
        lblContact2.Margin = New Padding(2, 0, 2, 0)
        lblContact2.Name = "lblContact2"
        lblContact2.Size = New Size(97, 18)
        lblContact2.TabIndex = 6
        lblContact2.Text = "Sam Taylor"
        ' 
        ' RequestRemoteAssistanceButton
        ' 
        RequestRemoteAssistanceButton.BackColor = Color.LawnGreen
        RequestRemoteAssistanceButton.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        RequestRemoteAssistanceButton.Location = New Point(258, 60)
        RequestRemoteAssistanceButton.Name = "RequestRemoteAssistanceButton"
        RequestRemoteAssistanceButton.Size = New Size(183, 34)
        RequestRemoteAssistanceButton.TabIndex = 11
        RequestRemoteAssistanceButton.Text = "Start Remote Assistance"
        RequestRemoteAssistanceButton.UseVisualStyleBackColor = False
        ' 
        ' PicDDimage
        ' 
        PicDDimage.Image = My.Resources.Resources.datademon
        PicDDimage.Location = New Point(12, 176)
        PicDDimage.Margin = New Padding(2, 3, 2, 3)
        PicDDimage.Name = "PicDDimage"
        PicDDimage.Size = New Size(138, 97)
        PicDDimage.SizeMode = PictureBoxSizeMode.Zoom
        PicDDimage.TabIndex = 10
        PicDDimage.TabStop = False
        ' 
        ' CpuUsageTimer
        ' 
        CpuUsageTimer.Interval = 1000
        ' 
        ' cpuLabel
        ' 
        cpuLabel.AutoSize = True
        cpuLabel.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cpuLabel.Location = New Point(9, 257)
        cpuLabel.Name = "cpuLabel"
        cpuLabel.Size = New Size(106, 16)
        cpuLabel.TabIndex = 12
        cpuLabel.Text = "CPU Usage = 0%"
        cpuLabel.Visible = False
        ' 
        ' ViewLicenseAgreementButton
        ' 
        ViewLicenseAgreementButton.Location = New Point(12, 12)
        ViewLicenseAgreementButton.Name = "ViewLicenseAgreementButton"
        ViewLicenseAgreementButton.Size = New Size(176, 23)
        ViewLicenseAgreementButton.TabIndex = 13
        ViewLicenseAgreementButton.Text = "View License Agreement"
        ViewLicenseAgreementButton.UseVisualStyleBackColor = True
        ' 
        ' StartTeamViewerTimer
        ' 
        StartTeamViewerTimer.Interval = 10000
        ' 
        ' frmTechSupport
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.ControlLight
        ClientSize = New Size(463, 298)
        Controls.Add(ViewLicenseAgreementButton)
        Controls.Add(cpuLabel)
        Controls.Add(RequestRemoteAssistanceButton)
        Controls.Add(PicDDimage)
        Controls.Add(lblEmail2)
        Controls.Add(lblEmailAddr2)
        Controls.Add(lblPhone2)
        Controls.Add(lblContact2)
        Controls.Add(lblEmail1)
        Controls.Add(lblemailaddr1)
        Controls.Add(lblPhone1)
        Controls.Add(lblConact1)
        Controls.Add(lblWebAddress)
        Controls.Add(lblContact)
        Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Margin = New Padding(2, 3, 2, 3)
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmTechSupport"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Technical Support"
        CType(PicDDimage, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub


    Friend WithEvents lblContact As Label
    Friend WithEvents lblWebAddress As LinkLabel
    Friend WithEvents lblConact1 As Label
    Friend WithEvents lblPhone1 As Label
    Friend WithEvents lblemailaddr1 As LinkLabel
    Friend WithEvents lblEmail1 As Label
    Friend WithEvents lblEmail2 As Label
    Friend WithEvents lblEmailAddr2 As LinkLabel
    Friend WithEvents lblPhone2 As Label
    Friend WithEvents lblContact2 As Label
    Friend WithEvents PicDDimage As PictureBox
    Friend WithEvents RequestRemoteAssistanceButton As Button
    Friend WithEvents CpuUsageTimer As Timer
    Friend WithEvents cpuLabel As Label
    Friend WithEvents ViewLicenseAgreementButton As Button
    Friend WithEvents StartTeamViewerTimer As Timer
End Class
