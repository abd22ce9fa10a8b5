<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImportLicenseFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportLicenseFile))
        Me.LicenseFileTextBox = New System.Windows.Forms.TextBox()
        Me.LicenseFileContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Paste_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblEmail2 = New System.Windows.Forms.Label()
        Me.lblEmailAddr2 = New System.Windows.Forms.LinkLabel()
        Me.lblPhone2 = New System.Windows.Forms.Label()
        Me.lblContact2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RequestRemoteAssistanceButton = New System.Windows.Forms.Button()
        Me.StartTeamViewerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LicenseFileContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'LicenseFileTextBox
        '
        Me.LicenseFileTextBox.AllowDrop = True
        Me.LicenseFileTextBox.ContextMenuStrip = Me.LicenseFileContextMenuStrip
        Me.LicenseFileTextBox.Location = New System.Drawing.Point(26, 417)
        Me.LicenseFileTextBox.Multiline = True
        Me.LicenseFileTextBox.Name = "LicenseFileTextBox"
        Me.LicenseFileTextBox.Size = New System.Drawing.Size(347, 117)
        Me.LicenseFileTextBox.TabIndex = 0
        '
        'LicenseFileContextMenuStrip
        '
        Me.LicenseFileContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Paste_ToolStripMenuItem})
        Me.LicenseFileContextMenuStrip.Name = "ContextMenuStrip1"
        Me.LicenseFileContextMenuStrip.Size = New System.Drawing.Size(161, 26)
        '
        'Paste_ToolStripMenuItem
        '
        Me.Paste_ToolStripMenuItem.Image = CType(resources.GetObject("Paste_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Paste_ToolStripMenuItem.Name = "Paste_ToolStripMenuItem"
        Me.Paste_ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Paste_ToolStripMenuItem.Text = "Paste license file"
        Me.Paste_ToolStripMenuItem.ToolTipText = "Paste Attachment"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 396)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Drop or paste license file below"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "License file not found."
        '
        'lblEmail2
        '
        Me.lblEmail2.AutoSize = True
        Me.lblEmail2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail2.Location = New System.Drawing.Point(29, 287)
        Me.lblEmail2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEmail2.Name = "lblEmail2"
        Me.lblEmail2.Size = New System.Drawing.Size(44, 16)
        Me.lblEmail2.TabIndex = 13
        Me.lblEmail2.Text = "Email:"
        '
        'lblEmailAddr2
        '
        Me.lblEmailAddr2.AutoSize = True
        Me.lblEmailAddr2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAddr2.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lblEmailAddr2.Location = New System.Drawing.Point(73, 287)
        Me.lblEmailAddr2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEmailAddr2.Name = "lblEmailAddr2"
        Me.lblEmailAddr2.Size = New System.Drawing.Size(169, 16)
        Me.lblEmailAddr2.TabIndex = 12
        Me.lblEmailAddr2.TabStop = True
        Me.lblEmailAddr2.Text = "support@vendor.example"
        '
        'lblPhone2
        '
        Me.lblPhone2.AutoSize = True
        Me.lblPhone2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone2.Location = New System.Drawing.Point(29, 269)
        Me.lblPhone2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblPhone2.Name = "lblPhone2"
        Me.lblPhone2.Size = New System.Drawing.Size(141, 16)
        Me.lblPhone2.TabIndex = 11
        Me.lblPhone2.Text = "Phone: (555) 010-0000"
        '
        'lblContact2
        '
        Me.lblContact2.AutoSize = True
        Me.lblContact2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContact2.Location = New System.Drawing.Point(29, 250)
        Me.lblContact2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblContact2.Name = "lblContact2"
        Me.lblContact2.Size = New System.Drawing.Size(97, 18)
        Me.lblContact2.TabIndex = 10
        Me.lblContact2.Text = "Jane Doe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(55, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(541, 18)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "a. Send an email requesting a new license file include your name and department."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(29, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(349, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "1. If you have the license file drop or paste it below."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(55, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(626, 18)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "b. Save the license from your email to your computer then copy and paste it in th" &
    "e box below."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(518, 18)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "NOTE:  You can not import the license file directly from email to Data Demon "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(346, 18)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "2. If you don't have the license file follow the steps."
        '
        'RequestRemoteAssistanceButton
        '
        Me.RequestRemoteAssistanceButton.BackColor = System.Drawing.Color.LawnGreen
        Me.RequestRemoteAssistanceButton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestRemoteAssistanceButton.Location = New System.Drawing.Point(29, 316)
        Me.RequestRemoteAssistanceButton.Name = "RequestRemoteAssistanceButton"
        Me.RequestRemoteAssistanceButton.Size = New System.Drawing.Size(183, 34)
        Me.RequestRemoteAssistanceButton.TabIndex = 14
        Me.RequestRemoteAssistanceButton.Text = "Start Remote Assistance"
        Me.RequestRemoteAssistanceButton.UseVisualStyleBackColor = False
        '
        'StartTeamViewerTimer
        '
        Me.StartTeamViewerTimer.Interval = 10000
        '
        'frmImportLicenseFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 559)
        Me.Controls.Add(Me.RequestRemoteAssistanceButton)
        Me.Controls.Add(Me.lblEmail2)
        Me.Controls.Add(Me.lblEmailAddr2)
        Me.Controls.Add(Me.lblPhone2)
        Me.Controls.Add(Me.lblContact2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LicenseFileTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportLicenseFile"
        Me.Text = "Import License File"
        Me.LicenseFileContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LicenseFileTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LicenseFileContextMenuStrip As ContextMenuStrip
    Friend WithEvents Paste_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label2 As Label
    Friend WithEvents lblEmail2 As Label
    Friend WithEvents lblEmailAddr2 As LinkLabel
    Friend WithEvents lblPhone2 As Label
    Friend WithEvents lblContact2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents RequestRemoteAssistanceButton As Button
    Friend WithEvents StartTeamViewerTimer As Timer
End Class
