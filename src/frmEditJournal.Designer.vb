<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditJournal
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
        Dim Event_DateLabel As System.Windows.Forms.Label
        Dim EventLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim JournalIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditJournal))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicEditJournalEntryList = New System.Windows.Forms.PictureBox()
        Me.PicSaveInventory = New System.Windows.Forms.PictureBox()
        Me.Event_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.EventComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.JournalIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.JournalTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.JournalTableAdapter()
        Me.TableAdapterManager1 = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Event_DateLabel = New System.Windows.Forms.Label()
        EventLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        JournalIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicEditJournalEntryList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Event_DateLabel
        '
        Event_DateLabel.AutoSize = True
        Event_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Event_DateLabel.Location = New System.Drawing.Point(59, 73)
        Event_DateLabel.Name = "Event_DateLabel"
        Event_DateLabel.Size = New System.Drawing.Size(39, 16)
        Event_DateLabel.TabIndex = 4
        Event_DateLabel.Text = "Date:"
        '
        'EventLabel
        '
        EventLabel.AutoSize = True
        EventLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EventLabel.Location = New System.Drawing.Point(11, 100)
        EventLabel.Name = "EventLabel"
        EventLabel.Size = New System.Drawing.Size(87, 16)
        EventLabel.TabIndex = 6
        EventLabel.Text = "Journal Entry:"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CommentsLabel.Location = New System.Drawing.Point(24, 134)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(74, 16)
        CommentsLabel.TabIndex = 8
        CommentsLabel.Text = "Comments:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(113, 362)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 404
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'JournalIDLabel
        '
        JournalIDLabel.AutoSize = True
        JournalIDLabel.Location = New System.Drawing.Point(175, 310)
        JournalIDLabel.Name = "JournalIDLabel"
        JournalIDLabel.Size = New System.Drawing.Size(58, 13)
        JournalIDLabel.TabIndex = 405
        JournalIDLabel.Text = "Journal ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(75, 336)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(158, 13)
        MemberInformation_MemberIDLabel.TabIndex = 406
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'PicEditJournalEntryList
        '
        Me.PicEditJournalEntryList.Image = My.Resources.Resources.edit5
        Me.PicEditJournalEntryList.Location = New System.Drawing.Point(428, 97)
        Me.PicEditJournalEntryList.Name = "PicEditJournalEntryList"
        Me.PicEditJournalEntryList.Size = New System.Drawing.Size(25, 24)
        Me.PicEditJournalEntryList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditJournalEntryList.TabIndex = 311
        Me.PicEditJournalEntryList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditJournalEntryList, "Edit List")
        '
        'PicSaveInventory
        '
        Me.PicSaveInventory.Image = My.Resources.Resources.FloppyDisk
        Me.PicSaveInventory.Location = New System.Drawing.Point(3, 3)
        Me.PicSaveInventory.Name = "PicSaveInventory"
        Me.PicSaveInventory.Size = New System.Drawing.Size(26, 26)
        Me.PicSaveInventory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveInventory.TabIndex = 306
        Me.PicSaveInventory.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveInventory, "Save Changes")
        '
        'Event_DateDateTimePicker
        '
        Me.Event_DateDateTimePicker.DataBindings.Add("Value", Me.JournalBindingSource, "JournalDate", True)
        Me.Event_DateDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Event_DateDateTimePicker.Location = New System.Drawing.Point(104, 68)
        Me.Event_DateDateTimePicker.Name = "Event_DateDateTimePicker"
        Me.Event_DateDateTimePicker.Size = New System.Drawing.Size(107, 23)
        Me.Event_DateDateTimePicker.TabIndex = 1
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "Journal"
        Me.JournalBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EventComboBox
        '
        Me.EventComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EventComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EventComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "Event", True))
        Me.EventComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EventComboBox.FormattingEnabled = True
        Me.EventComboBox.Location = New System.Drawing.Point(104, 97)
        Me.EventComboBox.Name = "EventComboBox"
        Me.EventComboBox.Size = New System.Drawing.Size(318, 24)
        Me.EventComboBox.TabIndex = 0
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "Comments", True))
        Me.CommentsTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsTextBox.Location = New System.Drawing.Point(104, 131)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(318, 74)
        Me.CommentsTextBox.TabIndex = 2
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(239, 359)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 405
        '
        'JournalIDTextBox
        '
        Me.JournalIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "JournalID", True))
        Me.JournalIDTextBox.Location = New System.Drawing.Point(239, 307)
        Me.JournalIDTextBox.Name = "JournalIDTextBox"
        Me.JournalIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JournalIDTextBox.TabIndex = 406
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(239, 333)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 407
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager1.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager1.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager1.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager1.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager1.FireStationTableAdapter = Nothing
        Me.TableAdapterManager1.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager1.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager1.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager1.InventoryTableAdapter = Nothing
        Me.TableAdapterManager1.JournalListTableAdapter = Nothing
        Me.TableAdapterManager1.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManager1.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager1.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager1.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager1.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager1.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager1.ModelListTableAdapter = Nothing
        Me.TableAdapterManager1.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager1.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager1.RankListTableAdapter = Nothing
        Me.TableAdapterManager1.SizeListTableAdapter = Nothing
        Me.TableAdapterManager1.StationListTableAdapter = Nothing
        Me.TableAdapterManager1.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager1.TrainingTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.UsersTableAdapter = Nothing
        '
        'frmEditJournal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(489, 221)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(JournalIDLabel)
        Me.Controls.Add(Me.JournalIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(Me.PicEditJournalEntryList)
        Me.Controls.Add(Me.PicSaveInventory)
        Me.Controls.Add(CommentsLabel)
        Me.Controls.Add(EventLabel)
        Me.Controls.Add(Me.EventComboBox)
        Me.Controls.Add(Event_DateLabel)
        Me.Controls.Add(Me.Event_DateDateTimePicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditJournal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Member Journal"
        CType(Me.PicEditJournalEntryList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Event_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EventComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PicSaveInventory As System.Windows.Forms.PictureBox
    Friend WithEvents PicEditJournalEntryList As System.Windows.Forms.PictureBox
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents TableAdapterManager1 As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JournalIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberInformation_MemberIDTextBox As System.Windows.Forms.TextBox
End Class
