<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCropMemberPhoto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCropMemberPhoto))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cropPictureBox = New System.Windows.Forms.PictureBox()
        Me.PreviewPictureBox = New System.Windows.Forms.PictureBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.PhotoPathTextBox = New System.Windows.Forms.TextBox()
        Me.RotateImageButton = New System.Windows.Forms.Button()
        Me.UndoButton = New System.Windows.Forms.Button()
        Me.LabelNotes1 = New System.Windows.Forms.Label()
        Me.LabelNotes2 = New System.Windows.Forms.Label()
        Me.LabelNotes3 = New System.Windows.Forms.Label()
        Me.LabelNotes4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.cropPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(190, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 16)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Member Photo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(532, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Preview"
        '
        'cropPictureBox
        '
        Me.cropPictureBox.BackColor = System.Drawing.Color.White
        Me.cropPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cropPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cropPictureBox.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cropPictureBox.Location = New System.Drawing.Point(21, 37)
        Me.cropPictureBox.Name = "cropPictureBox"
        Me.cropPictureBox.Size = New System.Drawing.Size(432, 432)
        Me.cropPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.cropPictureBox.TabIndex = 21
        Me.cropPictureBox.TabStop = False
        '
        'PreviewPictureBox
        '
        Me.PreviewPictureBox.BackColor = System.Drawing.Color.White
        Me.PreviewPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewPictureBox.ErrorImage = CType(resources.GetObject("PreviewPictureBox.ErrorImage"), System.Drawing.Image)
        Me.PreviewPictureBox.Image = Global.Data_Demon.My.Resources.Resources.MaltCross
        Me.PreviewPictureBox.InitialImage = Nothing
        Me.PreviewPictureBox.Location = New System.Drawing.Point(488, 34)
        Me.PreviewPictureBox.Name = "PreviewPictureBox"
        Me.PreviewPictureBox.Size = New System.Drawing.Size(152, 152)
        Me.PreviewPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PreviewPictureBox.TabIndex = 119
        Me.PreviewPictureBox.TabStop = False
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(488, 278)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(152, 27)
        Me.SaveButton.TabIndex = 120
        Me.SaveButton.TabStop = False
        Me.SaveButton.Text = "&Save && Close"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'PhotoPathTextBox
        '
        Me.PhotoPathTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PhotoPathTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PhotoPathTextBox.Location = New System.Drawing.Point(15, 511)
        Me.PhotoPathTextBox.Name = "PhotoPathTextBox"
        Me.PhotoPathTextBox.Size = New System.Drawing.Size(625, 16)
        Me.PhotoPathTextBox.TabIndex = 123
        Me.PhotoPathTextBox.TabStop = False
        '
        'RotateImageButton
        '
        Me.RotateImageButton.Location = New System.Drawing.Point(488, 212)
        Me.RotateImageButton.Name = "RotateImageButton"
        Me.RotateImageButton.Size = New System.Drawing.Size(152, 27)
        Me.RotateImageButton.TabIndex = 124
        Me.RotateImageButton.TabStop = False
        Me.RotateImageButton.Text = "&Rotate Photo"
        Me.RotateImageButton.UseVisualStyleBackColor = True
        '
        'UndoButton
        '
        Me.UndoButton.Location = New System.Drawing.Point(488, 245)
        Me.UndoButton.Name = "UndoButton"
        Me.UndoButton.Size = New System.Drawing.Size(152, 27)
        Me.UndoButton.TabIndex = 126
        Me.UndoButton.TabStop = False
        Me.UndoButton.Text = "Reload &Original"
        Me.UndoButton.UseVisualStyleBackColor = True
        '
        'LabelNotes1
        '
        Me.LabelNotes1.AutoSize = True
        Me.LabelNotes1.Location = New System.Drawing.Point(485, 325)
        Me.LabelNotes1.Name = "LabelNotes1"
        Me.LabelNotes1.Size = New System.Drawing.Size(154, 16)
        Me.LabelNotes1.TabIndex = 127
        Me.LabelNotes1.Text = "1. Draw a box around the"
        '
        'LabelNotes2
        '
        Me.LabelNotes2.AutoSize = True
        Me.LabelNotes2.Location = New System.Drawing.Point(485, 341)
        Me.LabelNotes2.Name = "LabelNotes2"
        Me.LabelNotes2.Size = New System.Drawing.Size(144, 16)
        Me.LabelNotes2.TabIndex = 128
        Me.LabelNotes2.Text = "member photo to crop. "
        '
        'LabelNotes3
        '
        Me.LabelNotes3.AutoSize = True
        Me.LabelNotes3.Location = New System.Drawing.Point(485, 437)
        Me.LabelNotes3.Name = "LabelNotes3"
        Me.LabelNotes3.Size = New System.Drawing.Size(168, 16)
        Me.LabelNotes3.TabIndex = 129
        Me.LabelNotes3.Text = "unchecked a wider crop box"
        '
        'LabelNotes4
        '
        Me.LabelNotes4.AutoSize = True
        Me.LabelNotes4.Location = New System.Drawing.Point(485, 453)
        Me.LabelNotes4.Name = "LabelNotes4"
        Me.LabelNotes4.Size = New System.Drawing.Size(157, 16)
        Me.LabelNotes4.TabIndex = 130
        Me.LabelNotes4.Text = "results in a slimmer face. "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(485, 421)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 16)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = "3. With maintain aspect ratio"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(485, 389)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 16)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "result in a smaller image."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(485, 373)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 16)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "2. A larger crop box will"
        '
        'frmCropMemberPhoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 491)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelNotes4)
        Me.Controls.Add(Me.LabelNotes3)
        Me.Controls.Add(Me.LabelNotes2)
        Me.Controls.Add(Me.LabelNotes1)
        Me.Controls.Add(Me.UndoButton)
        Me.Controls.Add(Me.RotateImageButton)
        Me.Controls.Add(Me.PhotoPathTextBox)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.PreviewPictureBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cropPictureBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCropMemberPhoto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crop Photo"
        CType(Me.cropPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cropPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents PhotoPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RotateImageButton As System.Windows.Forms.Button
    Friend WithEvents UndoButton As System.Windows.Forms.Button
    Friend WithEvents LabelNotes1 As System.Windows.Forms.Label
    Friend WithEvents LabelNotes2 As System.Windows.Forms.Label
    Friend WithEvents LabelNotes3 As System.Windows.Forms.Label
    Friend WithEvents LabelNotes4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
