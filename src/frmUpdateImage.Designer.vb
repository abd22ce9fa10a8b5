<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUpdateImage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateImage))
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PicDeleteImage = New System.Windows.Forms.PictureBox()
        Me.PicChooseNewImage = New System.Windows.Forms.PictureBox()
        Me.PicUpdateImage = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblUpdateImage = New System.Windows.Forms.Label()
        Me.lblSelectNewImage = New System.Windows.Forms.Label()
        Me.lblDeleteMemberImage = New System.Windows.Forms.Label()
        Me.lblFileName = New System.Windows.Forms.Label()
        CType(Me.PicDeleteImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicChooseNewImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUpdateImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'PicDeleteImage
        '
        Me.PicDeleteImage.Image = My.Resources.Resources.delete
        Me.PicDeleteImage.Location = New System.Drawing.Point(31, 68)
        Me.PicDeleteImage.Name = "PicDeleteImage"
        Me.PicDeleteImage.Size = New System.Drawing.Size(33, 32)
        Me.PicDeleteImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDeleteImage.TabIndex = 303
        Me.PicDeleteImage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDeleteImage, "Delete current member image")
        '
        'PicChooseNewImage
        '
        Me.PicChooseNewImage.Image = CType(resources.GetObject("PicChooseNewImage.Image"), System.Drawing.Image)
        Me.PicChooseNewImage.Location = New System.Drawing.Point(31, 27)
        Me.PicChooseNewImage.Name = "PicChooseNewImage"
        Me.PicChooseNewImage.Size = New System.Drawing.Size(33, 35)
        Me.PicChooseNewImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicChooseNewImage.TabIndex = 303
        Me.PicChooseNewImage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicChooseNewImage, "Choose new member image")
        '
        'PicUpdateImage
        '
        Me.PicUpdateImage.Image = CType(resources.GetObject("PicUpdateImage.Image"), System.Drawing.Image)
        Me.PicUpdateImage.Location = New System.Drawing.Point(31, 106)
        Me.PicUpdateImage.Name = "PicUpdateImage"
        Me.PicUpdateImage.Size = New System.Drawing.Size(33, 37)
        Me.PicUpdateImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicUpdateImage.TabIndex = 303
        Me.PicUpdateImage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicUpdateImage, "Update all member images")
        '
        'lblUpdateImage
        '
        Me.lblUpdateImage.AutoSize = True
        Me.lblUpdateImage.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateImage.Location = New System.Drawing.Point(70, 115)
        Me.lblUpdateImage.Name = "lblUpdateImage"
        Me.lblUpdateImage.Size = New System.Drawing.Size(291, 18)
        Me.lblUpdateImage.TabIndex = 304
        Me.lblUpdateImage.Text = "Update all member images from the server"
        '
        'lblSelectNewImage
        '
        Me.lblSelectNewImage.AutoSize = True
        Me.lblSelectNewImage.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectNewImage.Location = New System.Drawing.Point(70, 34)
        Me.lblSelectNewImage.Name = "lblSelectNewImage"
        Me.lblSelectNewImage.Size = New System.Drawing.Size(186, 18)
        Me.lblSelectNewImage.TabIndex = 305
        Me.lblSelectNewImage.Text = "Select new  member image"
        '
        'lblDeleteMemberImage
        '
        Me.lblDeleteMemberImage.AutoSize = True
        Me.lblDeleteMemberImage.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeleteMemberImage.Location = New System.Drawing.Point(70, 74)
        Me.lblDeleteMemberImage.Name = "lblDeleteMemberImage"
        Me.lblDeleteMemberImage.Size = New System.Drawing.Size(158, 18)
        Me.lblDeleteMemberImage.TabIndex = 306
        Me.lblDeleteMemberImage.Text = "Delete  member image"
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileName.ForeColor = System.Drawing.Color.Blue
        Me.lblFileName.Location = New System.Drawing.Point(28, 156)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(0, 16)
        Me.lblFileName.TabIndex = 307
        '
        'frmUpdateImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 180)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.lblDeleteMemberImage)
        Me.Controls.Add(Me.lblSelectNewImage)
        Me.Controls.Add(Me.lblUpdateImage)
        Me.Controls.Add(Me.PicUpdateImage)
        Me.Controls.Add(Me.PicChooseNewImage)
        Me.Controls.Add(Me.PicDeleteImage)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdateImage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Image"
        CType(Me.PicDeleteImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicChooseNewImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUpdateImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PicDeleteImage As System.Windows.Forms.PictureBox
    Friend WithEvents PicChooseNewImage As System.Windows.Forms.PictureBox
    Friend WithEvents PicUpdateImage As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblUpdateImage As System.Windows.Forms.Label
    Friend WithEvents lblSelectNewImage As System.Windows.Forms.Label
    Friend WithEvents lblDeleteMemberImage As System.Windows.Forms.Label
    Friend WithEvents lblFileName As System.Windows.Forms.Label
End Class
