<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChiefsReportViewer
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChiefsReportViewer))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MonthEndDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MonthStartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.YearStartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.YearEndDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Nothing
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Data_Demon.rptChiefsReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Padding = New System.Windows.Forms.Padding(0, 100, 0, 0)
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1133, 398)
        Me.ReportViewer1.TabIndex = 0
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.BackColor = System.Drawing.SystemColors.Window
        Me.lblSelect.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelect.ForeColor = System.Drawing.Color.Red
        Me.lblSelect.Location = New System.Drawing.Point(348, 156)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(390, 23)
        Me.lblSelect.TabIndex = 40
        Me.lblSelect.Text = "Select start and end dates to generate report"
        Me.lblSelect.Visible = False
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(965, 42)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(105, 23)
        Me.RefreshButton.TabIndex = 39
        Me.RefreshButton.Text = "Get Report"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(208, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "End Date:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(13, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 16)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Start Date:"
        '
        'MonthEndDateTimePicker
        '
        Me.MonthEndDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MonthEndDateTimePicker.Location = New System.Drawing.Point(278, 43)
        Me.MonthEndDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.MonthEndDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.MonthEndDateTimePicker.Name = "MonthEndDateTimePicker"
        Me.MonthEndDateTimePicker.Size = New System.Drawing.Size(96, 23)
        Me.MonthEndDateTimePicker.TabIndex = 36
        Me.MonthEndDateTimePicker.TabStop = False
        Me.MonthEndDateTimePicker.Value = New Date(2000, 12, 31, 0, 0, 0, 0)
        '
        'MonthStartDateTimePicker
        '
        Me.MonthStartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MonthStartDateTimePicker.Location = New System.Drawing.Point(90, 43)
        Me.MonthStartDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.MonthStartDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.MonthStartDateTimePicker.Name = "MonthStartDateTimePicker"
        Me.MonthStartDateTimePicker.Size = New System.Drawing.Size(97, 23)
        Me.MonthStartDateTimePicker.TabIndex = 35
        Me.MonthStartDateTimePicker.TabStop = False
        Me.MonthStartDateTimePicker.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(12, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(362, 16)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "                                    Reporting Month                             "
        '
        'YearStartDateTimePicker
        '
        Me.YearStartDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.YearStartDateTimePicker.Location = New System.Drawing.Point(591, 40)
        Me.YearStartDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.YearStartDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.YearStartDateTimePicker.Name = "YearStartDateTimePicker"
        Me.YearStartDateTimePicker.Size = New System.Drawing.Size(97, 23)
        Me.YearStartDateTimePicker.TabIndex = 35
        Me.YearStartDateTimePicker.TabStop = False
        Me.YearStartDateTimePicker.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'YearEndDateTimePicker
        '
        Me.YearEndDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.YearEndDateTimePicker.Location = New System.Drawing.Point(779, 40)
        Me.YearEndDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.YearEndDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.YearEndDateTimePicker.Name = "YearEndDateTimePicker"
        Me.YearEndDateTimePicker.Size = New System.Drawing.Size(96, 23)
        Me.YearEndDateTimePicker.TabIndex = 36
        Me.YearEndDateTimePicker.TabStop = False
        Me.YearEndDateTimePicker.Value = New Date(2000, 12, 31, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(514, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Start Date:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(514, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(361, 16)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "                                    Reporting Year                               "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(709, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "End Date:"
        '
        'frmChiefsReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1133, 398)
        Me.Controls.Add(Me.lblSelect)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.YearEndDateTimePicker)
        Me.Controls.Add(Me.YearStartDateTimePicker)
        Me.Controls.Add(Me.MonthEndDateTimePicker)
        Me.Controls.Add(Me.MonthStartDateTimePicker)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChiefsReportViewer"
        Me.Text = "Chiefs Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lblSelect As Label
    Friend WithEvents RefreshButton As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents MonthEndDateTimePicker As DateTimePicker
    Friend WithEvents MonthStartDateTimePicker As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents YearStartDateTimePicker As DateTimePicker
    Friend WithEvents YearEndDateTimePicker As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
