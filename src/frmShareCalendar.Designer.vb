<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmShareCalendar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShareCalendar))
        Me.RecipiantListBox = New System.Windows.Forms.CheckedListBox()
        Me.SelectNoneButton = New System.Windows.Forms.Button()
        Me.SelectAllButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShareCalendarButton = New System.Windows.Forms.Button()
        Me.MonthCalendar = New System.Windows.Forms.MonthCalendar()
        Me.EventListBox = New System.Windows.Forms.CheckedListBox()
        Me.SelectNoEventsButton = New System.Windows.Forms.Button()
        Me.SelectAllEventsButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RecipiantListBox
        '
        Me.RecipiantListBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipiantListBox.FormattingEnabled = True
        Me.RecipiantListBox.HorizontalScrollbar = True
        Me.RecipiantListBox.Location = New System.Drawing.Point(12, 12)
        Me.RecipiantListBox.Name = "RecipiantListBox"
        Me.RecipiantListBox.Size = New System.Drawing.Size(222, 531)
        Me.RecipiantListBox.TabIndex = 19
        '
        'SelectNoneButton
        '
        Me.SelectNoneButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoneButton.Location = New System.Drawing.Point(127, 549)
        Me.SelectNoneButton.Name = "SelectNoneButton"
        Me.SelectNoneButton.Size = New System.Drawing.Size(109, 23)
        Me.SelectNoneButton.TabIndex = 32
        Me.SelectNoneButton.TabStop = False
        Me.SelectNoneButton.Text = "Select &None"
        Me.SelectNoneButton.UseVisualStyleBackColor = True
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(12, 549)
        Me.SelectAllButton.Name = "SelectAllButton"
        Me.SelectAllButton.Size = New System.Drawing.Size(109, 23)
        Me.SelectAllButton.TabIndex = 31
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.Text = "Select &All"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'ShareCalendarButton
        '
        Me.ShareCalendarButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShareCalendarButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShareCalendarButton.Location = New System.Drawing.Point(558, 133)
        Me.ShareCalendarButton.Name = "ShareCalendarButton"
        Me.ShareCalendarButton.Size = New System.Drawing.Size(149, 42)
        Me.ShareCalendarButton.TabIndex = 36
        Me.ShareCalendarButton.Text = "&Share Calendar"
        Me.ShareCalendarButton.UseVisualStyleBackColor = False
        '
        'MonthCalendar
        '
        Me.MonthCalendar.Location = New System.Drawing.Point(265, 12)
        Me.MonthCalendar.MaxSelectionCount = 60
        Me.MonthCalendar.Name = "MonthCalendar"
        Me.MonthCalendar.ShowTodayCircle = False
        Me.MonthCalendar.TabIndex = 37
        Me.MonthCalendar.TrailingForeColor = System.Drawing.SystemColors.ActiveCaption
        '
        'EventListBox
        '
        Me.EventListBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EventListBox.FormattingEnabled = True
        Me.EventListBox.Location = New System.Drawing.Point(265, 183)
        Me.EventListBox.Name = "EventListBox"
        Me.EventListBox.Size = New System.Drawing.Size(476, 361)
        Me.EventListBox.TabIndex = 38
        '
        'SelectNoEventsButton
        '
        Me.SelectNoEventsButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoEventsButton.Location = New System.Drawing.Point(632, 550)
        Me.SelectNoEventsButton.Name = "SelectNoEventsButton"
        Me.SelectNoEventsButton.Size = New System.Drawing.Size(109, 23)
        Me.SelectNoEventsButton.TabIndex = 40
        Me.SelectNoEventsButton.TabStop = False
        Me.SelectNoEventsButton.Text = "Select &None"
        Me.SelectNoEventsButton.UseVisualStyleBackColor = True
        '
        'SelectAllEventsButton
        '
        Me.SelectAllEventsButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllEventsButton.Location = New System.Drawing.Point(517, 550)
        Me.SelectAllEventsButton.Name = "SelectAllEventsButton"
        Me.SelectAllEventsButton.Size = New System.Drawing.Size(109, 23)
        Me.SelectAllEventsButton.TabIndex = 39
        Me.SelectAllEventsButton.TabStop = False
        Me.SelectAllEventsButton.Text = "Select &All"
        Me.SelectAllEventsButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(523, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 16)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "1. Select members to receive events."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(521, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(223, 16)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "2. Select date range on this calendar."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(521, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 16)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "3. Select events to share."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(521, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 16)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "4. Click share calendar."
        '
        'frmShareCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(756, 588)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SelectNoEventsButton)
        Me.Controls.Add(Me.SelectAllEventsButton)
        Me.Controls.Add(Me.EventListBox)
        Me.Controls.Add(Me.MonthCalendar)
        Me.Controls.Add(Me.ShareCalendarButton)
        Me.Controls.Add(Me.SelectNoneButton)
        Me.Controls.Add(Me.SelectAllButton)
        Me.Controls.Add(Me.RecipiantListBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShareCalendar"
        Me.Text = "Share calendar with members"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RecipiantListBox As CheckedListBox
    Friend WithEvents SelectNoneButton As Button
    Friend WithEvents SelectAllButton As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ShareCalendarButton As Button
    Friend WithEvents MonthCalendar As MonthCalendar
    Friend WithEvents EventListBox As CheckedListBox
    Friend WithEvents SelectNoEventsButton As Button
    Friend WithEvents SelectAllEventsButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
End Class
