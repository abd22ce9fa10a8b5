<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContacts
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
        Dim Customers_CustomerIDLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContacts))
        Me.PicContacts = New System.Windows.Forms.PictureBox()
        Me.PicAdd = New System.Windows.Forms.PictureBox()
        Me.PicDelete = New System.Windows.Forms.PictureBox()
        Me.PicSave = New System.Windows.Forms.PictureBox()
        Me.PicPrint = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.ContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDemonDataSet = New Data_Demon.DataDemonDataSet()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.lblSelectContact = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.MaskedTextBox()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.lblCell = New System.Windows.Forms.Label()
        Me.txtCell = New System.Windows.Forms.MaskedTextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.lblServices = New System.Windows.Forms.Label()
        Me.txtCompanyServices = New System.Windows.Forms.TextBox()
        Me.lblCompanyPhone = New System.Windows.Forms.Label()
        Me.txtCompanyPhone = New System.Windows.Forms.MaskedTextBox()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtCompanyFax = New System.Windows.Forms.MaskedTextBox()
        Me.lblWebsite = New System.Windows.Forms.Label()
        Me.txtCompanyWebsite = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.txtCompanyAddress = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.TblContactsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContactLastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactFirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactsLabel = New System.Windows.Forms.Label()
        Me.lblPrint = New System.Windows.Forms.Label()
        Me.lblDelete = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.ContactsTableAdapter = New Data_Demon.DataDemonDataSetTableAdapters.ContactsTableAdapter()
        Me.TableAdapterManager = New Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager()
        Me.Customers_CustomerIDTextBox = New System.Windows.Forms.TextBox()
        Customers_CustomerIDLabel = New System.Windows.Forms.Label()
        CType(Me.PicContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblContactsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Customers_CustomerIDLabel
        '
        Customers_CustomerIDLabel.AutoSize = True
        Customers_CustomerIDLabel.Location = New System.Drawing.Point(213, 492)
        Customers_CustomerIDLabel.Name = "Customers_CustomerIDLabel"
        Customers_CustomerIDLabel.Size = New System.Drawing.Size(120, 13)
        Customers_CustomerIDLabel.TabIndex = 416
        Customers_CustomerIDLabel.Text = "Customers Customer ID:"
        '
        'PicContacts
        '
        Me.PicContacts.Image = My.Resources.Resources.contact
        Me.PicContacts.Location = New System.Drawing.Point(827, 26)
        Me.PicContacts.Name = "PicContacts"
        Me.PicContacts.Size = New System.Drawing.Size(112, 91)
        Me.PicContacts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicContacts.TabIndex = 0
        Me.PicContacts.TabStop = False
        '
        'PicAdd
        '
        Me.PicAdd.Image = My.Resources.Resources.clone
        Me.PicAdd.Location = New System.Drawing.Point(48, 3)
        Me.PicAdd.Name = "PicAdd"
        Me.PicAdd.Size = New System.Drawing.Size(39, 35)
        Me.PicAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAdd.TabIndex = 66
        Me.PicAdd.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicAdd, "Add New Contact")
        '
        'PicDelete
        '
        Me.PicDelete.Image = My.Resources.Resources.delete
        Me.PicDelete.Location = New System.Drawing.Point(93, 3)
        Me.PicDelete.Name = "PicDelete"
        Me.PicDelete.Size = New System.Drawing.Size(39, 35)
        Me.PicDelete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDelete.TabIndex = 65
        Me.PicDelete.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicDelete, "Delete Selected Contact")
        '
        'PicSave
        '
        Me.PicSave.Image = My.Resources.Resources.FloppyDisk
        Me.PicSave.Location = New System.Drawing.Point(3, 3)
        Me.PicSave.Name = "PicSave"
        Me.PicSave.Size = New System.Drawing.Size(39, 35)
        Me.PicSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSave.TabIndex = 64
        Me.PicSave.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicSave, "Save Changes")
        '
        'PicPrint
        '
        Me.PicPrint.Image = My.Resources.Resources.Printer
        Me.PicPrint.Location = New System.Drawing.Point(138, 3)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(39, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 67
        Me.PicPrint.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrint, "Print Contact")
        Me.PicPrint.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(533, -17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 16)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "   View    Edit                                       "
        Me.Label1.UseMnemonic = False
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.Location = New System.Drawing.Point(578, 58)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(75, 16)
        Me.lblFirstName.TabIndex = 106
        Me.lblFirstName.Text = "First Name:"
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastName.Location = New System.Drawing.Point(580, 29)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(73, 16)
        Me.lblLastName.TabIndex = 105
        Me.lblLastName.Text = "Last Name:"
        '
        'txtFirstName
        '
        Me.txtFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ContactFirstName", True))
        Me.txtFirstName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstName.Location = New System.Drawing.Point(659, 55)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(143, 23)
        Me.txtFirstName.TabIndex = 2
        '
        'ContactsBindingSource
        '
        Me.ContactsBindingSource.DataMember = "Contacts"
        Me.ContactsBindingSource.DataSource = Me.DataDemonDataSet
        '
        'DataDemonDataSet
        '
        Me.DataDemonDataSet.DataSetName = "DataDemonDataSet"
        Me.DataDemonDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtLastName
        '
        Me.txtLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ContactLastName", True))
        Me.txtLastName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastName.Location = New System.Drawing.Point(659, 26)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(143, 23)
        Me.txtLastName.TabIndex = 1
        '
        'lblSelectContact
        '
        Me.lblSelectContact.AutoSize = True
        Me.lblSelectContact.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectContact.Location = New System.Drawing.Point(23, 74)
        Me.lblSelectContact.Name = "lblSelectContact"
        Me.lblSelectContact.Size = New System.Drawing.Size(128, 16)
        Me.lblSelectContact.TabIndex = 108
        Me.lblSelectContact.Text = "Select contact to edit"
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ContactPhone", True))
        Me.txtPhone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone.Location = New System.Drawing.Point(659, 85)
        Me.txtPhone.Mask = "(999) 000-0000"
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(143, 23)
        Me.txtPhone.TabIndex = 3
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.Location = New System.Drawing.Point(605, 88)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(48, 16)
        Me.lblPhone.TabIndex = 110
        Me.lblPhone.Text = "Phone:"
        '
        'lblCell
        '
        Me.lblCell.AutoSize = True
        Me.lblCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCell.Location = New System.Drawing.Point(619, 117)
        Me.lblCell.Name = "lblCell"
        Me.lblCell.Size = New System.Drawing.Size(34, 16)
        Me.lblCell.TabIndex = 112
        Me.lblCell.Text = "Cell:"
        '
        'txtCell
        '
        Me.txtCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ContactCellPhone", True))
        Me.txtCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCell.Location = New System.Drawing.Point(659, 114)
        Me.txtCell.Mask = "(999) 000-0000"
        Me.txtCell.Name = "txtCell"
        Me.txtCell.Size = New System.Drawing.Size(143, 23)
        Me.txtCell.TabIndex = 4
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(609, 146)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(44, 16)
        Me.lblEmail.TabIndex = 114
        Me.lblEmail.Text = "Email:"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "ContactEmailAddress", True))
        Me.txtEmailAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailAddress.ForeColor = System.Drawing.Color.Blue
        Me.txtEmailAddress.Location = New System.Drawing.Point(659, 143)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(280, 23)
        Me.txtEmailAddress.TabIndex = 5
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.Location = New System.Drawing.Point(587, 220)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(66, 16)
        Me.lblCompany.TabIndex = 116
        Me.lblCompany.Text = "Company:"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "CompanyName", True))
        Me.txtCompanyName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(659, 217)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(280, 23)
        Me.txtCompanyName.TabIndex = 6
        '
        'lblServices
        '
        Me.lblServices.AutoSize = True
        Me.lblServices.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServices.Location = New System.Drawing.Point(534, 249)
        Me.lblServices.Name = "lblServices"
        Me.lblServices.Size = New System.Drawing.Size(118, 16)
        Me.lblServices.TabIndex = 118
        Me.lblServices.Text = "Company Services:"
        '
        'txtCompanyServices
        '
        Me.txtCompanyServices.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "CompanyServices", True))
        Me.txtCompanyServices.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyServices.Location = New System.Drawing.Point(659, 246)
        Me.txtCompanyServices.Name = "txtCompanyServices"
        Me.txtCompanyServices.Size = New System.Drawing.Size(280, 23)
        Me.txtCompanyServices.TabIndex = 7
        '
        'lblCompanyPhone
        '
        Me.lblCompanyPhone.AutoSize = True
        Me.lblCompanyPhone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyPhone.Location = New System.Drawing.Point(605, 278)
        Me.lblCompanyPhone.Name = "lblCompanyPhone"
        Me.lblCompanyPhone.Size = New System.Drawing.Size(48, 16)
        Me.lblCompanyPhone.TabIndex = 120
        Me.lblCompanyPhone.Text = "Phone:"
        '
        'txtCompanyPhone
        '
        Me.txtCompanyPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "CompanyPhone", True))
        Me.txtCompanyPhone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyPhone.Location = New System.Drawing.Point(659, 275)
        Me.txtCompanyPhone.Mask = "(999) 000-0000"
        Me.txtCompanyPhone.Name = "txtCompanyPhone"
        Me.txtCompanyPhone.Size = New System.Drawing.Size(143, 23)
        Me.txtCompanyPhone.TabIndex = 8
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(620, 307)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(33, 16)
        Me.lblFax.TabIndex = 122
        Me.lblFax.Text = "Fax:"
        '
        'txtCompanyFax
        '
        Me.txtCompanyFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "CompanyFax", True))
        Me.txtCompanyFax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyFax.Location = New System.Drawing.Point(659, 304)
        Me.txtCompanyFax.Mask = "(999) 000-0000"
        Me.txtCompanyFax.Name = "txtCompanyFax"
        Me.txtCompanyFax.Size = New System.Drawing.Size(143, 23)
        Me.txtCompanyFax.TabIndex = 9
        '
        'lblWebsite
        '
        Me.lblWebsite.AutoSize = True
        Me.lblWebsite.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.Location = New System.Drawing.Point(593, 336)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(59, 16)
        Me.lblWebsite.TabIndex = 124
        Me.lblWebsite.Text = "Website:"
        '
        'txtCompanyWebsite
        '
        Me.txtCompanyWebsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "CompanyWebsite", True))
        Me.txtCompanyWebsite.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyWebsite.ForeColor = System.Drawing.Color.Blue
        Me.txtCompanyWebsite.Location = New System.Drawing.Point(659, 333)
        Me.txtCompanyWebsite.Name = "txtCompanyWebsite"
        Me.txtCompanyWebsite.Size = New System.Drawing.Size(280, 23)
        Me.txtCompanyWebsite.TabIndex = 10
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(594, 362)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(59, 16)
        Me.lblAddress.TabIndex = 126
        Me.lblAddress.Text = "Address:"
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Address", True))
        Me.txtCompanyAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyAddress.Location = New System.Drawing.Point(659, 362)
        Me.txtCompanyAddress.Multiline = True
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.Size = New System.Drawing.Size(280, 65)
        Me.txtCompanyAddress.TabIndex = 11
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes.Location = New System.Drawing.Point(607, 433)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(45, 16)
        Me.lblNotes.TabIndex = 128
        Me.lblNotes.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Notes", True))
        Me.txtNotes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.Location = New System.Drawing.Point(659, 433)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(280, 107)
        Me.txtNotes.TabIndex = 12
        '
        'TblContactsDataGridView
        '
        Me.TblContactsDataGridView.AllowUserToAddRows = False
        Me.TblContactsDataGridView.AllowUserToDeleteRows = False
        Me.TblContactsDataGridView.AutoGenerateColumns = False
        Me.TblContactsDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblContactsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblContactsDataGridView.ColumnHeadersHeight = 25
        Me.TblContactsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TblContactsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContactLastNameDataGridViewTextBoxColumn, Me.ContactFirstNameDataGridViewTextBoxColumn, Me.CompanyNameDataGridViewTextBoxColumn})
        Me.TblContactsDataGridView.DataSource = Me.ContactsBindingSource
        Me.TblContactsDataGridView.Location = New System.Drawing.Point(23, 93)
        Me.TblContactsDataGridView.MultiSelect = False
        Me.TblContactsDataGridView.Name = "TblContactsDataGridView"
        Me.TblContactsDataGridView.ReadOnly = True
        Me.TblContactsDataGridView.RowHeadersVisible = False
        Me.TblContactsDataGridView.RowHeadersWidth = 25
        Me.TblContactsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblContactsDataGridView.RowTemplate.ReadOnly = True
        Me.TblContactsDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblContactsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblContactsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblContactsDataGridView.Size = New System.Drawing.Size(465, 447)
        Me.TblContactsDataGridView.TabIndex = 0
        '
        'ContactLastNameDataGridViewTextBoxColumn
        '
        Me.ContactLastNameDataGridViewTextBoxColumn.DataPropertyName = "ContactLastName"
        Me.ContactLastNameDataGridViewTextBoxColumn.HeaderText = "Last Name"
        Me.ContactLastNameDataGridViewTextBoxColumn.Name = "ContactLastNameDataGridViewTextBoxColumn"
        Me.ContactLastNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContactLastNameDataGridViewTextBoxColumn.Width = 120
        '
        'ContactFirstNameDataGridViewTextBoxColumn
        '
        Me.ContactFirstNameDataGridViewTextBoxColumn.DataPropertyName = "ContactFirstName"
        Me.ContactFirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.ContactFirstNameDataGridViewTextBoxColumn.Name = "ContactFirstNameDataGridViewTextBoxColumn"
        Me.ContactFirstNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContactFirstNameDataGridViewTextBoxColumn.Width = 120
        '
        'CompanyNameDataGridViewTextBoxColumn
        '
        Me.CompanyNameDataGridViewTextBoxColumn.DataPropertyName = "CompanyName"
        Me.CompanyNameDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.CompanyNameDataGridViewTextBoxColumn.Name = "CompanyNameDataGridViewTextBoxColumn"
        Me.CompanyNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompanyNameDataGridViewTextBoxColumn.Width = 220
        '
        'ContactsLabel
        '
        Me.ContactsLabel.AutoSize = True
        Me.ContactsLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactsLabel.Location = New System.Drawing.Point(399, 3)
        Me.ContactsLabel.Name = "ContactsLabel"
        Me.ContactsLabel.Size = New System.Drawing.Size(104, 29)
        Me.ContactsLabel.TabIndex = 402
        Me.ContactsLabel.Text = "Contacts"
        '
        'lblPrint
        '
        Me.lblPrint.AutoSize = True
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.Color.Black
        Me.lblPrint.Location = New System.Drawing.Point(141, 39)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.Size = New System.Drawing.Size(29, 13)
        Me.lblPrint.TabIndex = 416
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPrint.Visible = False
        '
        'lblDelete
        '
        Me.lblDelete.AutoSize = True
        Me.lblDelete.BackColor = System.Drawing.Color.Transparent
        Me.lblDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelete.ForeColor = System.Drawing.Color.Black
        Me.lblDelete.Location = New System.Drawing.Point(94, 39)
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
        Me.lblAdd.Location = New System.Drawing.Point(54, 39)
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
        Me.lblSave.Location = New System.Drawing.Point(7, 39)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(31, 13)
        Me.lblSave.TabIndex = 413
        Me.lblSave.Text = "Save"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ContactsTableAdapter
        '
        Me.ContactsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.CommentsListTableAdapter = Nothing
        Me.TableAdapterManager.CompartmentListTableAdapter = Nothing
        Me.TableAdapterManager.ContactsTableAdapter = Me.ContactsTableAdapter
        Me.TableAdapterManager.DeletedRecordsTableAdapter = Nothing
        Me.TableAdapterManager.DrivingHoursTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentLocationsTableAdapter = Nothing
        Me.TableAdapterManager.EquipmentMaintTableAdapter = Nothing
        Me.TableAdapterManager.EventDescriptionListTableAdapter = Nothing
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
        Me.TableAdapterManager.MaintenanceListTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerListTableAdapter = Nothing
        Me.TableAdapterManager.MaskFitTestTableAdapter = Nothing
        Me.TableAdapterManager.MaxLosapCreditTableAdapter = Nothing
        Me.TableAdapterManager.MemberInformationTableAdapter = Nothing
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
        'Customers_CustomerIDTextBox
        '
        Me.Customers_CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Customers_CustomerID", True))
        Me.Customers_CustomerIDTextBox.Location = New System.Drawing.Point(339, 489)
        Me.Customers_CustomerIDTextBox.Name = "Customers_CustomerIDTextBox"
        Me.Customers_CustomerIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Customers_CustomerIDTextBox.TabIndex = 417
        '
        'frmContacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(960, 564)
        Me.Controls.Add(Me.TblContactsDataGridView)
        Me.Controls.Add(Customers_CustomerIDLabel)
        Me.Controls.Add(Me.Customers_CustomerIDTextBox)
        Me.Controls.Add(Me.PicPrint)
        Me.Controls.Add(Me.PicAdd)
        Me.Controls.Add(Me.PicDelete)
        Me.Controls.Add(Me.PicSave)
        Me.Controls.Add(Me.lblPrint)
        Me.Controls.Add(Me.lblDelete)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.ContactsLabel)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtCompanyAddress)
        Me.Controls.Add(Me.lblWebsite)
        Me.Controls.Add(Me.txtCompanyWebsite)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.txtCompanyFax)
        Me.Controls.Add(Me.lblCompanyPhone)
        Me.Controls.Add(Me.txtCompanyPhone)
        Me.Controls.Add(Me.lblServices)
        Me.Controls.Add(Me.txtCompanyServices)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtEmailAddress)
        Me.Controls.Add(Me.lblCell)
        Me.Controls.Add(Me.txtCell)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblSelectContact)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.PicContacts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contacts"
        CType(Me.PicContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDemonDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblContactsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicContacts As System.Windows.Forms.PictureBox
    Friend WithEvents PicAdd As System.Windows.Forms.PictureBox
    Friend WithEvents PicDelete As System.Windows.Forms.PictureBox
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents PicPrint As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As Label
    Friend WithEvents lblLastName As Label
    Friend WithEvents txtFirstName As TextBox
    Friend WithEvents txtLastName As TextBox
    Friend WithEvents lblSelectContact As Label
    Friend WithEvents txtPhone As MaskedTextBox
    Friend WithEvents lblPhone As Label
    Friend WithEvents lblCell As Label
    Friend WithEvents txtCell As MaskedTextBox
    Friend WithEvents lblEmail As Label
    Friend WithEvents txtEmailAddress As TextBox
    Friend WithEvents lblCompany As Label
    Friend WithEvents txtCompanyName As TextBox
    Friend WithEvents lblServices As Label
    Friend WithEvents txtCompanyServices As TextBox
    Friend WithEvents lblCompanyPhone As Label
    Friend WithEvents txtCompanyPhone As MaskedTextBox
    Friend WithEvents lblFax As Label
    Friend WithEvents txtCompanyFax As MaskedTextBox
    Friend WithEvents lblWebsite As Label
    Friend WithEvents txtCompanyWebsite As TextBox
    Friend WithEvents lblAddress As Label
    Friend WithEvents txtCompanyAddress As TextBox
    Friend WithEvents lblNotes As Label
    Friend WithEvents txtNotes As TextBox
    Friend WithEvents TblContactsDataGridView As DataGridView
    Friend WithEvents ContactsLabel As Label
    Friend WithEvents lblPrint As Label
    Friend WithEvents lblDelete As Label
    Friend WithEvents lblAdd As Label
    Friend WithEvents lblSave As Label
    Friend WithEvents DataDemonDataSet As DataDemonDataSet
    Friend WithEvents ContactsBindingSource As BindingSource
    Friend WithEvents ContactsTableAdapter As DataDemonDataSetTableAdapters.ContactsTableAdapter
    Friend WithEvents TableAdapterManager As DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ContactLastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ContactFirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CompanyNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
End Class
