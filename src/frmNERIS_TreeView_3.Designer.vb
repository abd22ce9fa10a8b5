<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNERIS_TreeView_3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNERIS_TreeView_3))
        Me.NERIS_TreeView_3 = New System.Windows.Forms.TreeView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SearchCriteriaTextBox = New System.Windows.Forms.TextBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblSelectedPath = New System.Windows.Forms.Label()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NERIS_TreeView_3
        '
        Me.NERIS_TreeView_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.NERIS_TreeView_3.BackColor = System.Drawing.Color.White
        Me.NERIS_TreeView_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NERIS_TreeView_3.Location = New System.Drawing.Point(10, 55)
        Me.NERIS_TreeView_3.Name = "NERIS_TreeView_3"
        Me.NERIS_TreeView_3.Size = New System.Drawing.Size(566, 526)
        Me.NERIS_TreeView_3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Enter search criteria:"
        '
        'SearchCriteriaTextBox
        '
        Me.SearchCriteriaTextBox.Location = New System.Drawing.Point(140, 17)
        Me.SearchCriteriaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SearchCriteriaTextBox.Name = "SearchCriteriaTextBox"
        Me.SearchCriteriaTextBox.Size = New System.Drawing.Size(262, 23)
        Me.SearchCriteriaTextBox.TabIndex = 0
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(404, 20)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(21, 20)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 154
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Remove Search")
        '
        'lblSelectedPath
        '
        Me.lblSelectedPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedPath.AutoSize = True
        Me.lblSelectedPath.Location = New System.Drawing.Point(12, 611)
        Me.lblSelectedPath.Name = "lblSelectedPath"
        Me.lblSelectedPath.Size = New System.Drawing.Size(65, 16)
        Me.lblSelectedPath.TabIndex = 155
        Me.lblSelectedPath.Text = "Selection:"
        '
        'frmNERIS_TreeView_3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 636)
        Me.Controls.Add(Me.lblSelectedPath)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SearchCriteriaTextBox)
        Me.Controls.Add(Me.NERIS_TreeView_3)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNERIS_TreeView_3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NERIS Selection Tree"
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NERIS_TreeView_3 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As Label
    Friend WithEvents SearchCriteriaTextBox As TextBox
    Friend WithEvents PicDelete As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblSelectedPath As Label
End Class
