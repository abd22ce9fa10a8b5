<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_Exporter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_Exporter))
        Me.ErrorListBox = New System.Windows.Forms.ListBox()
        Me.DelayTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorsChecked = New System.Windows.Forms.PictureBox()
        Me.FileErrorListBox = New System.Windows.Forms.ListBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TrainingTableAdapter1 = New Data_Demon.DataDemonDataSetTableAdapters.TrainingTableAdapter()
        CType(Me.ErrorsChecked, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorListBox
        '
        Me.ErrorListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrorListBox.BackColor = System.Drawing.Color.White
        Me.ErrorListBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorListBox.ForeColor = System.Drawing.Color.Black
        Me.ErrorListBox.FormattingEnabled = True
        Me.ErrorListBox.HorizontalScrollbar = True
        Me.ErrorListBox.ItemHeight = 19
        Me.ErrorListBox.Location = New System.Drawing.Point(6, 6)
        Me.ErrorListBox.Name = "ErrorListBox"
        Me.ErrorListBox.Size = New System.Drawing.Size(794, 726)
        Me.ErrorListBox.TabIndex = 1
        '
        'ErrorsChecked
        '
        Me.ErrorsChecked.BackColor = System.Drawing.SystemColors.Window
        Me.ErrorsChecked.Image = CType(resources.GetObject("ErrorsChecked.Image"), System.Drawing.Image)
        Me.ErrorsChecked.Location = New System.Drawing.Point(578, 61)
        Me.ErrorsChecked.Name = "ErrorsChecked"
        Me.ErrorsChecked.Size = New System.Drawing.Size(90, 79)
        Me.ErrorsChecked.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ErrorsChecked.TabIndex = 437
        Me.ErrorsChecked.TabStop = False
        Me.ErrorsChecked.Visible = False
        '
        'FileErrorListBox
        '
        Me.FileErrorListBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileErrorListBox.FormattingEnabled = True
        Me.FileErrorListBox.ItemHeight = 19
        Me.FileErrorListBox.Location = New System.Drawing.Point(6, 22)
        Me.FileErrorListBox.Name = "FileErrorListBox"
        Me.FileErrorListBox.Size = New System.Drawing.Size(794, 669)
        Me.FileErrorListBox.TabIndex = 438
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(814, 777)
        Me.TabControl1.TabIndex = 439
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ErrorsChecked)
        Me.TabPage1.Controls.Add(Me.ErrorListBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(806, 748)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Incident Errors"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.FileErrorListBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(806, 748)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "File Errors"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TrainingTableAdapter1
        '
        Me.TrainingTableAdapter1.ClearBeforeFill = True
        '
        'frmNERIS_Exporter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(831, 797)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_Exporter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "NERIS Exporter"
        Me.TopMost = True
        CType(Me.ErrorsChecked, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorListBox As ListBox
    Friend WithEvents DelayTimer As Timer
    Friend WithEvents ErrorsChecked As PictureBox
    Friend WithEvents FileErrorListBox As ListBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TrainingTableAdapter1 As DataDemonDataSetTableAdapters.TrainingTableAdapter
End Class
