<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpressText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpressText))
        Me.lblCharCount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupComboBox = New System.Windows.Forms.ComboBox()
        Me.MemberListBox = New System.Windows.Forms.ListBox()
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.SelectNoneButton = New System.Windows.Forms.Button()
        Me.SelectAllButton = New System.Windows.Forms.Button()
        Me.SendTextButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BodyTextBox = New System.Windows.Forms.TextBox()
        Me.HeaderTextBox = New System.Windows.Forms.TextBox()
        Me.RecipiantListBox = New System.Windows.Forms.CheckedListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblSentCount = New System.Windows.Forms.Label()
        Me.lblFailedCount = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCharCount
        '
        Me.lblCharCount.AutoSize = True
        Me.lblCharCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCharCount.Location = New System.Drawing.Point(618, 276)
        Me.lblCharCount.Name = "lblCharCount"
        Me.lblCharCount.Size = New System.Drawing.Size(99, 13)
        Me.lblCharCount.TabIndex = 31
        Me.lblCharCount.Text = "Character Count (0)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(555, 424)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 16)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Select Group"
        '
        'GroupComboBox
        '
        Me.GroupComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupComboBox.FormattingEnabled = True
        Me.GroupComboBox.Items.AddRange(New Object() {"All Members", "Firefighter", "Line Officer", "Chief", "EMS", "Executive Officer", "Support Staff"})
        Me.GroupComboBox.Location = New System.Drawing.Point(642, 421)
        Me.GroupComboBox.Name = "GroupComboBox"
        Me.GroupComboBox.Size = New System.Drawing.Size(123, 24)
        Me.GroupComboBox.TabIndex = 29
        Me.GroupComboBox.TabStop = False
        Me.GroupComboBox.Text = "All Members"
        '
        'MemberListBox
        '
        Me.MemberListBox.FormattingEnabled = True
        Me.MemberListBox.HorizontalScrollbar = True
        Me.MemberListBox.Location = New System.Drawing.Point(558, 469)
        Me.MemberListBox.Name = "MemberListBox"
        Me.MemberListBox.Size = New System.Drawing.Size(42, 69)
        Me.MemberListBox.TabIndex = 28
        Me.MemberListBox.Visible = False
        '
        'CompanyLabel
        '
        Me.CompanyLabel.AutoSize = True
        Me.CompanyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CompanyLabel.Location = New System.Drawing.Point(649, 543)
        Me.CompanyLabel.Name = "CompanyLabel"
        Me.CompanyLabel.Size = New System.Drawing.Size(116, 16)
        Me.CompanyLabel.TabIndex = 26
        Me.CompanyLabel.Text = "DraviZa"
        Me.CompanyLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SelectNoneButton
        '
        Me.SelectNoneButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoneButton.Location = New System.Drawing.Point(642, 482)
        Me.SelectNoneButton.Name = "SelectNoneButton"
        Me.SelectNoneButton.Size = New System.Drawing.Size(123, 23)
        Me.SelectNoneButton.TabIndex = 25
        Me.SelectNoneButton.TabStop = False
        Me.SelectNoneButton.Text = "Select &None"
        Me.SelectNoneButton.UseVisualStyleBackColor = True
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(642, 453)
        Me.SelectAllButton.Name = "SelectAllButton"
        Me.SelectAllButton.Size = New System.Drawing.Size(123, 23)
        Me.SelectAllButton.TabIndex = 24
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.Text = "Select &All"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'SendTextButton
        '
        Me.SendTextButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SendTextButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendTextButton.Location = New System.Drawing.Point(567, 319)
        Me.SendTextButton.Name = "SendTextButton"
        Me.SendTextButton.Size = New System.Drawing.Size(198, 33)
        Me.SendTextButton.TabIndex = 21
        Me.SendTextButton.Text = "&Send Message"
        Me.SendTextButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(564, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 16)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Message"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(564, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Subject"
        '
        'BodyTextBox
        '
        Me.BodyTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BodyTextBox.Location = New System.Drawing.Point(567, 151)
        Me.BodyTextBox.Multiline = True
        Me.BodyTextBox.Name = "BodyTextBox"
        Me.BodyTextBox.Size = New System.Drawing.Size(198, 120)
        Me.BodyTextBox.TabIndex = 20
        '
        'HeaderTextBox
        '
        Me.HeaderTextBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderTextBox.Location = New System.Drawing.Point(567, 100)
        Me.HeaderTextBox.Name = "HeaderTextBox"
        Me.HeaderTextBox.Size = New System.Drawing.Size(198, 22)
        Me.HeaderTextBox.TabIndex = 19
        Me.HeaderTextBox.WordWrap = False
        '
        'RecipiantListBox
        '
        Me.RecipiantListBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipiantListBox.FormattingEnabled = True
        Me.RecipiantListBox.Location = New System.Drawing.Point(12, 12)
        Me.RecipiantListBox.Name = "RecipiantListBox"
        Me.RecipiantListBox.Size = New System.Drawing.Size(526, 548)
        Me.RecipiantListBox.TabIndex = 18
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.cellphone
        Me.PictureBox1.Location = New System.Drawing.Point(671, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 68)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'lblSentCount
        '
        Me.lblSentCount.AutoSize = True
        Me.lblSentCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSentCount.Location = New System.Drawing.Point(592, 355)
        Me.lblSentCount.Name = "lblSentCount"
        Me.lblSentCount.Size = New System.Drawing.Size(44, 13)
        Me.lblSentCount.TabIndex = 33
        Me.lblSentCount.Text = "Sent (0)"
        '
        'lblFailedCount
        '
        Me.lblFailedCount.AutoSize = True
        Me.lblFailedCount.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFailedCount.Location = New System.Drawing.Point(701, 355)
        Me.lblFailedCount.Name = "lblFailedCount"
        Me.lblFailedCount.Size = New System.Drawing.Size(50, 13)
        Me.lblFailedCount.TabIndex = 34
        Me.lblFailedCount.Text = "Failed (0)"
        '
        'frmExpressText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(780, 573)
        Me.Controls.Add(Me.lblFailedCount)
        Me.Controls.Add(Me.lblSentCount)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblCharCount)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupComboBox)
        Me.Controls.Add(Me.MemberListBox)
        Me.Controls.Add(Me.CompanyLabel)
        Me.Controls.Add(Me.SelectNoneButton)
        Me.Controls.Add(Me.SelectAllButton)
        Me.Controls.Add(Me.SendTextButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BodyTextBox)
        Me.Controls.Add(Me.HeaderTextBox)
        Me.Controls.Add(Me.RecipiantListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExpressText"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Express Text"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCharCount As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupComboBox As ComboBox
    Friend WithEvents MemberListBox As ListBox
    Friend WithEvents CompanyLabel As Label
    Friend WithEvents SelectNoneButton As Button
    Friend WithEvents SelectAllButton As Button
    Friend WithEvents SendTextButton As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents BodyTextBox As TextBox
    Friend WithEvents HeaderTextBox As TextBox
    Friend WithEvents RecipiantListBox As CheckedListBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblSentCount As Label
    Friend WithEvents lblFailedCount As Label
End Class
