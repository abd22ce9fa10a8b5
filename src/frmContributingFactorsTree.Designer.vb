<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContributingFactorsTree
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10 Misuse of material or product, other")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("11 Abandoned or discarded materials or products")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12 Heat source too close to combustibles.")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("13 Cutting, welding too close to combustible")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14 Flammable liquid or gas spilled")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("15 Improper fueling technique")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16 Flammable liquid used to kindle fire")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("17 Washing part, painting with flammable liquid")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18 Improper container or storage procedure")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("19 Playing with heat source")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Misuse of material or product", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20 Mechanical failure, malfunction, other")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("21 Automatic control failure")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22 Manual control failure")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23 Leak or break")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25 Worn out")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26 Backfire")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27 Improper fuel used")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mechanical failure, malfunction", New System.Windows.Forms.TreeNode() {TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30 Electrical failure, malfunction, other")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("31 Water-caused short-circuit arc")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("32 Short-circuit arc from mechanical damage")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33 Short-circuit arc from worn insulation")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("34 Unspecified short-circuit arc")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35 Arc from faulty contact, broken conductor")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36 Arc, spark from operating equipment")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("37 Fluorescent light ballast")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Electrical failure, malfunction", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40 Installation deficiency, other")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("41 Design deficiency")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("42 Construction deficiency")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("43 Installation deficiency")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("44 Manufacturing deficiency")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Installation deficiency", New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50 Operational deficiency, other")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("51 Collision, knock down, run over, turn over")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("52 Accidentally turned on, not turned off")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("53 Equipment unattended")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("54 Equipment overloaded")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55 Failure to clean")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("56 Improper startup/shutdown procedure")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("57 Equipment not used for purpose intended")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("58 Equipment not operated properly")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Operational deficiency", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43})
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60 Natural condition, other")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("61 High wind")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("62 Storm")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("63 High water including floods")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("64 Earthquake")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("65 Volcanic action")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("66 Animal")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Natural condition", New System.Windows.Forms.TreeNode() {TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51})
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70 Fire spread or control, other")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("71 Exposure fire")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("72 Rekindle")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("73 Outside/open fire for debris or waste disposal")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("74 Outside/open fire for warming or cooking")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("75 Agriculture or land management burns")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fire spread or control", New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58})
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("00 Other Factors, not listed in tree")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NN None")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("UU Undetermined")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContributingFactorsTree))
        Me.ContributingFactorsTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'ContributingFactorsTreeView
        '
        Me.ContributingFactorsTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContributingFactorsTreeView.Location = New System.Drawing.Point(0, 0)
        Me.ContributingFactorsTreeView.Name = "ContributingFactorsTreeView"
        TreeNode1.ForeColor = System.Drawing.Color.Blue
        TreeNode1.Name = "Node9"
        TreeNode1.Text = "10 Misuse of material or product, other"
        TreeNode2.ForeColor = System.Drawing.Color.Blue
        TreeNode2.Name = "Node11"
        TreeNode2.Text = "11 Abandoned or discarded materials or products"
        TreeNode3.ForeColor = System.Drawing.Color.Blue
        TreeNode3.Name = "Node16"
        TreeNode3.Text = "12 Heat source too close to combustibles."
        TreeNode4.ForeColor = System.Drawing.Color.Blue
        TreeNode4.Name = "Node17"
        TreeNode4.Text = "13 Cutting, welding too close to combustible"
        TreeNode5.ForeColor = System.Drawing.Color.Blue
        TreeNode5.Name = "Node18"
        TreeNode5.Text = "14 Flammable liquid or gas spilled"
        TreeNode6.ForeColor = System.Drawing.Color.Blue
        TreeNode6.Name = "Node19"
        TreeNode6.Text = "15 Improper fueling technique"
        TreeNode7.ForeColor = System.Drawing.Color.Blue
        TreeNode7.Name = "Node91"
        TreeNode7.Text = "16 Flammable liquid used to kindle fire"
        TreeNode8.ForeColor = System.Drawing.Color.Blue
        TreeNode8.Name = "Node92"
        TreeNode8.Text = "17 Washing part, painting with flammable liquid"
        TreeNode9.ForeColor = System.Drawing.Color.Blue
        TreeNode9.Name = "Node3"
        TreeNode9.Text = "18 Improper container or storage procedure"
        TreeNode10.ForeColor = System.Drawing.Color.Blue
        TreeNode10.Name = "Node114"
        TreeNode10.Text = "19 Playing with heat source"
        TreeNode11.Name = "Node0"
        TreeNode11.Text = "Misuse of material or product"
        TreeNode12.ForeColor = System.Drawing.Color.Blue
        TreeNode12.Name = "Node20"
        TreeNode12.Text = "20 Mechanical failure, malfunction, other"
        TreeNode13.ForeColor = System.Drawing.Color.Blue
        TreeNode13.Name = "Node10"
        TreeNode13.Text = "21 Automatic control failure"
        TreeNode14.ForeColor = System.Drawing.Color.Blue
        TreeNode14.Name = "Node11"
        TreeNode14.Text = "22 Manual control failure"
        TreeNode15.ForeColor = System.Drawing.Color.Blue
        TreeNode15.Name = "Node12"
        TreeNode15.Text = "23 Leak or break"
        TreeNode16.ForeColor = System.Drawing.Color.Blue
        TreeNode16.Name = "Node13"
        TreeNode16.Text = "25 Worn out"
        TreeNode17.ForeColor = System.Drawing.Color.Blue
        TreeNode17.Name = "Node14"
        TreeNode17.Text = "26 Backfire"
        TreeNode18.ForeColor = System.Drawing.Color.Blue
        TreeNode18.Name = "Node15"
        TreeNode18.Text = "27 Improper fuel used"
        TreeNode19.Name = "Node1"
        TreeNode19.Text = "Mechanical failure, malfunction"
        TreeNode20.ForeColor = System.Drawing.Color.Blue
        TreeNode20.Name = "Node17"
        TreeNode20.Text = "30 Electrical failure, malfunction, other"
        TreeNode21.ForeColor = System.Drawing.Color.Blue
        TreeNode21.Name = "Node18"
        TreeNode21.Text = "31 Water-caused short-circuit arc"
        TreeNode22.ForeColor = System.Drawing.Color.Blue
        TreeNode22.Name = "Node19"
        TreeNode22.Text = "32 Short-circuit arc from mechanical damage"
        TreeNode23.ForeColor = System.Drawing.Color.Blue
        TreeNode23.Name = "Node20"
        TreeNode23.Text = "33 Short-circuit arc from worn insulation"
        TreeNode24.ForeColor = System.Drawing.Color.Blue
        TreeNode24.Name = "Node21"
        TreeNode24.Text = "34 Unspecified short-circuit arc"
        TreeNode25.ForeColor = System.Drawing.Color.Blue
        TreeNode25.Name = "Node22"
        TreeNode25.Text = "35 Arc from faulty contact, broken conductor"
        TreeNode26.ForeColor = System.Drawing.Color.Blue
        TreeNode26.Name = "Node23"
        TreeNode26.Text = "36 Arc, spark from operating equipment"
        TreeNode27.ForeColor = System.Drawing.Color.Blue
        TreeNode27.Name = "Node24"
        TreeNode27.Text = "37 Fluorescent light ballast"
        TreeNode28.Name = "Node2"
        TreeNode28.Text = "Electrical failure, malfunction"
        TreeNode29.ForeColor = System.Drawing.Color.Blue
        TreeNode29.Name = "Node26"
        TreeNode29.Text = "40 Installation deficiency, other"
        TreeNode30.ForeColor = System.Drawing.Color.Blue
        TreeNode30.Name = "Node27"
        TreeNode30.Text = "41 Design deficiency"
        TreeNode31.ForeColor = System.Drawing.Color.Blue
        TreeNode31.Name = "Node28"
        TreeNode31.Text = "42 Construction deficiency"
        TreeNode32.ForeColor = System.Drawing.Color.Blue
        TreeNode32.Name = "Node29"
        TreeNode32.Text = "43 Installation deficiency"
        TreeNode33.ForeColor = System.Drawing.Color.Blue
        TreeNode33.Name = "Node30"
        TreeNode33.Text = "44 Manufacturing deficiency"
        TreeNode34.Name = "Node3"
        TreeNode34.Text = "Installation deficiency"
        TreeNode35.ForeColor = System.Drawing.Color.Blue
        TreeNode35.Name = "Node35"
        TreeNode35.Text = "50 Operational deficiency, other"
        TreeNode36.ForeColor = System.Drawing.Color.Blue
        TreeNode36.Name = "Node36"
        TreeNode36.Text = "51 Collision, knock down, run over, turn over"
        TreeNode37.ForeColor = System.Drawing.Color.Blue
        TreeNode37.Name = "Node37"
        TreeNode37.Text = "52 Accidentally turned on, not turned off"
        TreeNode38.ForeColor = System.Drawing.Color.Blue
        TreeNode38.Name = "Node38"
        TreeNode38.Text = "53 Equipment unattended"
        TreeNode39.ForeColor = System.Drawing.Color.Blue
        TreeNode39.Name = "Node39"
        TreeNode39.Text = "54 Equipment overloaded"
        TreeNode40.ForeColor = System.Drawing.Color.Blue
        TreeNode40.Name = "Node40"
        TreeNode40.Text = "55 Failure to clean"
        TreeNode41.ForeColor = System.Drawing.Color.Blue
        TreeNode41.Name = "Node41"
        TreeNode41.Text = "56 Improper startup/shutdown procedure"
        TreeNode42.ForeColor = System.Drawing.Color.Blue
        TreeNode42.Name = "Node42"
        TreeNode42.Text = "57 Equipment not used for purpose intended"
        TreeNode43.ForeColor = System.Drawing.Color.Blue
        TreeNode43.Name = "Node110"
        TreeNode43.Text = "58 Equipment not operated properly"
        TreeNode44.Name = "Node4"
        TreeNode44.Text = "Operational deficiency"
        TreeNode45.ForeColor = System.Drawing.Color.Blue
        TreeNode45.Name = "Node43"
        TreeNode45.Text = "60 Natural condition, other"
        TreeNode46.ForeColor = System.Drawing.Color.Blue
        TreeNode46.Name = "Node44"
        TreeNode46.Text = "61 High wind"
        TreeNode47.ForeColor = System.Drawing.Color.Blue
        TreeNode47.Name = "Node45"
        TreeNode47.Text = "62 Storm"
        TreeNode48.ForeColor = System.Drawing.Color.Blue
        TreeNode48.Name = "Node46"
        TreeNode48.Text = "63 High water including floods"
        TreeNode49.ForeColor = System.Drawing.Color.Blue
        TreeNode49.Name = "Node47"
        TreeNode49.Text = "64 Earthquake"
        TreeNode50.ForeColor = System.Drawing.Color.Blue
        TreeNode50.Name = "Node48"
        TreeNode50.Text = "65 Volcanic action"
        TreeNode51.ForeColor = System.Drawing.Color.Blue
        TreeNode51.Name = "Node49"
        TreeNode51.Text = "66 Animal"
        TreeNode52.Name = "Node4"
        TreeNode52.Text = "Natural condition"
        TreeNode53.ForeColor = System.Drawing.Color.Blue
        TreeNode53.Name = "Node52"
        TreeNode53.Text = "70 Fire spread or control, other"
        TreeNode54.ForeColor = System.Drawing.Color.Blue
        TreeNode54.Name = "Node53"
        TreeNode54.Text = "71 Exposure fire"
        TreeNode55.ForeColor = System.Drawing.Color.Blue
        TreeNode55.Name = "Node54"
        TreeNode55.Text = "72 Rekindle"
        TreeNode56.ForeColor = System.Drawing.Color.Blue
        TreeNode56.Name = "Node55"
        TreeNode56.Text = "73 Outside/open fire for debris or waste disposal"
        TreeNode57.ForeColor = System.Drawing.Color.Blue
        TreeNode57.Name = "Node56"
        TreeNode57.Text = "74 Outside/open fire for warming or cooking"
        TreeNode58.ForeColor = System.Drawing.Color.Blue
        TreeNode58.Name = "Node57"
        TreeNode58.Text = "75 Agriculture or land management burns"
        TreeNode59.Name = "Node5"
        TreeNode59.Text = "Fire spread or control"
        TreeNode60.ForeColor = System.Drawing.Color.Blue
        TreeNode60.Name = "Node88"
        TreeNode60.Text = "00 Other Factors, not listed in tree"
        TreeNode61.ForeColor = System.Drawing.Color.Blue
        TreeNode61.Name = "Node113"
        TreeNode61.Text = "NN None"
        TreeNode62.ForeColor = System.Drawing.Color.Blue
        TreeNode62.Name = "Node89"
        TreeNode62.Text = "UU Undetermined"
        Me.ContributingFactorsTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode19, TreeNode28, TreeNode34, TreeNode44, TreeNode52, TreeNode59, TreeNode60, TreeNode61, TreeNode62})
        Me.ContributingFactorsTreeView.Size = New System.Drawing.Size(384, 586)
        Me.ContributingFactorsTreeView.TabIndex = 3
        '
        'frmContributingFactorsTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 586)
        Me.Controls.Add(Me.ContributingFactorsTreeView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContributingFactorsTree"
        Me.Text = "Factors Contributing to Ignition"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContributingFactorsTreeView As TreeView
End Class
