<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEditIncidentNumber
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditIncidentNumber))
        Me.CancelButton1 = New System.Windows.Forms.Button()
        Me.NoButton = New System.Windows.Forms.Button()
        Me.YesButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.lblMaxIncidentQuestion = New System.Windows.Forms.Label()
        Me.IncidentNumberNumericUpDown = New System.Windows.Forms.NumericUpDown()
        CType(Me.IncidentNumberNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CancelButton1
        '
        Me.CancelButton1.Location = New System.Drawing.Point(311, 93)
        Me.CancelButton1.Name = "CancelButton1"
        Me.CancelButton1.Size = New System.Drawing.Size(97, 23)
        Me.CancelButton1.TabIndex = 0
        Me.CancelButton1.TabStop = False
        Me.CancelButton1.Text = "&Cancel"
        Me.CancelButton1.UseVisualStyleBackColor = True
        '
        'NoButton
        '
        Me.NoButton.Location = New System.Drawing.Point(225, 93)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(80, 23)
        Me.NoButton.TabIndex = 1
        Me.NoButton.TabStop = False
        Me.NoButton.Text = "&Edit"
        Me.NoButton.UseVisualStyleBackColor = True
        '
        'YesButton
        '
        Me.YesButton.Location = New System.Drawing.Point(139, 93)
        Me.YesButton.Name = "YesButton"
        Me.YesButton.Size = New System.Drawing.Size(80, 23)
        Me.YesButton.TabIndex = 2
        Me.YesButton.TabStop = False
        Me.YesButton.Text = "&Yes"
        Me.YesButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(225, 93)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(80, 23)
        Me.SaveButton.TabIndex = 3
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "&Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'lblMaxIncidentQuestion
        '
        Me.lblMaxIncidentQuestion.AutoSize = True
        Me.lblMaxIncidentQuestion.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxIncidentQuestion.Location = New System.Drawing.Point(12, 26)
        Me.lblMaxIncidentQuestion.Name = "lblMaxIncidentQuestion"
        Me.lblMaxIncidentQuestion.Size = New System.Drawing.Size(188, 18)
        Me.lblMaxIncidentQuestion.TabIndex = 4
        Me.lblMaxIncidentQuestion.Text = "Change incident number to:"
        '
        'IncidentNumberNumericUpDown
        '
        Me.IncidentNumberNumericUpDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncidentNumberNumericUpDown.Location = New System.Drawing.Point(201, 24)
        Me.IncidentNumberNumericUpDown.Maximum = New Decimal(New Integer() {3599999, 0, 0, 0})
        Me.IncidentNumberNumericUpDown.Minimum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.IncidentNumberNumericUpDown.Name = "IncidentNumberNumericUpDown"
        Me.IncidentNumberNumericUpDown.Size = New System.Drawing.Size(95, 26)
        Me.IncidentNumberNumericUpDown.TabIndex = 5
        Me.IncidentNumberNumericUpDown.TabStop = False
        Me.IncidentNumberNumericUpDown.Value = New Decimal(New Integer() {1000000, 0, 0, 0})
        '
        'frmEditIncidentNumber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 128)
        Me.Controls.Add(Me.IncidentNumberNumericUpDown)
        Me.Controls.Add(Me.lblMaxIncidentQuestion)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.YesButton)
        Me.Controls.Add(Me.NoButton)
        Me.Controls.Add(Me.CancelButton1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditIncidentNumber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Incident Number"
        CType(Me.IncidentNumberNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CancelButton1 As Button
    Friend WithEvents NoButton As Button
    Friend WithEvents YesButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents lblMaxIncidentQuestion As Label
    Friend WithEvents IncidentNumberNumericUpDown As NumericUpDown
End Class
