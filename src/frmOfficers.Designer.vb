Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOfficers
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
        Dim OfficesLabel As System.Windows.Forms.Label
        Dim ID_NumberLabel As System.Windows.Forms.Label
        Dim Elected_DateLabel As System.Windows.Forms.Label
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim OfficerList_PositionIDLabel As System.Windows.Forms.Label
        Dim MemberInformation_MemberIDLabel As System.Windows.Forms.Label
        Dim OfficerCreditIDLabel As System.Windows.Forms.Label
        Dim PositionLabel As System.Windows.Forms.Label
        Dim IDNumberLabel As System.Windows.Forms.Label
        Dim ElectedDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOfficers))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PreviousYearButton = New System.Windows.Forms.Button()
        Me.NextYearButton = New System.Windows.Forms.Button()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicEditOfficerList = New System.Windows.Forms.PictureBox()
        Me.PicSaveEdit = New System.Windows.Forms.PictureBox()
        Me.TblOfficerLinkDataGridView = New System.Windows.Forms.DataGridView()
        Me.Position = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suffix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOSAPpoints = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElectedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermLength = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElectedApointed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OfficerCreditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.lblOfficerYear = New System.Windows.Forms.Label()
        Me.PositionComboBox = New System.Windows.Forms.ComboBox()
        Me.ID_NumberComboBox = New System.Windows.Forms.ComboBox()
        Me.Elected_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EditOfficersPanel = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicExit = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CopyPreviousYearButton = New System.Windows.Forms.Button()
        Me.PicOfficers = New System.Windows.Forms.PictureBox()
        Me.OfficersLabel = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Me.OfficerList_PositionIDTextBox = New System.Windows.Forms.TextBox()
        Me.MemberInformation_MemberIDTextBox = New System.Windows.Forms.TextBox()
        Me.OfficerCreditIDTextBox = New System.Windows.Forms.TextBox()
        Me.PositionTextBox = New System.Windows.Forms.TextBox()
        Me.IDNumberTextBox = New System.Windows.Forms.TextBox()
        Me.ElectedDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OfficerCreditTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.OfficerCreditTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.OfficerCreditIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomersCustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OfficerListPositionIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOSAPpointsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermLengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElectedApointedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElectedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermStartDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        OfficesLabel = New System.Windows.Forms.Label()
        ID_NumberLabel = New System.Windows.Forms.Label()
        Elected_DateLabel = New System.Windows.Forms.Label()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        OfficerList_PositionIDLabel = New System.Windows.Forms.Label()
        MemberInformation_MemberIDLabel = New System.Windows.Forms.Label()
        OfficerCreditIDLabel = New System.Windows.Forms.Label()
        PositionLabel = New System.Windows.Forms.Label()
        IDNumberLabel = New System.Windows.Forms.Label()
        ElectedDateLabel = New System.Windows.Forms.Label()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicEditOfficerList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSaveEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOfficerLinkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficerCreditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditOfficersPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOfficers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OfficesLabel
        '
        OfficesLabel.AutoSize = True
        OfficesLabel.Location = New System.Drawing.Point(88, 73)
        OfficesLabel.Name = "PositionLabel"
        OfficesLabel.Size = New System.Drawing.Size(57, 16)
        OfficesLabel.TabIndex = 118
        OfficesLabel.Text = "Position:"
        '
        'ID_NumberLabel
        '
        ID_NumberLabel.AutoSize = True
        ID_NumberLabel.Location = New System.Drawing.Point(69, 103)
        ID_NumberLabel.Name = "ID_NumberLabel"
        ID_NumberLabel.Size = New System.Drawing.Size(76, 16)
        ID_NumberLabel.TabIndex = 119
        ID_NumberLabel.Text = "Member ID:"
        '
        'Elected_DateLabel
        '
        Elected_DateLabel.AutoSize = True
        Elected_DateLabel.Location = New System.Drawing.Point(106, 135)
        Elected_DateLabel.Name = "Elected_DateLabel"
        Elected_DateLabel.Size = New System.Drawing.Size(39, 16)
        Elected_DateLabel.TabIndex = 120
        Elected_DateLabel.Text = "Date:"
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(327, 619)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(149, 16)
        Customers_CustomerIDLabel.TabIndex = 419
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'OfficerList_PositionIDLabel
        '
        OfficerList_PositionIDLabel.AutoSize = True
        OfficerList_PositionIDLabel.Location = New System.Drawing.Point(597, 622)
        OfficerList_PositionIDLabel.Name = "OfficerList_PositionIDLabel"
        OfficerList_PositionIDLabel.Size = New System.Drawing.Size(138, 16)
        OfficerList_PositionIDLabel.TabIndex = 420
        OfficerList_PositionIDLabel.Text = "Officer List Position ID:"
        '
        'MemberInformation_MemberIDLabel
        '
        MemberInformation_MemberIDLabel.AutoSize = True
        MemberInformation_MemberIDLabel.Location = New System.Drawing.Point(901, 622)
        MemberInformation_MemberIDLabel.Name = "MemberInformation_MemberIDLabel"
        MemberInformation_MemberIDLabel.Size = New System.Drawing.Size(197, 16)
        MemberInformation_MemberIDLabel.TabIndex = 421
        MemberInformation_MemberIDLabel.Text = "Member Information Member ID:"
        '
        'OfficerCreditIDLabel
        '
        OfficerCreditIDLabel.AutoSize = True
        OfficerCreditIDLabel.Location = New System.Drawing.Point(99, 624)
        OfficerCreditIDLabel.Name = "OfficerCreditIDLabel"
        OfficerCreditIDLabel.Size = New System.Drawing.Size(105, 16)
        OfficerCreditIDLabel.TabIndex = 424
        OfficerCreditIDLabel.Text = "Officer Credit ID:"
        '
        'PositionLabel
        '
        PositionLabel.AutoSize = True
        PositionLabel.Location = New System.Drawing.Point(212, 587)
        PositionLabel.Name = "PositionLabel1"
        PositionLabel.Size = New System.Drawing.Size(57, 16)
        PositionLabel.TabIndex = 425
        PositionLabel.Text = "Position:"
        '
        'IDNumberLabel
        '
        IDNumberLabel.AutoSize = True
        IDNumberLabel.Location = New System.Drawing.Point(466, 587)
        IDNumberLabel.Name = "IDNumberLabel"
        IDNumberLabel.Size = New System.Drawing.Size(70, 16)
        IDNumberLabel.TabIndex = 426
        IDNumberLabel.Text = "IDNumber:"
        '
        'ElectedDateLabel
        '
        ElectedDateLabel.AutoSize = True
        ElectedDateLabel.Location = New System.Drawing.Point(749, 581)
        ElectedDateLabel.Name = "ElectedDateLabel"
        ElectedDateLabel.Size = New System.Drawing.Size(84, 16)
        ElectedDateLabel.TabIndex = 427
        ElectedDateLabel.Text = "Elected Date:"
        '
        'PreviousYearButton
        '
        Me.PreviousYearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousYearButton.Location = New System.Drawing.Point(200, 44)
        Me.PreviousYearButton.Name = "PreviousYearButton"
        Me.PreviousYearButton.Size = New System.Drawing.Size(41, 27)
        Me.PreviousYearButton.TabIndex = 10
        Me.PreviousYearButton.TabStop = False
        Me.PreviousYearButton.Text = "<"
        Me.ToolTip1.SetToolTip(Me.PreviousYearButton, "Previous Year")
        Me.PreviousYearButton.UseVisualStyleBackColor = True
        '
        'NextYearButton
        '
        Me.NextYearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextYearButton.Location = New System.Drawing.Point(309, 44)
        Me.NextYearButton.Name = "NextYearButton"
        Me.NextYearButton.Size = New System.Drawing.Size(41, 27)
        Me.NextYearButton.TabIndex = 11
        Me.NextYearButton.TabStop = False
        Me.NextYearButton.Text = ">"
        Me.ToolTip1.SetToolTip(Me.NextYearButton, "Next Year")
        Me.NextYearButton.UseVisualStyleBackColor = True
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(138, 3)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 118
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Officers")
        '
        'PicAdd
        '
        Me.PicAdd.Image = CType(resources.GetObject("PicAdd.Image"), System.Drawing.Image)
        Me.PicAdd.Location = New System.Drawing.Point(48, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 117
        Me.PicAdd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAdd, "Add New Officer")
        '
        'PicDelete
        '
        Me.PicDelete.Image = CType(resources.GetObject("PicDelete.Image"), System.Drawing.Image)
        Me.PicDelete.Location = New System.Drawing.Point(93, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 116
        Me.PicDelete.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicDelete, "Delete Selected Officer")
        '
        'PicSave
        '
        Me.PicSave.Image = CType(resources.GetObject("PicSave.Image"), System.Drawing.Image)
        Me.PicSave.Location = New System.Drawing.Point(3, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 115
        Me.PicSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicEditOfficerList
        '
        Me.PicEditOfficerList.Image = My.Resources.Resources.edit5
        Me.PicEditOfficerList.Location = New System.Drawing.Point(353, 70)
        Me.PicEditOfficerList.Name = "PicEditOfficerList"
        Me.PicEditOfficerList.Size = New System.Drawing.Size(24, 23)
        Me.PicEditOfficerList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicEditOfficerList.TabIndex = 122
        Me.PicEditOfficerList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEditOfficerList, "Edit Officer List")
        '
        'PicSaveEdit
        '
        Me.PicSaveEdit.Image = CType(resources.GetObject("PicSaveEdit.Image"), System.Drawing.Image)
        Me.PicSaveEdit.Location = New System.Drawing.Point(3, 29)
        Me.PicSaveEdit.Name = "PicSaveEdit"
        Me.PicSaveEdit.Size = New System.Drawing.Size(29, 25)
        Me.PicSaveEdit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSaveEdit.TabIndex = 123
        Me.PicSaveEdit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSaveEdit, "Save Changes")
        '
        'TblOfficerLinkDataGridView
        '
        Me.TblOfficerLinkDataGridView.AllowUserToAddRows = False
        Me.TblOfficerLinkDataGridView.AllowUserToDeleteRows = False
        Me.TblOfficerLinkDataGridView.AllowUserToResizeColumns = False
        Me.TblOfficerLinkDataGridView.AllowUserToResizeRows = False
        Me.TblOfficerLinkDataGridView.AutoGenerateColumns = False
        Me.TblOfficerLinkDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TblOfficerLinkDataGridView.ColumnHeadersHeight = 25
        Me.TblOfficerLinkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblOfficerLinkDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Position, Me.IDNumber, Me.LastName, Me.FirstName, Me.MI, Me.Suffix, Me.LOSAPpoints, Me.ElectedDate, Me.TermLength, Me.ElectedApointed, Me.OfficerCreditIDDataGridViewTextBoxColumn, Me.CustomersCustomerIDDataGridViewTextBoxColumn, Me.MemberInformationMemberIDDataGridViewTextBoxColumn, Me.OfficerListPositionIDDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.LOSAPpointsDataGridViewTextBoxColumn, Me.TermLengthDataGridViewTextBoxColumn, Me.ElectedApointedDataGridViewTextBoxColumn, Me.IDNumberDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.MIDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.EventTypeDataGridViewTextBoxColumn, Me.ElectedDateDataGridViewTextBoxColumn, Me.TermStartDateDataGridViewTextBoxColumn})
        Me.TblOfficerLinkDataGridView.DataSource = Me.OfficerCreditBindingSource
        Me.TblOfficerLinkDataGridView.Location = New System.Drawing.Point(12, 84)
        Me.TblOfficerLinkDataGridView.MultiSelect = False
        Me.TblOfficerLinkDataGridView.Name = "TblOfficerLinkDataGridView"
        Me.TblOfficerLinkDataGridView.ReadOnly = True
        Me.TblOfficerLinkDataGridView.RowHeadersVisible = False
        Me.TblOfficerLinkDataGridView.RowHeadersWidth = 25
        Me.TblOfficerLinkDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblOfficerLinkDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblOfficerLinkDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblOfficerLinkDataGridView.Size = New System.Drawing.Size(1275, 576)
        Me.TblOfficerLinkDataGridView.TabIndex = 1
        Me.TblOfficerLinkDataGridView.TabStop = False
        '
        'Position
        '
        Me.Position.DataPropertyName = "Position"
        Me.Position.HeaderText = "Position"
        Me.Position.Name = "Position"
        Me.Position.ReadOnly = True
        Me.Position.Width = 200
        '
        'IDNumber
        '
        Me.IDNumber.DataPropertyName = "IDNumber"
        Me.IDNumber.HeaderText = "ID"
        Me.IDNumber.Name = "IDNumber"
        Me.IDNumber.ReadOnly = True
        '
        'LastName
        '
        Me.LastName.DataPropertyName = "LastName"
        Me.LastName.HeaderText = "Last Name"
        Me.LastName.Name = "LastName"
        Me.LastName.ReadOnly = True
        Me.LastName.Width = 150
        '
        'FirstName
        '
        Me.FirstName.DataPropertyName = "FirstName"
        Me.FirstName.HeaderText = "First Name"
        Me.FirstName.Name = "FirstName"
        Me.FirstName.ReadOnly = True
        Me.FirstName.Width = 150
        '
        'MI
        '
        Me.MI.DataPropertyName = "MI"
        Me.MI.HeaderText = "MI"
        Me.MI.Name = "MI"
        Me.MI.ReadOnly = True
        Me.MI.Width = 50
        '
        'Suffix
        '
        Me.Suffix.DataPropertyName = "Suffix"
        Me.Suffix.HeaderText = "Suffix"
        Me.Suffix.MinimumWidth = 75
        Me.Suffix.Name = "Suffix"
        Me.Suffix.ReadOnly = True
        '
        'LOSAPpoints
        '
        Me.LOSAPpoints.DataPropertyName = "LOSAPpoints"
        DataGridViewCellStyle1.Format = "N1"
        DataGridViewCellStyle1.NullValue = "0"
        Me.LOSAPpoints.DefaultCellStyle = DataGridViewCellStyle1
        Me.LOSAPpoints.HeaderText = "Points"
        Me.LOSAPpoints.Name = "LOSAPpoints"
        Me.LOSAPpoints.ReadOnly = True
        '
        'ElectedDate
        '
        Me.ElectedDate.DataPropertyName = "ElectedDate"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ElectedDate.DefaultCellStyle = DataGridViewCellStyle2
        Me.ElectedDate.HeaderText = "Date"
        Me.ElectedDate.Name = "ElectedDate"
        Me.ElectedDate.ReadOnly = True
        Me.ElectedDate.Width = 120
        '
        'TermLength
        '
        Me.TermLength.DataPropertyName = "TermLength"
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = "0"
        Me.TermLength.DefaultCellStyle = DataGridViewCellStyle3
        Me.TermLength.HeaderText = "Term (years)"
        Me.TermLength.Name = "TermLength"
        Me.TermLength.ReadOnly = True
        Me.TermLength.Width = 120
        '
        'ElectedApointed
        '
        Me.ElectedApointed.DataPropertyName = "ElectedApointed"
        Me.ElectedApointed.HeaderText = "Elected / Apointed"
        Me.ElectedApointed.Name = "ElectedApointed"
        Me.ElectedApointed.ReadOnly = True
        Me.ElectedApointed.Width = 180
        '
        'OfficerCreditBindingSource
        '
        Me.OfficerCreditBindingSource.DataMember = "OfficerCredit"
        Me.OfficerCreditBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblOfficerYear
        '
        Me.lblOfficerYear.AutoSize = True
        Me.lblOfficerYear.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfficerYear.Location = New System.Drawing.Point(247, 43)
        Me.lblOfficerYear.Name = "lblOfficerYear"
        Me.lblOfficerYear.Size = New System.Drawing.Size(56, 25)
        Me.lblOfficerYear.TabIndex = 12
        Me.lblOfficerYear.Text = "2016"
        '
        'PositionComboBox
        '
        Me.PositionComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PositionComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PositionComboBox.FormattingEnabled = True
        Me.PositionComboBox.Location = New System.Drawing.Point(151, 70)
        Me.PositionComboBox.Name = "PositionComboBox"
        Me.PositionComboBox.Size = New System.Drawing.Size(196, 24)
        Me.PositionComboBox.TabIndex = 1
        '
        'ID_NumberComboBox
        '
        Me.ID_NumberComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ID_NumberComboBox.DropDownWidth = 300
        Me.ID_NumberComboBox.FormattingEnabled = True
        Me.ID_NumberComboBox.Location = New System.Drawing.Point(151, 100)
        Me.ID_NumberComboBox.Name = "ID_NumberComboBox"
        Me.ID_NumberComboBox.Size = New System.Drawing.Size(108, 24)
        Me.ID_NumberComboBox.TabIndex = 2
        '
        'Elected_DateDateTimePicker
        '
        Me.Elected_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Elected_DateDateTimePicker.Location = New System.Drawing.Point(151, 130)
        Me.Elected_DateDateTimePicker.Name = "Elected_DateDateTimePicker"
        Me.Elected_DateDateTimePicker.Size = New System.Drawing.Size(108, 23)
        Me.Elected_DateDateTimePicker.TabIndex = 3
        '
        'EditOfficersPanel
        '
        Me.EditOfficersPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EditOfficersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditOfficersPanel.Controls.Add(Me.Panel1)
        Me.EditOfficersPanel.Controls.Add(Me.PicSaveEdit)
        Me.EditOfficersPanel.Controls.Add(Me.ID_NumberComboBox)
        Me.EditOfficersPanel.Controls.Add(Me.PicEditOfficerList)
        Me.EditOfficersPanel.Controls.Add(Me.PositionComboBox)
        Me.EditOfficersPanel.Controls.Add(Elected_DateLabel)
        Me.EditOfficersPanel.Controls.Add(OfficesLabel)
        Me.EditOfficersPanel.Controls.Add(Me.Elected_DateDateTimePicker)
        Me.EditOfficersPanel.Controls.Add(ID_NumberLabel)
        Me.EditOfficersPanel.Location = New System.Drawing.Point(426, 274)
        Me.EditOfficersPanel.Name = "EditOfficersPanel"
        Me.EditOfficersPanel.Size = New System.Drawing.Size(401, 174)
        Me.EditOfficersPanel.TabIndex = 123
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.PicExit)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(-2, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 25)
        Me.Panel1.TabIndex = 124
        '
        'PicExit
        '
        Me.PicExit.Image = CType(resources.GetObject("PicExit.Image"), System.Drawing.Image)
        Me.PicExit.Location = New System.Drawing.Point(364, 0)
        Me.PicExit.Name = "PicExit"
        Me.PicExit.Size = New System.Drawing.Size(33, 22)
        Me.PicExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicExit.TabIndex = 126
        Me.PicExit.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Add - Edit Officers"
        '
        'CopyPreviousYearButton
        '
        Me.CopyPreviousYearButton.BackColor = System.Drawing.Color.LawnGreen
        Me.CopyPreviousYearButton.Location = New System.Drawing.Point(954, 40)
        Me.CopyPreviousYearButton.Name = "CopyPreviousYearButton"
        Me.CopyPreviousYearButton.Size = New System.Drawing.Size(182, 31)
        Me.CopyPreviousYearButton.TabIndex = 124
        Me.CopyPreviousYearButton.Text = "&Copy 2010 Officers to 2011"
        Me.CopyPreviousYearButton.UseVisualStyleBackColor = False
        '
        'PicOfficers
        '
        Me.PicOfficers.Image = My.Resources.Resources.officerBugles
        Me.PicOfficers.Location = New System.Drawing.Point(1163, 12)
        Me.PicOfficers.Name = "PicOfficers"
        Me.PicOfficers.Size = New System.Drawing.Size(62, 59)
        Me.PicOfficers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicOfficers.TabIndex = 125
        Me.PicOfficers.TabStop = False
        '
        'OfficersLabel
        '
        Me.OfficersLabel.AutoSize = True
        Me.OfficersLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfficersLabel.Location = New System.Drawing.Point(477, 3)
        Me.OfficersLabel.Name = "OfficersLabel"
        Me.OfficersLabel.Size = New System.Drawing.Size(179, 29)
        Me.OfficersLabel.TabIndex = 403
        Me.OfficersLabel.Text = "Elected Officers"
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(143, 39)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 416
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(96, 39)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(38, 13)
        Me.lblDelete.TabIndex = 415
        Me.lblDelete.Text = "Delete"
        Me.lblDelete.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(56, 39)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(26, 13)
        Me.lblAdd.TabIndex = 414
        Me.lblAdd.Text = "Add"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.BackColor = System.Drawing.Color.Transparent
        Me.lblSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Black
        Me.lblSave.Location = New System.Drawing.Point(9, 39)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 413
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerCreditBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(482, 616)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Customers_CustomerIDTextBox.TabIndex = 420
        '
        'OfficerList_PositionIDTextBox
        '
        Me.OfficerList_PositionIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerCreditBindingSource, "OfficerList_PositionID", True))
        Me.OfficerList_PositionIDTextBox.Location = New System.Drawing.Point(741, 619)
        Me.OfficerList_PositionIDTextBox.Name = "OfficerList_PositionIDTextBox"
        Me.OfficerList_PositionIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.OfficerList_PositionIDTextBox.TabIndex = 421
        '
        'MemberInformation_MemberIDTextBox
        '
        Me.MemberInformation_MemberIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerCreditBindingSource, "MemberInformation_MemberID", True))
        Me.MemberInformation_MemberIDTextBox.Location = New System.Drawing.Point(1104, 619)
        Me.MemberInformation_MemberIDTextBox.Name = "MemberInformation_MemberIDTextBox"
        Me.MemberInformation_MemberIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MemberInformation_MemberIDTextBox.TabIndex = 422
        '
        'OfficerCreditIDTextBox
        '
        Me.OfficerCreditIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerCreditBindingSource, "OfficerCreditID", True))
        Me.OfficerCreditIDTextBox.Location = New System.Drawing.Point(210, 621)
        Me.OfficerCreditIDTextBox.Name = "OfficerCreditIDTextBox"
        Me.OfficerCreditIDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.OfficerCreditIDTextBox.TabIndex = 425
        '
        'PositionTextBox
        '
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerCreditBindingSource, "Position", True))
        Me.PositionTextBox.Location = New System.Drawing.Point(275, 584)
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PositionTextBox.TabIndex = 426
        '
        'IDNumberTextBox
        '
        Me.IDNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OfficerCreditBindingSource, "IDNumber", True))
        Me.IDNumberTextBox.Location = New System.Drawing.Point(542, 584)
        Me.IDNumberTextBox.Name = "IDNumberTextBox"
        Me.IDNumberTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IDNumberTextBox.TabIndex = 427
        '
        'ElectedDateDateTimePicker
        '
        Me.ElectedDateDateTimePicker.DataBindings.Add("Value", Me.OfficerCreditBindingSource, "ElectedDate", True)
        Me.ElectedDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ElectedDateDateTimePicker.Location = New System.Drawing.Point(839, 577)
        Me.ElectedDateDateTimePicker.Name = "ElectedDateDateTimePicker"
        Me.ElectedDateDateTimePicker.Size = New System.Drawing.Size(100, 23)
        Me.ElectedDateDateTimePicker.TabIndex = 428
        '
        'OfficerCreditTableAdapter
        '
        Me.OfficerCreditTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ApparatusListTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusMaintTableAdapter = Nothing
        Me.TableAdapterManager.ApparatusTableAdapter = Nothing
        Me.TableAdapterManager.ApprovedByListTableAdapter = Nothing
        Me.TableAdapterManager.AttendanceTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.City_ZipCodeListTableAdapter = Nothing
        Me.TableAdapterManager.CivillianFireCasualtyTableAdapter = Nothing
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Nothing
        Me.TableAdapterManager.CurrentAlertsTableAdapter = Nothing
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.FireServiceCasualtyTableAdapter = Nothing
        Me.TableAdapterManager.FireStationTableAdapter = Nothing
        Me.TableAdapterManager.FuelUsageTableAdapter = Nothing
        Me.TableAdapterManager.Global_MessagesTableAdapter = Nothing
        Me.TableAdapterManager.HazMatLevelListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentDescriptionListTableAdapter = Nothing
        Me.TableAdapterManager.IncidentsTableAdapter = Nothing
        Me.TableAdapterManager.InstructorListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryListTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.JournalListTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.LosapReportCappedTableAdapter = Nothing
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
        Me.TableAdapterManager.MemberPointsReportTableAdapter = Nothing
        Me.TableAdapterManager.MemberQualificationsTableAdapter = Nothing
        Me.TableAdapterManager.ModelListTableAdapter = Nothing
        Me.TableAdapterManager.MutualAidListTableAdapter = Nothing
        Me.TableAdapterManager.OfficerListTableAdapter = Nothing
        Me.TableAdapterManager.PhysicalsTableAdapter = Nothing
        Me.TableAdapterManager.PossitionListTableAdapter = Nothing
        Me.TableAdapterManager.QualifiedToOperateListTableAdapter = Nothing
        Me.TableAdapterManager.RankListTableAdapter = Nothing
        Me.TableAdapterManager.RegisteredComputersTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaCylinderMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaMaskMaintTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackInventoryTableAdapter = Nothing
        Me.TableAdapterManager.ScbaPackMaintTableAdapter = Nothing
        Me.TableAdapterManager.SizeListTableAdapter = Nothing
        Me.TableAdapterManager.StationListTableAdapter = Nothing
        Me.TableAdapterManager.StreetNameListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingListTableAdapter = Nothing
        Me.TableAdapterManager.TrainingTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WaterUsageTableAdapter = Nothing
        Me.TableAdapterManager.WorkCompletedByListTableAdapter = Nothing
        '
        'OfficerCreditIDDataGridViewTextBoxColumn
        '
        Me.OfficerCreditIDDataGridViewTextBoxColumn.DataPropertyName = "OfficerCreditID"
        Me.OfficerCreditIDDataGridViewTextBoxColumn.HeaderText = "OfficerCreditID"
        Me.OfficerCreditIDDataGridViewTextBoxColumn.Name = "OfficerCreditIDDataGridViewTextBoxColumn"
        Me.OfficerCreditIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomersCustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.DataPropertyName = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.HeaderText = "Customers_CustomerID"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.Name = "CustomersCustomerIDDataGridViewTextBoxColumn"
        Me.CustomersCustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MemberInformationMemberIDDataGridViewTextBoxColumn
        '
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.DataPropertyName = "MemberInformation_MemberID"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.HeaderText = "MemberInformation_MemberID"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.Name = "MemberInformationMemberIDDataGridViewTextBoxColumn"
        Me.MemberInformationMemberIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OfficerListPositionIDDataGridViewTextBoxColumn
        '
        Me.OfficerListPositionIDDataGridViewTextBoxColumn.DataPropertyName = "OfficerList_PositionID"
        Me.OfficerListPositionIDDataGridViewTextBoxColumn.HeaderText = "OfficerList_PositionID"
        Me.OfficerListPositionIDDataGridViewTextBoxColumn.Name = "OfficerListPositionIDDataGridViewTextBoxColumn"
        Me.OfficerListPositionIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        Me.PositionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LOSAPpointsDataGridViewTextBoxColumn
        '
        Me.LOSAPpointsDataGridViewTextBoxColumn.DataPropertyName = "LOSAPpoints"
        Me.LOSAPpointsDataGridViewTextBoxColumn.HeaderText = "LOSAPpoints"
        Me.LOSAPpointsDataGridViewTextBoxColumn.Name = "LOSAPpointsDataGridViewTextBoxColumn"
        Me.LOSAPpointsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TermLengthDataGridViewTextBoxColumn
        '
        Me.TermLengthDataGridViewTextBoxColumn.DataPropertyName = "TermLength"
        Me.TermLengthDataGridViewTextBoxColumn.HeaderText = "TermLength"
        Me.TermLengthDataGridViewTextBoxColumn.Name = "TermLengthDataGridViewTextBoxColumn"
        Me.TermLengthDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ElectedApointedDataGridViewTextBoxColumn
        '
        Me.ElectedApointedDataGridViewTextBoxColumn.DataPropertyName = "ElectedApointed"
        Me.ElectedApointedDataGridViewTextBoxColumn.HeaderText = "ElectedApointed"
        Me.ElectedApointedDataGridViewTextBoxColumn.Name = "ElectedApointedDataGridViewTextBoxColumn"
        Me.ElectedApointedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDNumberDataGridViewTextBoxColumn
        '
        Me.IDNumberDataGridViewTextBoxColumn.DataPropertyName = "IDNumber"
        Me.IDNumberDataGridViewTextBoxColumn.HeaderText = "IDNumber"
        Me.IDNumberDataGridViewTextBoxColumn.Name = "IDNumberDataGridViewTextBoxColumn"
        Me.IDNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MIDataGridViewTextBoxColumn
        '
        Me.MIDataGridViewTextBoxColumn.DataPropertyName = "MI"
        Me.MIDataGridViewTextBoxColumn.HeaderText = "MI"
        Me.MIDataGridViewTextBoxColumn.Name = "MIDataGridViewTextBoxColumn"
        Me.MIDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.HeaderText = "Suffix"
        Me.SuffixDataGridViewTextBoxColumn.Name = "SuffixDataGridViewTextBoxColumn"
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EventTypeDataGridViewTextBoxColumn
        '
        Me.EventTypeDataGridViewTextBoxColumn.DataPropertyName = "EventType"
        Me.EventTypeDataGridViewTextBoxColumn.HeaderText = "EventType"
        Me.EventTypeDataGridViewTextBoxColumn.Name = "EventTypeDataGridViewTextBoxColumn"
        Me.EventTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ElectedDateDataGridViewTextBoxColumn
        '
        Me.ElectedDateDataGridViewTextBoxColumn.DataPropertyName = "ElectedDate"
        Me.ElectedDateDataGridViewTextBoxColumn.HeaderText = "ElectedDate"
        Me.ElectedDateDataGridViewTextBoxColumn.Name = "ElectedDateDataGridViewTextBoxColumn"
        Me.ElectedDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TermStartDateDataGridViewTextBoxColumn
        '
        Me.TermStartDateDataGridViewTextBoxColumn.DataPropertyName = "TermStartDate"
        Me.TermStartDateDataGridViewTextBoxColumn.HeaderText = "TermStartDate"
        Me.TermStartDateDataGridViewTextBoxColumn.Name = "TermStartDateDataGridViewTextBoxColumn"
        Me.TermStartDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'frmOfficers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1300, 672)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.OfficersLabel)
        Me.Controls.Add(Me.PicOfficers)
        Me.Controls.Add(Me.CopyPreviousYearButton)
        Me.Controls.Add(Me.EditOfficersPanel)
        Me.Controls.Add(Me.lblOfficerYear)
        Me.Controls.Add(Me.PreviousYearButton)
        Me.Controls.Add(Me.NextYearButton)
        Me.Controls.Add(Me.TblOfficerLinkDataGridView)
        Me.Controls.Add(ElectedDateLabel)
        Me.Controls.Add(Me.ElectedDateDateTimePicker)
        Me.Controls.Add(IDNumberLabel)
        Me.Controls.Add(Me.IDNumberTextBox)
        Me.Controls.Add(PositionLabel)
        Me.Controls.Add(Me.PositionTextBox)
        Me.Controls.Add(OfficerList_PositionIDLabel)
        Me.Controls.Add(Me.OfficerList_PositionIDTextBox)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(MemberInformation_MemberIDLabel)
        Me.Controls.Add(Me.MemberInformation_MemberIDTextBox)
        Me.Controls.Add(OfficerCreditIDLabel)
        Me.Controls.Add(Me.OfficerCreditIDTextBox)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOfficers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elected Officers"
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicEditOfficerList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSaveEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOfficerLinkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficerCreditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditOfficersPanel.ResumeLayout(False)
        Me.EditOfficersPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOfficers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TblOfficerLinkDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PreviousYearButton As System.Windows.Forms.Button
    Friend WithEvents NextYearButton As System.Windows.Forms.Button
    Friend WithEvents lblOfficerYear As System.Windows.Forms.Label
    Friend WithEvents PicPrint As System.Windows.Forms.PictureBox
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents PositionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ID_NumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Elected_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PicEditOfficerList As System.Windows.Forms.PictureBox
    Friend WithEvents EditOfficersPanel As System.Windows.Forms.Panel
    Friend WithEvents PicSaveEdit As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CopyPreviousYearButton As System.Windows.Forms.Button
    Friend WithEvents PicOfficers As System.Windows.Forms.PictureBox
    Friend WithEvents PicExit As System.Windows.Forms.PictureBox
    Friend WithEvents OfficersLabel As System.Windows.Forms.Label
    Friend WithEvents lblPrint As System.Windows.Forms.Label
    Friend WithEvents lblDelete As System.Windows.Forms.Label
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents OfficerCreditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OfficerCreditTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.OfficerCreditTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Customers_CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficerList_PositionIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberInformation_MemberIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficerCreditIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ElectedDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Position As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Suffix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOSAPpoints As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElectedDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TermLength As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElectedApointed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OfficerCreditIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomersCustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberInformationMemberIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OfficerListPositionIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOSAPpointsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TermLengthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElectedApointedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SuffixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EventTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElectedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TermStartDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
