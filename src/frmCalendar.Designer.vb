Partial Class frmCalendar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendar))
        Me.PreviousMonthButton = New System.Windows.Forms.Button
        Me.NextMonthButton = New System.Windows.Forms.Button
        Me.PreviousYearButton = New System.Windows.Forms.Button
        Me.NextYearButton = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicPrint = New System.Windows.Forms.PictureBox
        Me.PicSend = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Day41ListBox = New System.Windows.Forms.ListBox
        Me.Day40ListBox = New System.Windows.Forms.ListBox
        Me.Day39ListBox = New System.Windows.Forms.ListBox
        Me.Day38ListBox = New System.Windows.Forms.ListBox
        Me.Day37ListBox = New System.Windows.Forms.ListBox
        Me.Day36ListBox = New System.Windows.Forms.ListBox
        Me.Day35ListBox = New System.Windows.Forms.ListBox
        Me.Day34ListBox = New System.Windows.Forms.ListBox
        Me.Day33ListBox = New System.Windows.Forms.ListBox
        Me.Day32ListBox = New System.Windows.Forms.ListBox
        Me.Day31ListBox = New System.Windows.Forms.ListBox
        Me.Day30ListBox = New System.Windows.Forms.ListBox
        Me.Day29ListBox = New System.Windows.Forms.ListBox
        Me.Day28ListBox = New System.Windows.Forms.ListBox
        Me.Day27ListBox = New System.Windows.Forms.ListBox
        Me.Day26ListBox = New System.Windows.Forms.ListBox
        Me.Day25ListBox = New System.Windows.Forms.ListBox
        Me.Day24ListBox = New System.Windows.Forms.ListBox
        Me.Day23ListBox = New System.Windows.Forms.ListBox
        Me.Day22ListBox = New System.Windows.Forms.ListBox
        Me.Day21ListBox = New System.Windows.Forms.ListBox
        Me.Day20ListBox = New System.Windows.Forms.ListBox
        Me.Day19ListBox = New System.Windows.Forms.ListBox
        Me.Day18ListBox = New System.Windows.Forms.ListBox
        Me.Day17ListBox = New System.Windows.Forms.ListBox
        Me.Day16ListBox = New System.Windows.Forms.ListBox
        Me.Day15ListBox = New System.Windows.Forms.ListBox
        Me.Day14ListBox = New System.Windows.Forms.ListBox
        Me.Day13ListBox = New System.Windows.Forms.ListBox
        Me.Day12ListBox = New System.Windows.Forms.ListBox
        Me.Day11ListBox = New System.Windows.Forms.ListBox
        Me.Day10ListBox = New System.Windows.Forms.ListBox
        Me.Day9ListBox = New System.Windows.Forms.ListBox
        Me.Day8ListBox = New System.Windows.Forms.ListBox
        Me.Day7ListBox = New System.Windows.Forms.ListBox
        Me.Day6ListBox = New System.Windows.Forms.ListBox
        Me.Day5ListBox = New System.Windows.Forms.ListBox
        Me.Day4ListBox = New System.Windows.Forms.ListBox
        Me.Day3ListBox = New System.Windows.Forms.ListBox
        Me.D41 = New System.Windows.Forms.TextBox
        Me.D27 = New System.Windows.Forms.TextBox
        Me.D13 = New System.Windows.Forms.TextBox
        Me.D34 = New System.Windows.Forms.TextBox
        Me.D20 = New System.Windows.Forms.TextBox
        Me.D40 = New System.Windows.Forms.TextBox
        Me.D26 = New System.Windows.Forms.TextBox
        Me.D12 = New System.Windows.Forms.TextBox
        Me.D33 = New System.Windows.Forms.TextBox
        Me.D19 = New System.Windows.Forms.TextBox
        Me.D39 = New System.Windows.Forms.TextBox
        Me.D25 = New System.Windows.Forms.TextBox
        Me.D11 = New System.Windows.Forms.TextBox
        Me.D32 = New System.Windows.Forms.TextBox
        Me.D18 = New System.Windows.Forms.TextBox
        Me.D38 = New System.Windows.Forms.TextBox
        Me.D24 = New System.Windows.Forms.TextBox
        Me.D10 = New System.Windows.Forms.TextBox
        Me.D31 = New System.Windows.Forms.TextBox
        Me.D17 = New System.Windows.Forms.TextBox
        Me.D37 = New System.Windows.Forms.TextBox
        Me.D23 = New System.Windows.Forms.TextBox
        Me.D9 = New System.Windows.Forms.TextBox
        Me.D30 = New System.Windows.Forms.TextBox
        Me.D16 = New System.Windows.Forms.TextBox
        Me.D36 = New System.Windows.Forms.TextBox
        Me.D22 = New System.Windows.Forms.TextBox
        Me.D8 = New System.Windows.Forms.TextBox
        Me.D29 = New System.Windows.Forms.TextBox
        Me.D15 = New System.Windows.Forms.TextBox
        Me.D35 = New System.Windows.Forms.TextBox
        Me.D21 = New System.Windows.Forms.TextBox
        Me.D7 = New System.Windows.Forms.TextBox
        Me.D28 = New System.Windows.Forms.TextBox
        Me.D14 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Day2ListBox = New System.Windows.Forms.ListBox
        Me.Day1ListBox = New System.Windows.Forms.ListBox
        Me.Day0ListBox = New System.Windows.Forms.ListBox
        Me.lblMonth = New System.Windows.Forms.Label
        Me.D6 = New System.Windows.Forms.TextBox
        Me.D5 = New System.Windows.Forms.TextBox
        Me.D4 = New System.Windows.Forms.TextBox
        Me.D3 = New System.Windows.Forms.TextBox
        Me.D2 = New System.Windows.Forms.TextBox
        Me.D1 = New System.Windows.Forms.TextBox
        Me.D0 = New System.Windows.Forms.TextBox
        Me.LoadTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PreviousMonthButton
        '
        Me.PreviousMonthButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousMonthButton.Location = New System.Drawing.Point(698, 10)
        Me.PreviousMonthButton.Name = "PreviousMonthButton"
        Me.PreviousMonthButton.Size = New System.Drawing.Size(41, 27)
        Me.PreviousMonthButton.TabIndex = 8
        Me.PreviousMonthButton.TabStop = False
        Me.PreviousMonthButton.Text = "<"
        Me.ToolTip1.SetToolTip(Me.PreviousMonthButton, "Previous Month")
        Me.PreviousMonthButton.UseVisualStyleBackColor = True
        '
        'NextMonthButton
        '
        Me.NextMonthButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextMonthButton.Location = New System.Drawing.Point(749, 10)
        Me.NextMonthButton.Name = "NextMonthButton"
        Me.NextMonthButton.Size = New System.Drawing.Size(41, 27)
        Me.NextMonthButton.TabIndex = 9
        Me.NextMonthButton.TabStop = False
        Me.NextMonthButton.Text = ">"
        Me.ToolTip1.SetToolTip(Me.NextMonthButton, "Next Month")
        Me.NextMonthButton.UseVisualStyleBackColor = True
        '
        'PreviousYearButton
        '
        Me.PreviousYearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousYearButton.Location = New System.Drawing.Point(647, 10)
        Me.PreviousYearButton.Name = "PreviousYearButton"
        Me.PreviousYearButton.Size = New System.Drawing.Size(49, 27)
        Me.PreviousYearButton.TabIndex = 10
        Me.PreviousYearButton.TabStop = False
        Me.PreviousYearButton.Text = "<<"
        Me.ToolTip1.SetToolTip(Me.PreviousYearButton, "Previous Year")
        Me.PreviousYearButton.UseVisualStyleBackColor = True
        '
        'NextYearButton
        '
        Me.NextYearButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextYearButton.Location = New System.Drawing.Point(792, 10)
        Me.NextYearButton.Name = "NextYearButton"
        Me.NextYearButton.Size = New System.Drawing.Size(49, 27)
        Me.NextYearButton.TabIndex = 11
        Me.NextYearButton.TabStop = False
        Me.NextYearButton.Text = ">>"
        Me.ToolTip1.SetToolTip(Me.NextYearButton, "Next Year")
        Me.NextYearButton.UseVisualStyleBackColor = True
        '
        'PicPrint
        '
        Me.PicPrint.Image = CType(resources.GetObject("PicPrint.Image"), System.Drawing.Image)
        Me.PicPrint.Location = New System.Drawing.Point(877, 6)
        Me.PicPrint.Name = "PicPrint"
        Me.PicPrint.Size = New System.Drawing.Size(45, 35)
        Me.PicPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPrint.TabIndex = 119
        Me.PicPrint.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicPrint, "Print Calendar")
        '
        'PicSend
        '
        Me.PicSend.Image = My.Resources.Resources.Send_mail
        Me.PicSend.Location = New System.Drawing.Point(927, 6)
        Me.PicSend.Name = "PicSend"
        Me.PicSend.Size = New System.Drawing.Size(45, 35)
        Me.PicSend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSend.TabIndex = 120
        Me.PicSend.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSend, "Share Events")
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Day41ListBox)
        Me.Panel1.Controls.Add(Me.Day40ListBox)
        Me.Panel1.Controls.Add(Me.Day39ListBox)
        Me.Panel1.Controls.Add(Me.Day38ListBox)
        Me.Panel1.Controls.Add(Me.Day37ListBox)
        Me.Panel1.Controls.Add(Me.Day36ListBox)
        Me.Panel1.Controls.Add(Me.Day35ListBox)
        Me.Panel1.Controls.Add(Me.Day34ListBox)
        Me.Panel1.Controls.Add(Me.Day33ListBox)
        Me.Panel1.Controls.Add(Me.Day32ListBox)
        Me.Panel1.Controls.Add(Me.Day31ListBox)
        Me.Panel1.Controls.Add(Me.Day30ListBox)
        Me.Panel1.Controls.Add(Me.Day29ListBox)
        Me.Panel1.Controls.Add(Me.Day28ListBox)
        Me.Panel1.Controls.Add(Me.Day27ListBox)
        Me.Panel1.Controls.Add(Me.Day26ListBox)
        Me.Panel1.Controls.Add(Me.Day25ListBox)
        Me.Panel1.Controls.Add(Me.Day24ListBox)
        Me.Panel1.Controls.Add(Me.Day23ListBox)
        Me.Panel1.Controls.Add(Me.Day22ListBox)
        Me.Panel1.Controls.Add(Me.Day21ListBox)
        Me.Panel1.Controls.Add(Me.Day20ListBox)
        Me.Panel1.Controls.Add(Me.Day19ListBox)
        Me.Panel1.Controls.Add(Me.Day18ListBox)
        Me.Panel1.Controls.Add(Me.Day17ListBox)
        Me.Panel1.Controls.Add(Me.Day16ListBox)
        Me.Panel1.Controls.Add(Me.Day15ListBox)
        Me.Panel1.Controls.Add(Me.Day14ListBox)
        Me.Panel1.Controls.Add(Me.Day13ListBox)
        Me.Panel1.Controls.Add(Me.Day12ListBox)
        Me.Panel1.Controls.Add(Me.Day11ListBox)
        Me.Panel1.Controls.Add(Me.Day10ListBox)
        Me.Panel1.Controls.Add(Me.Day9ListBox)
        Me.Panel1.Controls.Add(Me.Day8ListBox)
        Me.Panel1.Controls.Add(Me.Day7ListBox)
        Me.Panel1.Controls.Add(Me.Day6ListBox)
        Me.Panel1.Controls.Add(Me.Day5ListBox)
        Me.Panel1.Controls.Add(Me.Day4ListBox)
        Me.Panel1.Controls.Add(Me.Day3ListBox)
        Me.Panel1.Controls.Add(Me.D41)
        Me.Panel1.Controls.Add(Me.D27)
        Me.Panel1.Controls.Add(Me.D13)
        Me.Panel1.Controls.Add(Me.D34)
        Me.Panel1.Controls.Add(Me.D20)
        Me.Panel1.Controls.Add(Me.D40)
        Me.Panel1.Controls.Add(Me.D26)
        Me.Panel1.Controls.Add(Me.D12)
        Me.Panel1.Controls.Add(Me.D33)
        Me.Panel1.Controls.Add(Me.D19)
        Me.Panel1.Controls.Add(Me.D39)
        Me.Panel1.Controls.Add(Me.D25)
        Me.Panel1.Controls.Add(Me.D11)
        Me.Panel1.Controls.Add(Me.D32)
        Me.Panel1.Controls.Add(Me.D18)
        Me.Panel1.Controls.Add(Me.D38)
        Me.Panel1.Controls.Add(Me.D24)
        Me.Panel1.Controls.Add(Me.D10)
        Me.Panel1.Controls.Add(Me.D31)
        Me.Panel1.Controls.Add(Me.D17)
        Me.Panel1.Controls.Add(Me.D37)
        Me.Panel1.Controls.Add(Me.D23)
        Me.Panel1.Controls.Add(Me.D9)
        Me.Panel1.Controls.Add(Me.D30)
        Me.Panel1.Controls.Add(Me.D16)
        Me.Panel1.Controls.Add(Me.D36)
        Me.Panel1.Controls.Add(Me.D22)
        Me.Panel1.Controls.Add(Me.D8)
        Me.Panel1.Controls.Add(Me.D29)
        Me.Panel1.Controls.Add(Me.D15)
        Me.Panel1.Controls.Add(Me.D35)
        Me.Panel1.Controls.Add(Me.D21)
        Me.Panel1.Controls.Add(Me.D7)
        Me.Panel1.Controls.Add(Me.D28)
        Me.Panel1.Controls.Add(Me.D14)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Day2ListBox)
        Me.Panel1.Controls.Add(Me.Day1ListBox)
        Me.Panel1.Controls.Add(Me.Day0ListBox)
        Me.Panel1.Controls.Add(Me.lblMonth)
        Me.Panel1.Controls.Add(Me.D6)
        Me.Panel1.Controls.Add(Me.D5)
        Me.Panel1.Controls.Add(Me.D4)
        Me.Panel1.Controls.Add(Me.D3)
        Me.Panel1.Controls.Add(Me.D2)
        Me.Panel1.Controls.Add(Me.D1)
        Me.Panel1.Controls.Add(Me.D0)
        Me.Panel1.Controls.Add(Me.PreviousMonthButton)
        Me.Panel1.Controls.Add(Me.NextMonthButton)
        Me.Panel1.Controls.Add(Me.PreviousYearButton)
        Me.Panel1.Controls.Add(Me.NextYearButton)
        Me.Panel1.Controls.Add(Me.PicPrint)
        Me.Panel1.Controls.Add(Me.PicSend)
        Me.Panel1.Location = New System.Drawing.Point(2, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 703)
        Me.Panel1.TabIndex = 129
        '
        'Day41ListBox
        '
        Me.Day41ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day41ListBox.FormattingEnabled = True
        Me.Day41ListBox.Location = New System.Drawing.Point(854, 609)
        Me.Day41ListBox.Name = "Day41ListBox"
        Me.Day41ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day41ListBox.TabIndex = 220
        Me.Day41ListBox.TabStop = False
        '
        'Day40ListBox
        '
        Me.Day40ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day40ListBox.FormattingEnabled = True
        Me.Day40ListBox.Location = New System.Drawing.Point(713, 609)
        Me.Day40ListBox.Name = "Day40ListBox"
        Me.Day40ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day40ListBox.TabIndex = 219
        Me.Day40ListBox.TabStop = False
        '
        'Day39ListBox
        '
        Me.Day39ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day39ListBox.FormattingEnabled = True
        Me.Day39ListBox.Location = New System.Drawing.Point(572, 609)
        Me.Day39ListBox.Name = "Day39ListBox"
        Me.Day39ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day39ListBox.TabIndex = 218
        Me.Day39ListBox.TabStop = False
        '
        'Day38ListBox
        '
        Me.Day38ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day38ListBox.FormattingEnabled = True
        Me.Day38ListBox.Location = New System.Drawing.Point(431, 609)
        Me.Day38ListBox.Name = "Day38ListBox"
        Me.Day38ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day38ListBox.TabIndex = 217
        Me.Day38ListBox.TabStop = False
        '
        'Day37ListBox
        '
        Me.Day37ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day37ListBox.FormattingEnabled = True
        Me.Day37ListBox.Location = New System.Drawing.Point(290, 609)
        Me.Day37ListBox.Name = "Day37ListBox"
        Me.Day37ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day37ListBox.TabIndex = 216
        Me.Day37ListBox.TabStop = False
        '
        'Day36ListBox
        '
        Me.Day36ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day36ListBox.FormattingEnabled = True
        Me.Day36ListBox.Location = New System.Drawing.Point(149, 609)
        Me.Day36ListBox.Name = "Day36ListBox"
        Me.Day36ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day36ListBox.TabIndex = 215
        Me.Day36ListBox.TabStop = False
        '
        'Day35ListBox
        '
        Me.Day35ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day35ListBox.FormattingEnabled = True
        Me.Day35ListBox.Location = New System.Drawing.Point(8, 609)
        Me.Day35ListBox.Name = "Day35ListBox"
        Me.Day35ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day35ListBox.TabIndex = 214
        Me.Day35ListBox.TabStop = False
        '
        'Day34ListBox
        '
        Me.Day34ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day34ListBox.FormattingEnabled = True
        Me.Day34ListBox.Location = New System.Drawing.Point(853, 507)
        Me.Day34ListBox.Name = "Day34ListBox"
        Me.Day34ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day34ListBox.TabIndex = 213
        Me.Day34ListBox.TabStop = False
        '
        'Day33ListBox
        '
        Me.Day33ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day33ListBox.FormattingEnabled = True
        Me.Day33ListBox.Location = New System.Drawing.Point(712, 507)
        Me.Day33ListBox.Name = "Day33ListBox"
        Me.Day33ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day33ListBox.TabIndex = 212
        Me.Day33ListBox.TabStop = False
        '
        'Day32ListBox
        '
        Me.Day32ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day32ListBox.FormattingEnabled = True
        Me.Day32ListBox.Location = New System.Drawing.Point(571, 507)
        Me.Day32ListBox.Name = "Day32ListBox"
        Me.Day32ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day32ListBox.TabIndex = 211
        Me.Day32ListBox.TabStop = False
        '
        'Day31ListBox
        '
        Me.Day31ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day31ListBox.FormattingEnabled = True
        Me.Day31ListBox.Location = New System.Drawing.Point(430, 507)
        Me.Day31ListBox.Name = "Day31ListBox"
        Me.Day31ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day31ListBox.TabIndex = 210
        Me.Day31ListBox.TabStop = False
        '
        'Day30ListBox
        '
        Me.Day30ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day30ListBox.FormattingEnabled = True
        Me.Day30ListBox.Location = New System.Drawing.Point(289, 507)
        Me.Day30ListBox.Name = "Day30ListBox"
        Me.Day30ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day30ListBox.TabIndex = 209
        Me.Day30ListBox.TabStop = False
        '
        'Day29ListBox
        '
        Me.Day29ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day29ListBox.FormattingEnabled = True
        Me.Day29ListBox.Location = New System.Drawing.Point(148, 507)
        Me.Day29ListBox.Name = "Day29ListBox"
        Me.Day29ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day29ListBox.TabIndex = 208
        Me.Day29ListBox.TabStop = False
        '
        'Day28ListBox
        '
        Me.Day28ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day28ListBox.FormattingEnabled = True
        Me.Day28ListBox.Location = New System.Drawing.Point(8, 507)
        Me.Day28ListBox.Name = "Day28ListBox"
        Me.Day28ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day28ListBox.TabIndex = 207
        Me.Day28ListBox.TabStop = False
        '
        'Day27ListBox
        '
        Me.Day27ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day27ListBox.FormattingEnabled = True
        Me.Day27ListBox.Location = New System.Drawing.Point(853, 406)
        Me.Day27ListBox.Name = "Day27ListBox"
        Me.Day27ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day27ListBox.TabIndex = 206
        Me.Day27ListBox.TabStop = False
        '
        'Day26ListBox
        '
        Me.Day26ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day26ListBox.FormattingEnabled = True
        Me.Day26ListBox.Location = New System.Drawing.Point(712, 406)
        Me.Day26ListBox.Name = "Day26ListBox"
        Me.Day26ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day26ListBox.TabIndex = 205
        Me.Day26ListBox.TabStop = False
        '
        'Day25ListBox
        '
        Me.Day25ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day25ListBox.FormattingEnabled = True
        Me.Day25ListBox.Location = New System.Drawing.Point(571, 406)
        Me.Day25ListBox.Name = "Day25ListBox"
        Me.Day25ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day25ListBox.TabIndex = 204
        Me.Day25ListBox.TabStop = False
        '
        'Day24ListBox
        '
        Me.Day24ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day24ListBox.FormattingEnabled = True
        Me.Day24ListBox.Location = New System.Drawing.Point(430, 406)
        Me.Day24ListBox.Name = "Day24ListBox"
        Me.Day24ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day24ListBox.TabIndex = 203
        Me.Day24ListBox.TabStop = False
        '
        'Day23ListBox
        '
        Me.Day23ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day23ListBox.FormattingEnabled = True
        Me.Day23ListBox.Location = New System.Drawing.Point(289, 406)
        Me.Day23ListBox.Name = "Day23ListBox"
        Me.Day23ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day23ListBox.TabIndex = 202
        Me.Day23ListBox.TabStop = False
        '
        'Day22ListBox
        '
        Me.Day22ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day22ListBox.FormattingEnabled = True
        Me.Day22ListBox.Location = New System.Drawing.Point(148, 406)
        Me.Day22ListBox.Name = "Day22ListBox"
        Me.Day22ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day22ListBox.TabIndex = 201
        Me.Day22ListBox.TabStop = False
        '
        'Day21ListBox
        '
        Me.Day21ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day21ListBox.FormattingEnabled = True
        Me.Day21ListBox.Location = New System.Drawing.Point(7, 406)
        Me.Day21ListBox.Name = "Day21ListBox"
        Me.Day21ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day21ListBox.TabIndex = 200
        Me.Day21ListBox.TabStop = False
        '
        'Day20ListBox
        '
        Me.Day20ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day20ListBox.FormattingEnabled = True
        Me.Day20ListBox.Location = New System.Drawing.Point(853, 305)
        Me.Day20ListBox.Name = "Day20ListBox"
        Me.Day20ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day20ListBox.TabIndex = 199
        Me.Day20ListBox.TabStop = False
        '
        'Day19ListBox
        '
        Me.Day19ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day19ListBox.FormattingEnabled = True
        Me.Day19ListBox.Location = New System.Drawing.Point(712, 305)
        Me.Day19ListBox.Name = "Day19ListBox"
        Me.Day19ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day19ListBox.TabIndex = 198
        Me.Day19ListBox.TabStop = False
        '
        'Day18ListBox
        '
        Me.Day18ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day18ListBox.FormattingEnabled = True
        Me.Day18ListBox.Location = New System.Drawing.Point(571, 305)
        Me.Day18ListBox.Name = "Day18ListBox"
        Me.Day18ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day18ListBox.TabIndex = 197
        Me.Day18ListBox.TabStop = False
        '
        'Day17ListBox
        '
        Me.Day17ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day17ListBox.FormattingEnabled = True
        Me.Day17ListBox.Location = New System.Drawing.Point(430, 305)
        Me.Day17ListBox.Name = "Day17ListBox"
        Me.Day17ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day17ListBox.TabIndex = 196
        Me.Day17ListBox.TabStop = False
        '
        'Day16ListBox
        '
        Me.Day16ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day16ListBox.FormattingEnabled = True
        Me.Day16ListBox.Location = New System.Drawing.Point(289, 305)
        Me.Day16ListBox.Name = "Day16ListBox"
        Me.Day16ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day16ListBox.TabIndex = 195
        Me.Day16ListBox.TabStop = False
        '
        'Day15ListBox
        '
        Me.Day15ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day15ListBox.FormattingEnabled = True
        Me.Day15ListBox.Location = New System.Drawing.Point(148, 305)
        Me.Day15ListBox.Name = "Day15ListBox"
        Me.Day15ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day15ListBox.TabIndex = 194
        Me.Day15ListBox.TabStop = False
        '
        'Day14ListBox
        '
        Me.Day14ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day14ListBox.FormattingEnabled = True
        Me.Day14ListBox.Location = New System.Drawing.Point(7, 305)
        Me.Day14ListBox.Name = "Day14ListBox"
        Me.Day14ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day14ListBox.TabIndex = 193
        Me.Day14ListBox.TabStop = False
        '
        'Day13ListBox
        '
        Me.Day13ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day13ListBox.FormattingEnabled = True
        Me.Day13ListBox.Location = New System.Drawing.Point(853, 205)
        Me.Day13ListBox.Name = "Day13ListBox"
        Me.Day13ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day13ListBox.TabIndex = 192
        Me.Day13ListBox.TabStop = False
        '
        'Day12ListBox
        '
        Me.Day12ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day12ListBox.FormattingEnabled = True
        Me.Day12ListBox.Location = New System.Drawing.Point(712, 205)
        Me.Day12ListBox.Name = "Day12ListBox"
        Me.Day12ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day12ListBox.TabIndex = 191
        Me.Day12ListBox.TabStop = False
        '
        'Day11ListBox
        '
        Me.Day11ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day11ListBox.FormattingEnabled = True
        Me.Day11ListBox.Location = New System.Drawing.Point(571, 205)
        Me.Day11ListBox.Name = "Day11ListBox"
        Me.Day11ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day11ListBox.TabIndex = 190
        Me.Day11ListBox.TabStop = False
        '
        'Day10ListBox
        '
        Me.Day10ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day10ListBox.FormattingEnabled = True
        Me.Day10ListBox.Location = New System.Drawing.Point(430, 205)
        Me.Day10ListBox.Name = "Day10ListBox"
        Me.Day10ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day10ListBox.TabIndex = 189
        Me.Day10ListBox.TabStop = False
        '
        'Day9ListBox
        '
        Me.Day9ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day9ListBox.FormattingEnabled = True
        Me.Day9ListBox.Location = New System.Drawing.Point(289, 205)
        Me.Day9ListBox.Name = "Day9ListBox"
        Me.Day9ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day9ListBox.TabIndex = 188
        Me.Day9ListBox.TabStop = False
        '
        'Day8ListBox
        '
        Me.Day8ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day8ListBox.FormattingEnabled = True
        Me.Day8ListBox.Location = New System.Drawing.Point(148, 205)
        Me.Day8ListBox.Name = "Day8ListBox"
        Me.Day8ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day8ListBox.TabIndex = 187
        Me.Day8ListBox.TabStop = False
        '
        'Day7ListBox
        '
        Me.Day7ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day7ListBox.FormattingEnabled = True
        Me.Day7ListBox.Location = New System.Drawing.Point(7, 205)
        Me.Day7ListBox.Name = "Day7ListBox"
        Me.Day7ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day7ListBox.TabIndex = 186
        Me.Day7ListBox.TabStop = False
        '
        'Day6ListBox
        '
        Me.Day6ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day6ListBox.FormattingEnabled = True
        Me.Day6ListBox.Location = New System.Drawing.Point(853, 105)
        Me.Day6ListBox.Name = "Day6ListBox"
        Me.Day6ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day6ListBox.TabIndex = 185
        Me.Day6ListBox.TabStop = False
        '
        'Day5ListBox
        '
        Me.Day5ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day5ListBox.FormattingEnabled = True
        Me.Day5ListBox.Location = New System.Drawing.Point(712, 105)
        Me.Day5ListBox.Name = "Day5ListBox"
        Me.Day5ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day5ListBox.TabIndex = 184
        Me.Day5ListBox.TabStop = False
        '
        'Day4ListBox
        '
        Me.Day4ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day4ListBox.FormattingEnabled = True
        Me.Day4ListBox.Location = New System.Drawing.Point(571, 105)
        Me.Day4ListBox.Name = "Day4ListBox"
        Me.Day4ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day4ListBox.TabIndex = 183
        Me.Day4ListBox.TabStop = False
        '
        'Day3ListBox
        '
        Me.Day3ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day3ListBox.FormattingEnabled = True
        Me.Day3ListBox.Location = New System.Drawing.Point(430, 105)
        Me.Day3ListBox.Name = "Day3ListBox"
        Me.Day3ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day3ListBox.TabIndex = 182
        Me.Day3ListBox.TabStop = False
        '
        'D41
        '
        Me.D41.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D41.Location = New System.Drawing.Point(854, 585)
        Me.D41.Name = "D41"
        Me.D41.Size = New System.Drawing.Size(140, 22)
        Me.D41.TabIndex = 181
        Me.D41.TabStop = False
        Me.D41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D27
        '
        Me.D27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D27.Location = New System.Drawing.Point(853, 383)
        Me.D27.Name = "D27"
        Me.D27.Size = New System.Drawing.Size(140, 22)
        Me.D27.TabIndex = 180
        Me.D27.TabStop = False
        Me.D27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D13
        '
        Me.D13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D13.Location = New System.Drawing.Point(853, 182)
        Me.D13.Name = "D13"
        Me.D13.Size = New System.Drawing.Size(140, 22)
        Me.D13.TabIndex = 179
        Me.D13.TabStop = False
        Me.D13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D34
        '
        Me.D34.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D34.Location = New System.Drawing.Point(853, 484)
        Me.D34.Name = "D34"
        Me.D34.Size = New System.Drawing.Size(140, 22)
        Me.D34.TabIndex = 178
        Me.D34.TabStop = False
        Me.D34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D20
        '
        Me.D20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D20.Location = New System.Drawing.Point(853, 282)
        Me.D20.Name = "D20"
        Me.D20.Size = New System.Drawing.Size(140, 22)
        Me.D20.TabIndex = 177
        Me.D20.TabStop = False
        Me.D20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D40
        '
        Me.D40.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D40.Location = New System.Drawing.Point(713, 585)
        Me.D40.Name = "D40"
        Me.D40.Size = New System.Drawing.Size(140, 22)
        Me.D40.TabIndex = 172
        Me.D40.TabStop = False
        Me.D40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D26
        '
        Me.D26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D26.Location = New System.Drawing.Point(712, 383)
        Me.D26.Name = "D26"
        Me.D26.Size = New System.Drawing.Size(140, 22)
        Me.D26.TabIndex = 173
        Me.D26.TabStop = False
        Me.D26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D12
        '
        Me.D12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D12.Location = New System.Drawing.Point(712, 182)
        Me.D12.Name = "D12"
        Me.D12.Size = New System.Drawing.Size(140, 22)
        Me.D12.TabIndex = 174
        Me.D12.TabStop = False
        Me.D12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D33
        '
        Me.D33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D33.Location = New System.Drawing.Point(712, 484)
        Me.D33.Name = "D33"
        Me.D33.Size = New System.Drawing.Size(140, 22)
        Me.D33.TabIndex = 176
        Me.D33.TabStop = False
        Me.D33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D19
        '
        Me.D19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D19.Location = New System.Drawing.Point(712, 282)
        Me.D19.Name = "D19"
        Me.D19.Size = New System.Drawing.Size(140, 22)
        Me.D19.TabIndex = 175
        Me.D19.TabStop = False
        Me.D19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D39
        '
        Me.D39.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D39.Location = New System.Drawing.Point(572, 585)
        Me.D39.Name = "D39"
        Me.D39.Size = New System.Drawing.Size(140, 22)
        Me.D39.TabIndex = 171
        Me.D39.TabStop = False
        Me.D39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D25
        '
        Me.D25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D25.Location = New System.Drawing.Point(571, 383)
        Me.D25.Name = "D25"
        Me.D25.Size = New System.Drawing.Size(140, 22)
        Me.D25.TabIndex = 170
        Me.D25.TabStop = False
        Me.D25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D11
        '
        Me.D11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D11.Location = New System.Drawing.Point(571, 182)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(140, 22)
        Me.D11.TabIndex = 169
        Me.D11.TabStop = False
        Me.D11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D32
        '
        Me.D32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D32.Location = New System.Drawing.Point(571, 484)
        Me.D32.Name = "D32"
        Me.D32.Size = New System.Drawing.Size(140, 22)
        Me.D32.TabIndex = 168
        Me.D32.TabStop = False
        Me.D32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D18
        '
        Me.D18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D18.Location = New System.Drawing.Point(571, 282)
        Me.D18.Name = "D18"
        Me.D18.Size = New System.Drawing.Size(140, 22)
        Me.D18.TabIndex = 167
        Me.D18.TabStop = False
        Me.D18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D38
        '
        Me.D38.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D38.Location = New System.Drawing.Point(431, 585)
        Me.D38.Name = "D38"
        Me.D38.Size = New System.Drawing.Size(140, 22)
        Me.D38.TabIndex = 165
        Me.D38.TabStop = False
        Me.D38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D24
        '
        Me.D24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D24.Location = New System.Drawing.Point(430, 383)
        Me.D24.Name = "D24"
        Me.D24.Size = New System.Drawing.Size(140, 22)
        Me.D24.TabIndex = 166
        Me.D24.TabStop = False
        Me.D24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D10
        '
        Me.D10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D10.Location = New System.Drawing.Point(430, 182)
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(140, 22)
        Me.D10.TabIndex = 164
        Me.D10.TabStop = False
        Me.D10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D31
        '
        Me.D31.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D31.Location = New System.Drawing.Point(430, 484)
        Me.D31.Name = "D31"
        Me.D31.Size = New System.Drawing.Size(140, 22)
        Me.D31.TabIndex = 162
        Me.D31.TabStop = False
        Me.D31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D17
        '
        Me.D17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D17.Location = New System.Drawing.Point(430, 282)
        Me.D17.Name = "D17"
        Me.D17.Size = New System.Drawing.Size(140, 22)
        Me.D17.TabIndex = 163
        Me.D17.TabStop = False
        Me.D17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D37
        '
        Me.D37.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D37.Location = New System.Drawing.Point(290, 585)
        Me.D37.Name = "D37"
        Me.D37.Size = New System.Drawing.Size(140, 22)
        Me.D37.TabIndex = 161
        Me.D37.TabStop = False
        Me.D37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D23
        '
        Me.D23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D23.Location = New System.Drawing.Point(289, 383)
        Me.D23.Name = "D23"
        Me.D23.Size = New System.Drawing.Size(140, 22)
        Me.D23.TabIndex = 160
        Me.D23.TabStop = False
        Me.D23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D9
        '
        Me.D9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D9.Location = New System.Drawing.Point(289, 182)
        Me.D9.Name = "D9"
        Me.D9.Size = New System.Drawing.Size(140, 22)
        Me.D9.TabIndex = 159
        Me.D9.TabStop = False
        Me.D9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D30
        '
        Me.D30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D30.Location = New System.Drawing.Point(289, 484)
        Me.D30.Name = "D30"
        Me.D30.Size = New System.Drawing.Size(140, 22)
        Me.D30.TabIndex = 158
        Me.D30.TabStop = False
        Me.D30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D16
        '
        Me.D16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D16.Location = New System.Drawing.Point(289, 282)
        Me.D16.Name = "D16"
        Me.D16.Size = New System.Drawing.Size(140, 22)
        Me.D16.TabIndex = 157
        Me.D16.TabStop = False
        Me.D16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D36
        '
        Me.D36.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D36.Location = New System.Drawing.Point(149, 585)
        Me.D36.Name = "D36"
        Me.D36.Size = New System.Drawing.Size(140, 22)
        Me.D36.TabIndex = 156
        Me.D36.TabStop = False
        Me.D36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D22
        '
        Me.D22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D22.Location = New System.Drawing.Point(148, 383)
        Me.D22.Name = "D22"
        Me.D22.Size = New System.Drawing.Size(140, 22)
        Me.D22.TabIndex = 155
        Me.D22.TabStop = False
        Me.D22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D8
        '
        Me.D8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D8.Location = New System.Drawing.Point(148, 182)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(140, 22)
        Me.D8.TabIndex = 154
        Me.D8.TabStop = False
        Me.D8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D29
        '
        Me.D29.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D29.Location = New System.Drawing.Point(148, 484)
        Me.D29.Name = "D29"
        Me.D29.Size = New System.Drawing.Size(140, 22)
        Me.D29.TabIndex = 153
        Me.D29.TabStop = False
        Me.D29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D15
        '
        Me.D15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D15.Location = New System.Drawing.Point(148, 282)
        Me.D15.Name = "D15"
        Me.D15.Size = New System.Drawing.Size(140, 22)
        Me.D15.TabIndex = 152
        Me.D15.TabStop = False
        Me.D15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D35
        '
        Me.D35.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D35.Location = New System.Drawing.Point(8, 585)
        Me.D35.Name = "D35"
        Me.D35.Size = New System.Drawing.Size(140, 22)
        Me.D35.TabIndex = 148
        Me.D35.TabStop = False
        Me.D35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D21
        '
        Me.D21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D21.Location = New System.Drawing.Point(7, 383)
        Me.D21.Name = "D21"
        Me.D21.Size = New System.Drawing.Size(140, 22)
        Me.D21.TabIndex = 151
        Me.D21.TabStop = False
        Me.D21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D7
        '
        Me.D7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D7.Location = New System.Drawing.Point(7, 182)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(140, 22)
        Me.D7.TabIndex = 150
        Me.D7.TabStop = False
        Me.D7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D28
        '
        Me.D28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D28.Location = New System.Drawing.Point(7, 484)
        Me.D28.Name = "D28"
        Me.D28.Size = New System.Drawing.Size(140, 22)
        Me.D28.TabIndex = 149
        Me.D28.TabStop = False
        Me.D28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D14
        '
        Me.D14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D14.Location = New System.Drawing.Point(7, 282)
        Me.D14.Name = "D14"
        Me.D14.Size = New System.Drawing.Size(140, 22)
        Me.D14.TabIndex = 147
        Me.D14.TabStop = False
        Me.D14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(886, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 16)
        Me.Label7.TabIndex = 146
        Me.Label7.Text = "Saturday"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(758, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 16)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "Friday"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(610, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 16)
        Me.Label5.TabIndex = 144
        Me.Label5.Text = "Thursday"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(460, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 16)
        Me.Label4.TabIndex = 143
        Me.Label4.Text = "Wednesday"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(329, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "Tuesday"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(196, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 16)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "Monday"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 140
        Me.Label1.Text = "Sunday"
        '
        'Day2ListBox
        '
        Me.Day2ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day2ListBox.FormattingEnabled = True
        Me.Day2ListBox.Location = New System.Drawing.Point(289, 105)
        Me.Day2ListBox.Name = "Day2ListBox"
        Me.Day2ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day2ListBox.TabIndex = 139
        Me.Day2ListBox.TabStop = False
        '
        'Day1ListBox
        '
        Me.Day1ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day1ListBox.FormattingEnabled = True
        Me.Day1ListBox.Location = New System.Drawing.Point(148, 105)
        Me.Day1ListBox.Name = "Day1ListBox"
        Me.Day1ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day1ListBox.TabIndex = 138
        Me.Day1ListBox.TabStop = False
        '
        'Day0ListBox
        '
        Me.Day0ListBox.BackColor = System.Drawing.SystemColors.Window
        Me.Day0ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day0ListBox.FormattingEnabled = True
        Me.Day0ListBox.Location = New System.Drawing.Point(7, 105)
        Me.Day0ListBox.Name = "Day0ListBox"
        Me.Day0ListBox.Size = New System.Drawing.Size(140, 69)
        Me.Day0ListBox.TabIndex = 137
        Me.Day0ListBox.TabStop = False
        '
        'lblMonth
        '
        Me.lblMonth.AutoSize = True
        Me.lblMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(9, 6)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(189, 42)
        Me.lblMonth.TabIndex = 136
        Me.lblMonth.Text = "July  2016"
        '
        'D6
        '
        Me.D6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D6.Location = New System.Drawing.Point(853, 82)
        Me.D6.Name = "D6"
        Me.D6.ReadOnly = True
        Me.D6.Size = New System.Drawing.Size(140, 22)
        Me.D6.TabIndex = 135
        Me.D6.TabStop = False
        Me.D6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D5.Location = New System.Drawing.Point(712, 82)
        Me.D5.Name = "D5"
        Me.D5.ReadOnly = True
        Me.D5.Size = New System.Drawing.Size(140, 22)
        Me.D5.TabIndex = 134
        Me.D5.TabStop = False
        Me.D5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D4.Location = New System.Drawing.Point(571, 82)
        Me.D4.Name = "D4"
        Me.D4.ReadOnly = True
        Me.D4.Size = New System.Drawing.Size(140, 22)
        Me.D4.TabIndex = 133
        Me.D4.TabStop = False
        Me.D4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D3.Location = New System.Drawing.Point(430, 82)
        Me.D3.Name = "D3"
        Me.D3.ReadOnly = True
        Me.D3.Size = New System.Drawing.Size(140, 22)
        Me.D3.TabIndex = 132
        Me.D3.TabStop = False
        Me.D3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D2
        '
        Me.D2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D2.Location = New System.Drawing.Point(289, 82)
        Me.D2.Name = "D2"
        Me.D2.ReadOnly = True
        Me.D2.Size = New System.Drawing.Size(140, 22)
        Me.D2.TabIndex = 131
        Me.D2.TabStop = False
        Me.D2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D1.Location = New System.Drawing.Point(148, 82)
        Me.D1.Name = "D1"
        Me.D1.ReadOnly = True
        Me.D1.Size = New System.Drawing.Size(140, 22)
        Me.D1.TabIndex = 130
        Me.D1.TabStop = False
        Me.D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'D0
        '
        Me.D0.BackColor = System.Drawing.Color.LightSteelBlue
        Me.D0.Location = New System.Drawing.Point(7, 82)
        Me.D0.Name = "D0"
        Me.D0.ReadOnly = True
        Me.D0.Size = New System.Drawing.Size(140, 22)
        Me.D0.TabIndex = 129
        Me.D0.TabStop = False
        Me.D0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadTimer
        '
        Me.LoadTimer.Interval = 1000
        '
        'frmCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 690)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calendar"
        CType(Me.PicPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
