<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.CancelLoginButton = New System.Windows.Forms.Button()
        Me.LoginButton = New System.Windows.Forms.Button()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.UserNameComboBox = New System.Windows.Forms.ComboBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.BrowseLicenseDialogBox = New System.Windows.Forms.OpenFileDialog()
        Me.LockPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LoginTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CustomerCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicShowPassword = New System.Windows.Forms.PictureBox()
        Me.ToolTipLogin = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.LockPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicShowPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CancelLoginButton
        '
        Me.CancelLoginButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLoginButton.Location = New System.Drawing.Point(226, 86)
        Me.CancelLoginButton.Name = "CancelLoginButton"
        Me.CancelLoginButton.Size = New System.Drawing.Size(75, 28)
        Me.CancelLoginButton.TabIndex = 3
        Me.CancelLoginButton.Text = "&Cancel"
        Me.CancelLoginButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CancelLoginButton.UseVisualStyleBackColor = True
        '
        'LoginButton
        '
        Me.LoginButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginButton.Location = New System.Drawing.Point(125, 86)
        Me.LoginButton.Name = "LoginButton"
        Me.LoginButton.Size = New System.Drawing.Size(75, 28)
        Me.LoginButton.TabIndex = 2
        Me.LoginButton.Text = "&Login"
        Me.LoginButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LoginButton.UseVisualStyleBackColor = True
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(51, 50)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(68, 16)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password:"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(125, 47)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(176, 23)
        Me.txtPassword.TabIndex = 1
        '
        'UserNameComboBox
        '
        Me.UserNameComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.UserNameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.UserNameComboBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameComboBox.FormattingEnabled = True
        Me.UserNameComboBox.Location = New System.Drawing.Point(125, 12)
        Me.UserNameComboBox.MaxDropDownItems = 20
        Me.UserNameComboBox.Name = "UserNameComboBox"
        Me.UserNameComboBox.Size = New System.Drawing.Size(176, 24)
        Me.UserNameComboBox.TabIndex = 0
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.Location = New System.Drawing.Point(43, 15)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(76, 16)
        Me.lblUserName.TabIndex = 5
        Me.lblUserName.Text = "User Name:"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BrowseLicenseDialogBox
        '
        Me.BrowseLicenseDialogBox.Filter = "License (*.bdd) | *.bdd"
        Me.BrowseLicenseDialogBox.InitialDirectory = "C:\Fire Station Record Manager"
        Me.BrowseLicenseDialogBox.ReadOnlyChecked = True
        Me.BrowseLicenseDialogBox.ShowReadOnly = True
        Me.BrowseLicenseDialogBox.Title = "Browse for License File"
        '
        'LockPictureBox1
        '
        Me.LockPictureBox1.Image = My.Resources.Resources.SecurityLock
        Me.LockPictureBox1.Location = New System.Drawing.Point(26, 82)
        Me.LockPictureBox1.Name = "LockPictureBox1"
        Me.LockPictureBox1.Size = New System.Drawing.Size(93, 42)
        Me.LockPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LockPictureBox1.TabIndex = 6
        Me.LockPictureBox1.TabStop = False
        '
        'LoginTimer
        '
        Me.LoginTimer.Interval = 2000
        '
        'CustomerCheckedListBox
        '
        Me.CustomerCheckedListBox.CheckOnClick = True
        Me.CustomerCheckedListBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCheckedListBox.FormattingEnabled = True
        Me.CustomerCheckedListBox.Location = New System.Drawing.Point(125, 178)
        Me.CustomerCheckedListBox.Name = "CustomerCheckedListBox"
        Me.CustomerCheckedListBox.Size = New System.Drawing.Size(176, 76)
        Me.CustomerCheckedListBox.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(122, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Select Connection:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PicShowPassword
        '
        Me.PicShowPassword.BackColor = System.Drawing.SystemColors.Control
        Me.PicShowPassword.Image = CType(resources.GetObject("PicShowPassword.Image"), System.Drawing.Image)
        Me.PicShowPassword.Location = New System.Drawing.Point(298, 47)
        Me.PicShowPassword.Name = "PicShowPassword"
        Me.PicShowPassword.Size = New System.Drawing.Size(32, 23)
        Me.PicShowPassword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicShowPassword.TabIndex = 428
        Me.PicShowPassword.TabStop = False
        Me.ToolTipLogin.SetToolTip(Me.PicShowPassword, "Show Password")
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 278)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.PicShowPassword)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CustomerCheckedListBox)
        Me.Controls.Add(Me.LockPictureBox1)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.UserNameComboBox)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.LoginButton)
        Me.Controls.Add(Me.CancelLoginButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Demon Login"
        CType(Me.LockPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicShowPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CancelLoginButton As Button
    Friend WithEvents LoginButton As Button
    Friend WithEvents lblPassword As Label
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents UserNameComboBox As ComboBox
    Friend WithEvents lblUserName As Label
    Friend WithEvents BrowseLicenseDialogBox As OpenFileDialog
    Friend WithEvents LockPictureBox1 As PictureBox
    Friend WithEvents LoginTimer As Timer
    Friend WithEvents CustomerCheckedListBox As CheckedListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PicShowPassword As PictureBox
    Friend WithEvents ToolTipLogin As ToolTip
End Class
