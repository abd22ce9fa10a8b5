<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmHeatSourceTree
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
        Dim Node9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10 Heat from powered equipment, other")
        Dim Node11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("11 Spark,  flame from operating equipment")
        Dim Node16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12 Heat from operating equipment")
        Dim Node17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("13 Electrical arcing")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Operating Equipment", New System.Windows.Forms.TreeNode() {Node9, Node11, Node16, Node17})
        Dim Node18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40 Hot or smoldering object, other")
        Dim Node20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("41 Heat, spark from friction")
        Dim Node10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("42 Molten, hot material")
        Dim Node12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("43 Hot ember or ash")
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hot or Smoldering Object", New System.Windows.Forms.TreeNode() {Node18, Node20, Node10, Node12})
        Dim Node13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50 Explosives, fireworks, other")
        Dim Node14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("51 Munitions")
        Dim Node15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("53 Blasting agent, primer cord, black powder fuse")
        Dim Node19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("54 Fireworks")
        Dim Node22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55 Model and amateur rockets")
        Dim Node21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("56 Incendiary device")
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Explosives, Fireworks", New System.Windows.Forms.TreeNode() {Node13, Node14, Node15, Node19, Node22, Node21})
        Dim Node26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60 Open flame or smoking materials, other")
        Dim Node27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("61 Cigarette")
        Dim Node28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("62 Pipe or cigar")
        Dim Node29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("63 Heat from undetermined smoking material")
        Dim Node30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("64 Match")
        Dim Node31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("65 Lighter: cigarette, cigar")
        Dim Node32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("66 Candle")
        Dim Node33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("67 Warning or road flare; fuse")
        Dim Node34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("68 Backfire from internal combustion engine")
        Dim Node35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("69 Flame/torch used for lighting")
        Dim Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Flame or Smoldering Materials", New System.Windows.Forms.TreeNode() {Node26, Node27, Node28, Node29, Node30, Node31, Node32, Node33, Node34, Node35})
        Dim Node36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70 Chemical, natural heat source, other")
        Dim Node37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("71 Sunlight")
        Dim Node38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("72 Spontaneous combustion, chemical reaction")
        Dim Node39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("73 Lightning discharge")
        Dim Node40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("74 Other static discharge")
        Dim Node4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chemical, Natural Heat Soursec", New System.Windows.Forms.TreeNode() {Node36, Node37, Node38, Node39, Node40})
        Dim Node43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80 Heat spread from another fire, other")
        Dim Node44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("81 Heat from direct flame, convection currents")
        Dim Node45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("82 Radiated heat from another fire")
        Dim Node46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("84 Conducted heat from another fire")
        Dim Node5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Heat Spread from Another Fire", New System.Windows.Forms.TreeNode() {Node43, Node44, Node45, Node46})
        Dim Node88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("00 Other, not listed in tree")
        Dim Node89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("97 Multiple Heat Sources")
        Dim Node90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("UU Undetermined")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHeatSourceTree))
        HeatSourceTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'HeatSourceTreeView
        '
        Me.HeatSourceTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeatSourceTreeView.Location = New System.Drawing.Point(0, 0)
        Me.HeatSourceTreeView.Name = "HeatSourceTreeView"
        Node9.ForeColor = System.Drawing.Color.Blue
        Node9.Name = "Node9"
        Node9.Text = "10 Heat from powered equipment, other"
        Node11.ForeColor = System.Drawing.Color.Blue
        Node11.Name = "Node11"
        Node11.Text = "11 Spark,  flame from operating equipment"
        Node16.ForeColor = System.Drawing.Color.Blue
        Node16.Name = "Node16"
        Node16.Text = "12 Heat from operating equipment"
        Node17.ForeColor = System.Drawing.Color.Blue
        Node17.Name = "Node17"
        Node17.Text = "13 Electrical arcing"
        Node0.Name = "Node0"
        Node0.Text = "Operating Equipment"
        Node18.ForeColor = System.Drawing.Color.Blue
        Node18.Name = "Node18"
        Node18.Text = "40 Hot or smoldering object, other"
        Node20.ForeColor = System.Drawing.Color.Blue
        Node20.Name = "Node20"
        Node20.Text = "41 Heat, spark from friction"
        Node10.ForeColor = System.Drawing.Color.Blue
        Node10.Name = "Node10"
        Node10.Text = "42 Molten, hot material"
        Node12.ForeColor = System.Drawing.Color.Blue
        Node12.Name = "Node11"
        Node12.Text = "43 Hot ember or ash"
        Node1.Name = "Node1"
        Node1.Text = "Hot or Smoldering Object"
        Node13.ForeColor = System.Drawing.Color.Blue
        Node13.Name = "Node0"
        Node13.Text = "50 Explosives, fireworks, other"
        Node14.ForeColor = System.Drawing.Color.Blue
        Node14.Name = "Node17"
        Node14.Text = "51 Munitions"
        Node15.ForeColor = System.Drawing.Color.Blue
        Node15.Name = "Node18"
        Node15.Text = "53 Blasting agent, primer cord, black powder fuse"
        Node19.ForeColor = System.Drawing.Color.Blue
        Node19.Name = "Node19"
        Node19.Text = "54 Fireworks"
        Node22.ForeColor = System.Drawing.Color.Blue
        Node22.Name = "Node20"
        Node22.Text = "55 Model and amateur rockets"
        Node21.ForeColor = System.Drawing.Color.Blue
        Node21.Name = "Node21"
        Node21.Text = "56 Incendiary device"
        Node2.Name = "Node2"
        Node2.Text = "Explosives, Fireworks"
        Node26.ForeColor = System.Drawing.Color.Blue
        Node26.Name = "Node26"
        Node26.Text = "60 Open flame or smoking materials, other"
        Node27.ForeColor = System.Drawing.Color.Blue
        Node27.Name = "Node27"
        Node27.Text = "61 Cigarette"
        Node28.ForeColor = System.Drawing.Color.Blue
        Node28.Name = "Node28"
        Node28.Text = "62 Pipe or cigar"
        Node29.ForeColor = System.Drawing.Color.Blue
        Node29.Name = "Node29"
        Node29.Text = "63 Heat from undetermined smoking material"
        Node30.ForeColor = System.Drawing.Color.Blue
        Node30.Name = "Node30"
        Node30.Text = "64 Match"
        Node31.ForeColor = System.Drawing.Color.Blue
        Node31.Name = "Node31"
        Node31.Text = "65 Lighter: cigarette, cigar"
        Node32.ForeColor = System.Drawing.Color.Blue
        Node32.Name = "Node32"
        Node32.Text = "66 Candle"
        Node33.ForeColor = System.Drawing.Color.Blue
        Node33.Name = "Node33"
        Node33.Text = "67 Warning or road flare; fuse"
        Node34.ForeColor = System.Drawing.Color.Blue
        Node34.Name = "Node34"
        Node34.Text = "68 Backfire from internal combustion engine"
        Node35.ForeColor = System.Drawing.Color.Blue
        Node35.Name = "Node35"
        Node35.Text = "69 Flame/torch used for lighting"
        Node3.Name = "Node3"
        Node3.Text = "Open Flame or Smoldering Materials"
        Node36.ForeColor = System.Drawing.Color.Blue
        Node36.Name = "Node36"
        Node36.Text = "70 Chemical, natural heat source, other"
        Node37.ForeColor = System.Drawing.Color.Blue
        Node37.Name = "Node37"
        Node37.Text = "71 Sunlight"
        Node38.ForeColor = System.Drawing.Color.Blue
        Node38.Name = "Node38"
        Node38.Text = "72 Spontaneous combustion, chemical reaction"
        Node39.ForeColor = System.Drawing.Color.Blue
        Node39.Name = "Node39"
        Node39.Text = "73 Lightning discharge"
        Node40.ForeColor = System.Drawing.Color.Blue
        Node40.Name = "Node40"
        Node40.Text = "74 Other static discharge"
        Node4.Name = "Node4"
        Node4.Text = "Chemical, Natural Heat Soursec"
        Node43.ForeColor = System.Drawing.Color.Blue
        Node43.Name = "Node43"
        Node43.Text = "80 Heat spread from another fire, other"
        Node44.ForeColor = System.Drawing.Color.Blue
        Node44.Name = "Node44"
        Node44.Text = "81 Heat from direct flame, convection currents"
        Node45.ForeColor = System.Drawing.Color.Blue
        Node45.Name = "Node45"
        Node45.Text = "82 Radiated heat from another fire"
        Node46.ForeColor = System.Drawing.Color.Blue
        Node46.Name = "Node46"
        Node46.Text = "84 Conducted heat from another fire"
        Node5.Name = "Node4"
        Node5.Text = "Heat Spread from Another Fire"
        Node88.ForeColor = System.Drawing.Color.Blue
        Node88.Name = "Node88"
        Node88.Text = "00 Other, not listed in tree"
        Node89.ForeColor = System.Drawing.Color.Blue
        Node89.Name = "Node89"
        Node89.Text = "97 Multiple Heat Sources"
        Node90.ForeColor = System.Drawing.Color.Blue
        Node90.Name = "Node9"
        Node90.Text = "UU Undetermined"
        Me.HeatSourceTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0, Node1, Node2, Node3, Node4, Node5, Node88, Node89, Node90})
        Me.HeatSourceTreeView.Size = New System.Drawing.Size(384, 585)
        Me.HeatSourceTreeView.TabIndex = 2
        '
        'frmHeatSourceTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 585)
        Me.Controls.Add(Me.HeatSourceTreeView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHeatSourceTree"
        Me.Text = "Heat Source"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HeatSourceTreeView As System.Windows.Forms.TreeView
End Class
