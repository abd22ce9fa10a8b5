<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindInventoryItem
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
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Expiration_DateLabel As System.Windows.Forms.Label
        Dim Date_ManufacturedLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim Inservice_DateLabel As System.Windows.Forms.Label
        Dim Serial_NumberLabel As System.Windows.Forms.Label
        Dim Model_NumberLabel As System.Windows.Forms.Label
        Dim ManufactureLabel As System.Windows.Forms.Label
        Dim Inventory_NumberLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Inventory_ItemLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindInventoryItem))
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.lblCompartment = New System.Windows.Forms.Label()
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryNumberTextBox = New System.Windows.Forms.TextBox()
        Me.ExpirationDateTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.CompartmentTextBox = New System.Windows.Forms.TextBox()
        Me.ManufactureTextBox = New System.Windows.Forms.TextBox()
        Me.ModelTextBox = New System.Windows.Forms.TextBox()
        Me.SizeTextBox = New System.Windows.Forms.TextBox()
        Me.FocusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.ItemTextBox = New System.Windows.Forms.TextBox()
        Me.DateManufacturedTextBox = New System.Windows.Forms.TextBox()
        Me.InserviceDateTextBox = New System.Windows.Forms.TextBox()
        NotesLabel = New System.Windows.Forms.Label()
        Expiration_DateLabel = New System.Windows.Forms.Label()
        Date_ManufacturedLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        Inservice_DateLabel = New System.Windows.Forms.Label()
        Serial_NumberLabel = New System.Windows.Forms.Label()
        Model_NumberLabel = New System.Windows.Forms.Label()
        ManufactureLabel = New System.Windows.Forms.Label()
        Inventory_NumberLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Inventory_ItemLabel1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.ForeColor = System.Drawing.Color.Black
        NotesLabel.Location = New System.Drawing.Point(118, 499)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(74, 16)
        NotesLabel.TabIndex = 466
        NotesLabel.Text = "Comments:"
        '
        'Expiration_DateLabel
        '
        Expiration_DateLabel.AutoSize = True
        Expiration_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Expiration_DateLabel.ForeColor = System.Drawing.Color.Black
        Expiration_DateLabel.Location = New System.Drawing.Point(95, 441)
        Expiration_DateLabel.Name = "Expiration_DateLabel"
        Expiration_DateLabel.Size = New System.Drawing.Size(99, 16)
        Expiration_DateLabel.TabIndex = 457
        Expiration_DateLabel.Text = "Expiration Date:"
        '
        'Date_ManufacturedLabel
        '
        Date_ManufacturedLabel.AutoSize = True
        Date_ManufacturedLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Date_ManufacturedLabel.ForeColor = System.Drawing.Color.Black
        Date_ManufacturedLabel.Location = New System.Drawing.Point(71, 383)
        Date_ManufacturedLabel.Name = "Date_ManufacturedLabel"
        Date_ManufacturedLabel.Size = New System.Drawing.Size(121, 16)
        Date_ManufacturedLabel.TabIndex = 456
        Date_ManufacturedLabel.Text = "Date Manufactured:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SizeLabel.Location = New System.Drawing.Point(159, 321)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(37, 16)
        SizeLabel.TabIndex = 454
        SizeLabel.Text = "Size:"
        '
        'Inservice_DateLabel
        '
        Inservice_DateLabel.AutoSize = True
        Inservice_DateLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Inservice_DateLabel.ForeColor = System.Drawing.Color.Black
        Inservice_DateLabel.Location = New System.Drawing.Point(100, 411)
        Inservice_DateLabel.Name = "Inservice_DateLabel"
        Inservice_DateLabel.Size = New System.Drawing.Size(94, 16)
        Inservice_DateLabel.TabIndex = 453
        Inservice_DateLabel.Text = "Inservice Date:"
        '
        'Serial_NumberLabel
        '
        Serial_NumberLabel.AutoSize = True
        Serial_NumberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Serial_NumberLabel.ForeColor = System.Drawing.Color.Black
        Serial_NumberLabel.Location = New System.Drawing.Point(101, 292)
        Serial_NumberLabel.Name = "Serial_NumberLabel"
        Serial_NumberLabel.Size = New System.Drawing.Size(95, 16)
        Serial_NumberLabel.TabIndex = 451
        Serial_NumberLabel.Text = "Serial Number:"
        '
        'Model_NumberLabel
        '
        Model_NumberLabel.AutoSize = True
        Model_NumberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Model_NumberLabel.ForeColor = System.Drawing.Color.Black
        Model_NumberLabel.Location = New System.Drawing.Point(147, 262)
        Model_NumberLabel.Name = "Model_NumberLabel"
        Model_NumberLabel.Size = New System.Drawing.Size(47, 16)
        Model_NumberLabel.TabIndex = 449
        Model_NumberLabel.Text = "Model:"
        '
        'ManufactureLabel
        '
        ManufactureLabel.AutoSize = True
        ManufactureLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ManufactureLabel.ForeColor = System.Drawing.Color.Black
        ManufactureLabel.Location = New System.Drawing.Point(113, 232)
        ManufactureLabel.Name = "ManufactureLabel"
        ManufactureLabel.Size = New System.Drawing.Size(84, 16)
        ManufactureLabel.TabIndex = 447
        ManufactureLabel.Text = "Manufacture:"
        '
        'Inventory_NumberLabel
        '
        Inventory_NumberLabel.AutoSize = True
        Inventory_NumberLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Inventory_NumberLabel.ForeColor = System.Drawing.Color.Black
        Inventory_NumberLabel.Location = New System.Drawing.Point(25, 113)
        Inventory_NumberLabel.Name = "Inventory_NumberLabel"
        Inventory_NumberLabel.Size = New System.Drawing.Size(174, 16)
        Inventory_NumberLabel.TabIndex = 441
        Inventory_NumberLabel.Text = "Inventory Number / Barcode:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(24, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(168, 16)
        Label2.TabIndex = 441
        Label2.Text = "Search Number or Barcode:"
        '
        'Inventory_ItemLabel1
        '
        Inventory_ItemLabel1.AutoSize = True
        Inventory_ItemLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Inventory_ItemLabel1.ForeColor = System.Drawing.Color.Black
        Inventory_ItemLabel1.Location = New System.Drawing.Point(103, 145)
        Inventory_ItemLabel1.Name = "Inventory_ItemLabel1"
        Inventory_ItemLabel1.Size = New System.Drawing.Size(96, 16)
        Inventory_ItemLabel1.TabIndex = 471
        Inventory_ItemLabel1.Text = "Inventory Item:"
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsTextBox.ForeColor = System.Drawing.Color.Black
        Me.CommentsTextBox.Location = New System.Drawing.Point(205, 499)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(320, 69)
        Me.CommentsTextBox.TabIndex = 467
        Me.CommentsTextBox.TabStop = False
        '
        'lblCompartment
        '
        Me.lblCompartment.AutoSize = True
        Me.lblCompartment.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompartment.ForeColor = System.Drawing.Color.Black
        Me.lblCompartment.Location = New System.Drawing.Point(108, 204)
        Me.lblCompartment.Name = "lblCompartment"
        Me.lblCompartment.Size = New System.Drawing.Size(91, 16)
        Me.lblCompartment.TabIndex = 459
        Me.lblCompartment.Text = "Compartment:"
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumberTextBox.ForeColor = System.Drawing.Color.Black
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(205, 289)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(318, 23)
        Me.SerialNumberTextBox.TabIndex = 442
        Me.SerialNumberTextBox.TabStop = False
        '
        'InventoryNumberTextBox
        '
        Me.InventoryNumberTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryNumberTextBox.ForeColor = System.Drawing.Color.Black
        Me.InventoryNumberTextBox.Location = New System.Drawing.Point(203, 110)
        Me.InventoryNumberTextBox.Name = "InventoryNumberTextBox"
        Me.InventoryNumberTextBox.Size = New System.Drawing.Size(320, 23)
        Me.InventoryNumberTextBox.TabIndex = 437
        '
        'ExpirationDateTextBox
        '
        Me.ExpirationDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.ExpirationDateTextBox.Location = New System.Drawing.Point(205, 438)
        Me.ExpirationDateTextBox.Name = "ExpirationDateTextBox"
        Me.ExpirationDateTextBox.Size = New System.Drawing.Size(117, 23)
        Me.ExpirationDateTextBox.TabIndex = 465
        Me.ExpirationDateTextBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(139, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 459
        Me.Label1.Text = "Location:"
        '
        'LocationTextBox
        '
        Me.LocationTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationTextBox.ForeColor = System.Drawing.Color.Black
        Me.LocationTextBox.Location = New System.Drawing.Point(203, 171)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(320, 23)
        Me.LocationTextBox.TabIndex = 442
        Me.LocationTextBox.TabStop = False
        '
        'CompartmentTextBox
        '
        Me.CompartmentTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompartmentTextBox.ForeColor = System.Drawing.Color.Black
        Me.CompartmentTextBox.Location = New System.Drawing.Point(203, 201)
        Me.CompartmentTextBox.Name = "CompartmentTextBox"
        Me.CompartmentTextBox.Size = New System.Drawing.Size(320, 23)
        Me.CompartmentTextBox.TabIndex = 442
        Me.CompartmentTextBox.TabStop = False
        '
        'ManufactureTextBox
        '
        Me.ManufactureTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManufactureTextBox.ForeColor = System.Drawing.Color.Black
        Me.ManufactureTextBox.Location = New System.Drawing.Point(203, 229)
        Me.ManufactureTextBox.Name = "ManufactureTextBox"
        Me.ManufactureTextBox.Size = New System.Drawing.Size(320, 23)
        Me.ManufactureTextBox.TabIndex = 442
        Me.ManufactureTextBox.TabStop = False
        '
        'ModelTextBox
        '
        Me.ModelTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelTextBox.ForeColor = System.Drawing.Color.Black
        Me.ModelTextBox.Location = New System.Drawing.Point(203, 259)
        Me.ModelTextBox.Name = "ModelTextBox"
        Me.ModelTextBox.Size = New System.Drawing.Size(320, 23)
        Me.ModelTextBox.TabIndex = 442
        Me.ModelTextBox.TabStop = False
        '
        'SizeTextBox
        '
        Me.SizeTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeTextBox.ForeColor = System.Drawing.Color.Black
        Me.SizeTextBox.Location = New System.Drawing.Point(203, 321)
        Me.SizeTextBox.Name = "SizeTextBox"
        Me.SizeTextBox.Size = New System.Drawing.Size(320, 23)
        Me.SizeTextBox.TabIndex = 442
        Me.SizeTextBox.TabStop = False
        '
        'FocusTimer
        '
        Me.FocusTimer.Interval = 1000
        '
        'SearchButton
        '
        Me.SearchButton.ForeColor = System.Drawing.Color.Black
        Me.SearchButton.Location = New System.Drawing.Point(462, 38)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(91, 23)
        Me.SearchButton.TabIndex = 469
        Me.SearchButton.Text = "Start Search"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.ForeColor = System.Drawing.Color.Black
        Me.SearchTextBox.Location = New System.Drawing.Point(203, 38)
        Me.SearchTextBox.Multiline = True
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(253, 23)
        Me.SearchTextBox.TabIndex = 437
        '
        'ItemTextBox
        '
        Me.ItemTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemTextBox.ForeColor = System.Drawing.Color.Black
        Me.ItemTextBox.Location = New System.Drawing.Point(203, 142)
        Me.ItemTextBox.Name = "ItemTextBox"
        Me.ItemTextBox.Size = New System.Drawing.Size(320, 23)
        Me.ItemTextBox.TabIndex = 470
        Me.ItemTextBox.TabStop = False
        '
        'DateManufacturedTextBox
        '
        Me.DateManufacturedTextBox.ForeColor = System.Drawing.Color.Black
        Me.DateManufacturedTextBox.Location = New System.Drawing.Point(205, 380)
        Me.DateManufacturedTextBox.Name = "DateManufacturedTextBox"
        Me.DateManufacturedTextBox.Size = New System.Drawing.Size(117, 23)
        Me.DateManufacturedTextBox.TabIndex = 463
        Me.DateManufacturedTextBox.TabStop = False
        '
        'InserviceDateTextBox
        '
        Me.InserviceDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.InserviceDateTextBox.Location = New System.Drawing.Point(205, 409)
        Me.InserviceDateTextBox.Name = "InserviceDateTextBox"
        Me.InserviceDateTextBox.Size = New System.Drawing.Size(117, 23)
        Me.InserviceDateTextBox.TabIndex = 464
        Me.InserviceDateTextBox.TabStop = False
        '
        'frmFindInventoryItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 625)
        Me.Controls.Add(Me.ItemTextBox)
        Me.Controls.Add(Inventory_ItemLabel1)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCompartment)
        Me.Controls.Add(Expiration_DateLabel)
        Me.Controls.Add(Date_ManufacturedLabel)
        Me.Controls.Add(SizeLabel)
        Me.Controls.Add(Inservice_DateLabel)
        Me.Controls.Add(Serial_NumberLabel)
        Me.Controls.Add(Me.ModelTextBox)
        Me.Controls.Add(Me.ManufactureTextBox)
        Me.Controls.Add(Me.CompartmentTextBox)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Me.SizeTextBox)
        Me.Controls.Add(Me.SerialNumberTextBox)
        Me.Controls.Add(Model_NumberLabel)
        Me.Controls.Add(ManufactureLabel)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Inventory_NumberLabel)
        Me.Controls.Add(Me.SearchTextBox)
        Me.Controls.Add(Me.InventoryNumberTextBox)
        Me.Controls.Add(Me.InserviceDateTextBox)
        Me.Controls.Add(Me.ExpirationDateTextBox)
        Me.Controls.Add(Me.DateManufacturedTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFindInventoryItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Locate Inventory Item"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblCompartment As System.Windows.Forms.Label
    Friend WithEvents SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpirationDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompartmentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ManufactureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FocusTimer As System.Windows.Forms.Timer
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateManufacturedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InserviceDateTextBox As System.Windows.Forms.TextBox
End Class
