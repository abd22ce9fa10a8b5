<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTypeOfMaterialFirstIgnitedTree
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10 Flammable gas, other")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("11 Natural gas")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12 LP gas")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("13 Anesthetic gas")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14 Acetylene gas")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("15 Hydrogen")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Flammable, Combustible Gas", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20 Flammable or combustible liquid, other")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("21 Ether, pentane-type flammable liquid")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22 JP-4 jet fuel and methyl ethyl ketone")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23 Gasoline")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24 Turpentine, butyl-alcohol-type flammable liquid")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25 Kerosene, No.1 and 2 fuel oil, diesel fuel")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26 Cottonseed oil, creosote-oil-type combustible")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27 Cooking oil, transformer or lubricating oil")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("28 Ethanol")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Flammable, Combustible Liquid", New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30 Volatile solid or chemical, other")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("31 Fat, grease, butter, margarine, lard")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("32 Petroleum jelly and non-food grease")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33 Polish, paraffin, wax")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("34 Adhesive, resin, tar, glue, asphalt, pitch")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35 Paint, varnish—applied")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36 Combustible metal, included are magnesium")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("37 Solid chemical, included are explosives")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("38 Radioactive material")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Volatile Solid or Chemical", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26})
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("41 Plastic")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Plastic", New System.Windows.Forms.TreeNode() {TreeNode28})
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50 Natural product, other")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("51 Rubber, excluding synthetic rubbers")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("52 Cork")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("53 Leather")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("54 Hay, straw")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55 Grain, natural fiber (preprocess)")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("56 Coal, coke, briquettes, peat")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("57 Food, starch, excluding fat and grease")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("58 Tobacco")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Natural Product", New System.Windows.Forms.TreeNode() {TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38})
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60 Wood or paper, processed, other")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("61 Wood chips, sawdust, shavings")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("62 Round timber, including round posts, poles")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("63 Sawn wood, including all finished lumber")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("64 Plywood")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("65 Fiberboard, particleboard, and hardboard")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("66 Wood pulp, wood fiber")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("67 Paper, including cellulose, waxed paper")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("68 Cardboard")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Wood or Paper - Processed", New System.Windows.Forms.TreeNode() {TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70 Fabric, textile, fur, other")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("71 Fabric, fiber, cotton, blends, rayon, wool")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("74 Fur, silk, other fabric.")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("75 Wig")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("76 Human hair")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("77 Plastic-coated fabric")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fabric, Textiles, Fur", New System.Windows.Forms.TreeNode() {TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54, TreeNode55})
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80 Material compounded with oil, other")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("81 Linoleum")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("82 Oilcloth")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("86 Asphalt-treated material")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Material Compounded with Oil", New System.Windows.Forms.TreeNode() {TreeNode57, TreeNode58, TreeNode59, TreeNode60})
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("99 Multiple types of material")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("00 Other, not listed in tree")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("UU Undetermined")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTypeOfMaterialFirstIgnitedTree))
        Me.TypeOfMaterialFirstIgnitedTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'TypeOfMaterialFirstIgnitedTreeView
        '
        Me.TypeOfMaterialFirstIgnitedTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypeOfMaterialFirstIgnitedTreeView.Location = New System.Drawing.Point(0, 0)
        Me.TypeOfMaterialFirstIgnitedTreeView.Name = "TypeOfMaterialFirstIgnitedTreeView"
        TreeNode1.ForeColor = System.Drawing.Color.Blue
        TreeNode1.Name = "Node9"
        TreeNode1.Text = "10 Flammable gas, other"
        TreeNode2.ForeColor = System.Drawing.Color.Blue
        TreeNode2.Name = "Node11"
        TreeNode2.Text = "11 Natural gas"
        TreeNode3.ForeColor = System.Drawing.Color.Blue
        TreeNode3.Name = "Node16"
        TreeNode3.Text = "12 LP gas"
        TreeNode4.ForeColor = System.Drawing.Color.Blue
        TreeNode4.Name = "Node17"
        TreeNode4.Text = "13 Anesthetic gas"
        TreeNode5.ForeColor = System.Drawing.Color.Blue
        TreeNode5.Name = "Node18"
        TreeNode5.Text = "14 Acetylene gas"
        TreeNode6.ForeColor = System.Drawing.Color.Blue
        TreeNode6.Name = "Node19"
        TreeNode6.Text = "15 Hydrogen"
        TreeNode7.Name = "Node0"
        TreeNode7.Text = "Flammable, Combustible Gas"
        TreeNode8.ForeColor = System.Drawing.Color.Blue
        TreeNode8.Name = "Node20"
        TreeNode8.Text = "20 Flammable or combustible liquid, other"
        TreeNode9.ForeColor = System.Drawing.Color.Blue
        TreeNode9.Name = "Node10"
        TreeNode9.Text = "21 Ether, pentane-type flammable liquid"
        TreeNode10.ForeColor = System.Drawing.Color.Blue
        TreeNode10.Name = "Node11"
        TreeNode10.Text = "22 JP-4 jet fuel and methyl ethyl ketone"
        TreeNode11.ForeColor = System.Drawing.Color.Blue
        TreeNode11.Name = "Node12"
        TreeNode11.Text = "23 Gasoline"
        TreeNode12.ForeColor = System.Drawing.Color.Blue
        TreeNode12.Name = "Node13"
        TreeNode12.Text = "24 Turpentine, butyl-alcohol-type flammable liquid"
        TreeNode13.ForeColor = System.Drawing.Color.Blue
        TreeNode13.Name = "Node14"
        TreeNode13.Text = "25 Kerosene, No.1 and 2 fuel oil, diesel fuel"
        TreeNode14.ForeColor = System.Drawing.Color.Blue
        TreeNode14.Name = "Node15"
        TreeNode14.Text = "26 Cottonseed oil, creosote-oil-type combustible"
        TreeNode15.ForeColor = System.Drawing.Color.Blue
        TreeNode15.Name = "Node111"
        TreeNode15.Text = "27 Cooking oil, transformer or lubricating oil"
        TreeNode16.ForeColor = System.Drawing.Color.Blue
        TreeNode16.Name = "Node112"
        TreeNode16.Text = "28 Ethanol"
        TreeNode17.Name = "Node1"
        TreeNode17.Text = "Flammable, Combustible Liquid"
        TreeNode18.ForeColor = System.Drawing.Color.Blue
        TreeNode18.Name = "Node17"
        TreeNode18.Text = "30 Volatile solid or chemical, other"
        TreeNode19.ForeColor = System.Drawing.Color.Blue
        TreeNode19.Name = "Node18"
        TreeNode19.Text = "31 Fat, grease, butter, margarine, lard"
        TreeNode20.ForeColor = System.Drawing.Color.Blue
        TreeNode20.Name = "Node19"
        TreeNode20.Text = "32 Petroleum jelly and non-food grease"
        TreeNode21.ForeColor = System.Drawing.Color.Blue
        TreeNode21.Name = "Node20"
        TreeNode21.Text = "33 Polish, paraffin, wax"
        TreeNode22.ForeColor = System.Drawing.Color.Blue
        TreeNode22.Name = "Node21"
        TreeNode22.Text = "34 Adhesive, resin, tar, glue, asphalt, pitch"
        TreeNode23.ForeColor = System.Drawing.Color.Blue
        TreeNode23.Name = "Node22"
        TreeNode23.Text = "35 Paint, varnish—applied"
        TreeNode24.ForeColor = System.Drawing.Color.Blue
        TreeNode24.Name = "Node23"
        TreeNode24.Text = "36 Combustible metal, included are magnesium"
        TreeNode25.ForeColor = System.Drawing.Color.Blue
        TreeNode25.Name = "Node24"
        TreeNode25.Text = "37 Solid chemical, included are explosives"
        TreeNode26.ForeColor = System.Drawing.Color.Blue
        TreeNode26.Name = "Node25"
        TreeNode26.Text = "38 Radioactive material"
        TreeNode27.Name = "Node2"
        TreeNode27.Text = "Volatile Solid or Chemical"
        TreeNode28.ForeColor = System.Drawing.Color.Blue
        TreeNode28.Name = "Node26"
        TreeNode28.Text = "41 Plastic"
        TreeNode29.Name = "Node3"
        TreeNode29.Text = "Plastic"
        TreeNode30.ForeColor = System.Drawing.Color.Blue
        TreeNode30.Name = "Node35"
        TreeNode30.Text = "50 Natural product, other"
        TreeNode31.ForeColor = System.Drawing.Color.Blue
        TreeNode31.Name = "Node36"
        TreeNode31.Text = "51 Rubber, excluding synthetic rubbers"
        TreeNode32.ForeColor = System.Drawing.Color.Blue
        TreeNode32.Name = "Node37"
        TreeNode32.Text = "52 Cork"
        TreeNode33.ForeColor = System.Drawing.Color.Blue
        TreeNode33.Name = "Node38"
        TreeNode33.Text = "53 Leather"
        TreeNode34.ForeColor = System.Drawing.Color.Blue
        TreeNode34.Name = "Node39"
        TreeNode34.Text = "54 Hay, straw"
        TreeNode35.ForeColor = System.Drawing.Color.Blue
        TreeNode35.Name = "Node40"
        TreeNode35.Text = "55 Grain, natural fiber (preprocess)"
        TreeNode36.ForeColor = System.Drawing.Color.Blue
        TreeNode36.Name = "Node41"
        TreeNode36.Text = "56 Coal, coke, briquettes, peat"
        TreeNode37.ForeColor = System.Drawing.Color.Blue
        TreeNode37.Name = "Node42"
        TreeNode37.Text = "57 Food, starch, excluding fat and grease"
        TreeNode38.ForeColor = System.Drawing.Color.Blue
        TreeNode38.Name = "Node110"
        TreeNode38.Text = "58 Tobacco"
        TreeNode39.Name = "Node4"
        TreeNode39.Text = "Natural Product"
        TreeNode40.ForeColor = System.Drawing.Color.Blue
        TreeNode40.Name = "Node43"
        TreeNode40.Text = "60 Wood or paper, processed, other"
        TreeNode41.ForeColor = System.Drawing.Color.Blue
        TreeNode41.Name = "Node44"
        TreeNode41.Text = "61 Wood chips, sawdust, shavings"
        TreeNode42.ForeColor = System.Drawing.Color.Blue
        TreeNode42.Name = "Node45"
        TreeNode42.Text = "62 Round timber, including round posts, poles"
        TreeNode43.ForeColor = System.Drawing.Color.Blue
        TreeNode43.Name = "Node46"
        TreeNode43.Text = "63 Sawn wood, including all finished lumber"
        TreeNode44.ForeColor = System.Drawing.Color.Blue
        TreeNode44.Name = "Node47"
        TreeNode44.Text = "64 Plywood"
        TreeNode45.ForeColor = System.Drawing.Color.Blue
        TreeNode45.Name = "Node48"
        TreeNode45.Text = "65 Fiberboard, particleboard, and hardboard"
        TreeNode46.ForeColor = System.Drawing.Color.Blue
        TreeNode46.Name = "Node49"
        TreeNode46.Text = "66 Wood pulp, wood fiber"
        TreeNode47.ForeColor = System.Drawing.Color.Blue
        TreeNode47.Name = "Node50"
        TreeNode47.Text = "67 Paper, including cellulose, waxed paper"
        TreeNode48.ForeColor = System.Drawing.Color.Blue
        TreeNode48.Name = "Node51"
        TreeNode48.Text = "68 Cardboard"
        TreeNode49.Name = "Node4"
        TreeNode49.Text = "Wood or Paper - Processed"
        TreeNode50.ForeColor = System.Drawing.Color.Blue
        TreeNode50.Name = "Node52"
        TreeNode50.Text = "70 Fabric, textile, fur, other"
        TreeNode51.ForeColor = System.Drawing.Color.Blue
        TreeNode51.Name = "Node53"
        TreeNode51.Text = "71 Fabric, fiber, cotton, blends, rayon, wool"
        TreeNode52.ForeColor = System.Drawing.Color.Blue
        TreeNode52.Name = "Node54"
        TreeNode52.Text = "74 Fur, silk, other fabric."
        TreeNode53.ForeColor = System.Drawing.Color.Blue
        TreeNode53.Name = "Node55"
        TreeNode53.Text = "75 Wig"
        TreeNode54.ForeColor = System.Drawing.Color.Blue
        TreeNode54.Name = "Node56"
        TreeNode54.Text = "76 Human hair"
        TreeNode55.ForeColor = System.Drawing.Color.Blue
        TreeNode55.Name = "Node57"
        TreeNode55.Text = "77 Plastic-coated fabric"
        TreeNode56.Name = "Node5"
        TreeNode56.Text = "Fabric, Textiles, Fur"
        TreeNode57.ForeColor = System.Drawing.Color.Blue
        TreeNode57.Name = "Node61"
        TreeNode57.Text = "80 Material compounded with oil, other"
        TreeNode58.ForeColor = System.Drawing.Color.Blue
        TreeNode58.Name = "Node62"
        TreeNode58.Text = "81 Linoleum"
        TreeNode59.ForeColor = System.Drawing.Color.Blue
        TreeNode59.Name = "Node63"
        TreeNode59.Text = "82 Oilcloth"
        TreeNode60.ForeColor = System.Drawing.Color.Blue
        TreeNode60.Name = "Node64"
        TreeNode60.Text = "86 Asphalt-treated material"
        TreeNode61.Name = "Node6"
        TreeNode61.Text = "Material Compounded with Oil"
        TreeNode62.ForeColor = System.Drawing.Color.Blue
        TreeNode62.Name = "Node90"
        TreeNode62.Text = "99 Multiple types of material"
        TreeNode63.ForeColor = System.Drawing.Color.Blue
        TreeNode63.Name = "Node88"
        TreeNode63.Text = "00 Other, not listed in tree"
        TreeNode64.ForeColor = System.Drawing.Color.Blue
        TreeNode64.Name = "Node89"
        TreeNode64.Text = "UU Undetermined"
        Me.TypeOfMaterialFirstIgnitedTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode17, TreeNode27, TreeNode29, TreeNode39, TreeNode49, TreeNode56, TreeNode61, TreeNode62, TreeNode63, TreeNode64})
        Me.TypeOfMaterialFirstIgnitedTreeView.Size = New System.Drawing.Size(384, 586)
        Me.TypeOfMaterialFirstIgnitedTreeView.TabIndex = 3
        '
        'frmTypeOfMaterialFirstIgnitedTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 586)
        Me.Controls.Add(Me.TypeOfMaterialFirstIgnitedTreeView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTypeOfMaterialFirstIgnitedTree"
        Me.Text = "Type of Material First Ignited"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TypeOfMaterialFirstIgnitedTreeView As TreeView
End Class
