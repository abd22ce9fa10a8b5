<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmFindNfirs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindNfirs))
        Me.SearchCriteriaTextBox = New System.Windows.Forms.TextBox()
        Me.ResultListBox = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SearchCriteriaTextBox
        '
        Me.SearchCriteriaTextBox.Location = New System.Drawing.Point(163, 29)
        Me.SearchCriteriaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SearchCriteriaTextBox.Name = "SearchCriteriaTextBox"
        Me.SearchCriteriaTextBox.Size = New System.Drawing.Size(190, 23)
        Me.SearchCriteriaTextBox.TabIndex = 0
        '
        'ResultListBox
        '
        Me.ResultListBox.FormattingEnabled = True
        Me.ResultListBox.ItemHeight = 16
        Me.ResultListBox.Location = New System.Drawing.Point(28, 67)
        Me.ResultListBox.Name = "ResultListBox"
        Me.ResultListBox.Size = New System.Drawing.Size(325, 340)
        Me.ResultListBox.TabIndex = 3
        Me.ResultListBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Enter search criteria:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 410)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(281, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Then click on search result to populate incident."
        '
        'frmFindNfirs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(381, 440)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ResultListBox)
        Me.Controls.Add(Me.SearchCriteriaTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFindNfirs"
        Me.Text = "Search NFIRS Codes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SearchCriteriaTextBox As TextBox
    Friend WithEvents ResultListBox As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
