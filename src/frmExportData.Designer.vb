<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportData))
        Me.SelectedTableComboBox = New System.Windows.Forms.ComboBox()
        Me.SelectedFieldsCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.StartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EndDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SelectNoneButton = New System.Windows.Forms.Button()
        Me.SelectAllButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'SelectedTableComboBox
        '
        Me.SelectedTableComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectedTableComboBox.FormattingEnabled = True
        Me.SelectedTableComboBox.Items.AddRange(New Object() {"Apparatus", "Apparatus Maintenance", "Education", "Equipment Inventory", "Equipment Maintenance", "Events", "Event Attendance", "Incidents", "Incident Attendance", "Members", "Member Physicals", "Member Mask Fit Test", "SCBA Packs", "SCBA Pack Maintenance", "SCBA Cylinders", "SCBA Cylinder Maintenance", "SCBA Masks", "SCBA Mask Maintenance", "SCBA Batteries", "SCBA Battery Maintenance"})
        Me.SelectedTableComboBox.Location = New System.Drawing.Point(182, 33)
        Me.SelectedTableComboBox.MaxDropDownItems = 30
        Me.SelectedTableComboBox.Name = "SelectedTableComboBox"
        Me.SelectedTableComboBox.Size = New System.Drawing.Size(216, 24)
        Me.SelectedTableComboBox.TabIndex = 0
        '
        'SelectedFieldsCheckedListBox
        '
        Me.SelectedFieldsCheckedListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SelectedFieldsCheckedListBox.FormattingEnabled = True
        Me.SelectedFieldsCheckedListBox.Location = New System.Drawing.Point(48, 131)
        Me.SelectedFieldsCheckedListBox.Name = "SelectedFieldsCheckedListBox"
        Me.SelectedFieldsCheckedListBox.Size = New System.Drawing.Size(392, 562)
        Me.SelectedFieldsCheckedListBox.TabIndex = 1
        Me.SelectedFieldsCheckedListBox.TabStop = False
        '
        'StartDateTimePicker
        '
        Me.StartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDateTimePicker.Location = New System.Drawing.Point(533, 31)
        Me.StartDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.StartDateTimePicker.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StartDateTimePicker.Name = "StartDateTimePicker"
        Me.StartDateTimePicker.Size = New System.Drawing.Size(97, 23)
        Me.StartDateTimePicker.TabIndex = 1
        Me.StartDateTimePicker.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.StartDateTimePicker.Visible = False
        '
        'EndDateTimePicker
        '
        Me.EndDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDateTimePicker.Location = New System.Drawing.Point(749, 31)
        Me.EndDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.EndDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.EndDateTimePicker.Name = "EndDateTimePicker"
        Me.EndDateTimePicker.Size = New System.Drawing.Size(96, 23)
        Me.EndDateTimePicker.TabIndex = 2
        Me.EndDateTimePicker.Value = New Date(2000, 12, 31, 0, 0, 0, 0)
        Me.EndDateTimePicker.Visible = False
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblStartDate.Location = New System.Drawing.Point(456, 36)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(71, 16)
        Me.lblStartDate.TabIndex = 8
        Me.lblStartDate.Text = "Start Date:"
        Me.lblStartDate.Visible = False
        '
        'lblEndDate
        '
        Me.lblEndDate.AutoSize = True
        Me.lblEndDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblEndDate.Location = New System.Drawing.Point(679, 36)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(64, 16)
        Me.lblEndDate.TabIndex = 9
        Me.lblEndDate.Text = "End Date:"
        Me.lblEndDate.Visible = False
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.Color.LimeGreen
        Me.ExportButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Location = New System.Drawing.Point(533, 131)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(148, 36)
        Me.ExportButton.TabIndex = 10
        Me.ExportButton.TabStop = False
        Me.ExportButton.Text = "Run Export"
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(54, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Select Data Source:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(50, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Select fields to export"
        '
        'SelectNoneButton
        '
        Me.SelectNoneButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoneButton.Location = New System.Drawing.Point(781, 670)
        Me.SelectNoneButton.Name = "SelectNoneButton"
        Me.SelectNoneButton.Size = New System.Drawing.Size(109, 23)
        Me.SelectNoneButton.TabIndex = 34
        Me.SelectNoneButton.TabStop = False
        Me.SelectNoneButton.Text = "Select &None"
        Me.SelectNoneButton.UseVisualStyleBackColor = True
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(666, 670)
        Me.SelectAllButton.Name = "SelectAllButton"
        Me.SelectAllButton.Size = New System.Drawing.Size(109, 23)
        Me.SelectAllButton.TabIndex = 33
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.Text = "Select &All"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'frmExportData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 715)
        Me.Controls.Add(Me.SelectNoneButton)
        Me.Controls.Add(Me.SelectAllButton)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.lblEndDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblStartDate)
        Me.Controls.Add(Me.EndDateTimePicker)
        Me.Controls.Add(Me.StartDateTimePicker)
        Me.Controls.Add(Me.SelectedFieldsCheckedListBox)
        Me.Controls.Add(Me.SelectedTableComboBox)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmExportData"
        Me.Text = "Export Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectedTableComboBox As ComboBox
    Friend WithEvents SelectedFieldsCheckedListBox As CheckedListBox
    Friend WithEvents StartDateTimePicker As DateTimePicker
    Friend WithEvents EndDateTimePicker As DateTimePicker
    Friend WithEvents lblStartDate As Label
    Friend WithEvents lblEndDate As Label
    Friend WithEvents ExportButton As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents SelectNoneButton As Button
    Friend WithEvents SelectAllButton As Button
End Class
