<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmItemFirstIgnitedTree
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
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10 Structural component or finish, other")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("11 Exterior roof covering, surface, finish")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12 Exterior sidewall covering, surface, finish")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("13 Exterior trim, including doors")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14 Floor covering or rug/carpet/mat, surface")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("15 Interior wall covering excluding drapes, etc.")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16 Interior ceiling covering or finish")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("17 Structural member or framing")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18 Thermal, acoustical insulation")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Structural Component, Finish", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20 Furniture, utensils, other")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("21 Upholstered sofa, chair, vehicle seats")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22 Non-upholstered chair, bench")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23 Cabinetry (including built-in)")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24 Ironing board")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25 Appliance housing or casing")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26 Household utensils")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Furniture, Utensils, Including built-in furniture", New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30 Soft goods, wearing apparel, other")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("31 Mattress, pillow")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("32 Bedding; blanket, sheet, comforter")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33 Linen; other than bedding")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("34 Wearing apparel not on a person")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35 Wearing apparel on a person")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36 Curtain, blind, drapery, tapestry")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("37 Goods not made up, including fabrics")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("38 Luggage")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Soft Goods, Wearing Apparel", New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30})
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40 Adornment, recreational material, signs, other")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("41 Christmas tree")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("42 Decoration")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("43 Sign, including outdoor signs such as billboard")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("44 Chips, including wood chips")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45 Toy, game")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("46 Awning, canopy")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("47 Tarpaulin, tent")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adornment, Recreatational Material, Signs", New System.Windows.Forms.TreeNode() {TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50 Storage supplies, other")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("51 Box, carton, bag, basket, barrel")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("52 Material being used to make a product")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("53 Pallet, skid (empty)")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("54 Cord, rope, twine, yarn")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55 Packing, wrapping material")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("56 Baled goods or material")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("57 Bulk storage")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("58 Palletized material, material stored on pallets")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("59 Rolled, wound material (paper and fabrics)")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Storage Supplies", New System.Windows.Forms.TreeNode() {TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50})
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60 Liquids, piping, filters, other")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("61 Atomized liquid, vaporized liquid, aerosol.")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("62 Flammable liquid/gas - in/from engine or burner")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("63 Flammable liquid/gas - in/from final container")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("64 Flammable liquid/gas in container or pipe")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("65 Flammable liquid/gas - uncontained")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("66 Pipe, duct, conduit, hose")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("67 Pipe, duct, conduit, hose covering")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("68 Filter, including evaporative cooler pads")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Liquids, Piping, Filters", New System.Windows.Forms.TreeNode() {TreeNode52, TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60})
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70 Organic materials, other")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("71 Agricultural crops")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("72 Light vegetation - not crop, including grass")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("73 Heavy vegetation - not crop, including trees")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("74 Animal, living or dead")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("75 Human, living or dead")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("76 Cooking materials, including edible materials")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("77 Feathers or fur, not on bird or animal")
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Organtic Materials", New System.Windows.Forms.TreeNode() {TreeNode62, TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69})
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("81 Electrical wire, cable insulation")
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("82 Transformer, including transformer fluids")
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("83 Conveyor belt, drive belt, V-belt")
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("84 Tire")
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("85 Railroad ties")
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("86 Fence, pole")
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("87 Fertilizer")
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("88 Pyrotechnics, explosives")
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("91 Book")
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("92 Magazine, newspaper, writing paper")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("93 Adhesive")
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("94 Dust, fiber, lint, including sawdust")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("95 Film, residue, including paint and resin")
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("96 Rubbish, trash, waste")
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("97 Oily rags")
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Materials", New System.Windows.Forms.TreeNode() {TreeNode71, TreeNode72, TreeNode73, TreeNode74, TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83, TreeNode84, TreeNode85})
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("99 Multiple items first ignited")
        Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("00 Other, not listed in tree")
        Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("UU Undetermined")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmItemFirstIgnitedTree))
        Me.ItemFirstIgnitedTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'ItemFirstIgnitedTreeView
        '
        Me.ItemFirstIgnitedTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemFirstIgnitedTreeView.Location = New System.Drawing.Point(0, 0)
        Me.ItemFirstIgnitedTreeView.Name = "ItemFirstIgnitedTreeView"
        TreeNode4.ForeColor = System.Drawing.Color.Blue
        TreeNode4.Name = "Node9"
        TreeNode4.Text = "10 Structural component or finish, other"
        TreeNode5.ForeColor = System.Drawing.Color.Blue
        TreeNode5.Name = "Node11"
        TreeNode5.Text = "11 Exterior roof covering, surface, finish"
        TreeNode6.ForeColor = System.Drawing.Color.Blue
        TreeNode6.Name = "Node16"
        TreeNode6.Text = "12 Exterior sidewall covering, surface, finish"
        TreeNode7.ForeColor = System.Drawing.Color.Blue
        TreeNode7.Name = "Node17"
        TreeNode7.Text = "13 Exterior trim, including doors"
        TreeNode8.ForeColor = System.Drawing.Color.Blue
        TreeNode8.Name = "Node18"
        TreeNode8.Text = "14 Floor covering or rug/carpet/mat, surface"
        TreeNode9.ForeColor = System.Drawing.Color.Blue
        TreeNode9.Name = "Node19"
        TreeNode9.Text = "15 Interior wall covering excluding drapes, etc."
        TreeNode10.ForeColor = System.Drawing.Color.Blue
        TreeNode10.Name = "Node91"
        TreeNode10.Text = "16 Interior ceiling covering or finish"
        TreeNode11.ForeColor = System.Drawing.Color.Blue
        TreeNode11.Name = "Node92"
        TreeNode11.Text = "17 Structural member or framing"
        TreeNode12.ForeColor = System.Drawing.Color.Blue
        TreeNode12.Name = "Node3"
        TreeNode12.Text = "18 Thermal, acoustical insulation"
        TreeNode13.Name = "Node0"
        TreeNode13.Text = "Structural Component, Finish"
        TreeNode14.ForeColor = System.Drawing.Color.Blue
        TreeNode14.Name = "Node20"
        TreeNode14.Text = "20 Furniture, utensils, other"
        TreeNode15.ForeColor = System.Drawing.Color.Blue
        TreeNode15.Name = "Node10"
        TreeNode15.Text = "21 Upholstered sofa, chair, vehicle seats"
        TreeNode16.ForeColor = System.Drawing.Color.Blue
        TreeNode16.Name = "Node11"
        TreeNode16.Text = "22 Non-upholstered chair, bench"
        TreeNode17.ForeColor = System.Drawing.Color.Blue
        TreeNode17.Name = "Node12"
        TreeNode17.Text = "23 Cabinetry (including built-in)"
        TreeNode18.ForeColor = System.Drawing.Color.Blue
        TreeNode18.Name = "Node13"
        TreeNode18.Text = "24 Ironing board"
        TreeNode19.ForeColor = System.Drawing.Color.Blue
        TreeNode19.Name = "Node14"
        TreeNode19.Text = "25 Appliance housing or casing"
        TreeNode20.ForeColor = System.Drawing.Color.Blue
        TreeNode20.Name = "Node15"
        TreeNode20.Text = "26 Household utensils"
        TreeNode21.Name = "Node1"
        TreeNode21.Text = "Furniture, Utensils, Including built-in furniture"
        TreeNode22.ForeColor = System.Drawing.Color.Blue
        TreeNode22.Name = "Node17"
        TreeNode22.Text = "30 Soft goods, wearing apparel, other"
        TreeNode23.ForeColor = System.Drawing.Color.Blue
        TreeNode23.Name = "Node18"
        TreeNode23.Text = "31 Mattress, pillow"
        TreeNode24.ForeColor = System.Drawing.Color.Blue
        TreeNode24.Name = "Node19"
        TreeNode24.Text = "32 Bedding; blanket, sheet, comforter"
        TreeNode25.ForeColor = System.Drawing.Color.Blue
        TreeNode25.Name = "Node20"
        TreeNode25.Text = "33 Linen; other than bedding"
        TreeNode26.ForeColor = System.Drawing.Color.Blue
        TreeNode26.Name = "Node21"
        TreeNode26.Text = "34 Wearing apparel not on a person"
        TreeNode27.ForeColor = System.Drawing.Color.Blue
        TreeNode27.Name = "Node22"
        TreeNode27.Text = "35 Wearing apparel on a person"
        TreeNode28.ForeColor = System.Drawing.Color.Blue
        TreeNode28.Name = "Node23"
        TreeNode28.Text = "36 Curtain, blind, drapery, tapestry"
        TreeNode29.ForeColor = System.Drawing.Color.Blue
        TreeNode29.Name = "Node24"
        TreeNode29.Text = "37 Goods not made up, including fabrics"
        TreeNode30.ForeColor = System.Drawing.Color.Blue
        TreeNode30.Name = "Node25"
        TreeNode30.Text = "38 Luggage"
        TreeNode31.Name = "Node2"
        TreeNode31.Text = "Soft Goods, Wearing Apparel"
        TreeNode32.ForeColor = System.Drawing.Color.Blue
        TreeNode32.Name = "Node26"
        TreeNode32.Text = "40 Adornment, recreational material, signs, other"
        TreeNode33.ForeColor = System.Drawing.Color.Blue
        TreeNode33.Name = "Node27"
        TreeNode33.Text = "41 Christmas tree"
        TreeNode34.ForeColor = System.Drawing.Color.Blue
        TreeNode34.Name = "Node28"
        TreeNode34.Text = "42 Decoration"
        TreeNode35.ForeColor = System.Drawing.Color.Blue
        TreeNode35.Name = "Node29"
        TreeNode35.Text = "43 Sign, including outdoor signs such as billboard"
        TreeNode36.ForeColor = System.Drawing.Color.Blue
        TreeNode36.Name = "Node30"
        TreeNode36.Text = "44 Chips, including wood chips"
        TreeNode37.ForeColor = System.Drawing.Color.Blue
        TreeNode37.Name = "Node31"
        TreeNode37.Text = "45 Toy, game"
        TreeNode38.ForeColor = System.Drawing.Color.Blue
        TreeNode38.Name = "Node32"
        TreeNode38.Text = "46 Awning, canopy"
        TreeNode39.ForeColor = System.Drawing.Color.Blue
        TreeNode39.Name = "Node33"
        TreeNode39.Text = "47 Tarpaulin, tent"
        TreeNode40.Name = "Node3"
        TreeNode40.Text = "Adornment, Recreatational Material, Signs"
        TreeNode41.ForeColor = System.Drawing.Color.Blue
        TreeNode41.Name = "Node35"
        TreeNode41.Text = "50 Storage supplies, other"
        TreeNode42.ForeColor = System.Drawing.Color.Blue
        TreeNode42.Name = "Node36"
        TreeNode42.Text = "51 Box, carton, bag, basket, barrel"
        TreeNode43.ForeColor = System.Drawing.Color.Blue
        TreeNode43.Name = "Node37"
        TreeNode43.Text = "52 Material being used to make a product"
        TreeNode44.ForeColor = System.Drawing.Color.Blue
        TreeNode44.Name = "Node38"
        TreeNode44.Text = "53 Pallet, skid (empty)"
        TreeNode45.ForeColor = System.Drawing.Color.Blue
        TreeNode45.Name = "Node39"
        TreeNode45.Text = "54 Cord, rope, twine, yarn"
        TreeNode46.ForeColor = System.Drawing.Color.Blue
        TreeNode46.Name = "Node40"
        TreeNode46.Text = "55 Packing, wrapping material"
        TreeNode47.ForeColor = System.Drawing.Color.Blue
        TreeNode47.Name = "Node41"
        TreeNode47.Text = "56 Baled goods or material"
        TreeNode48.ForeColor = System.Drawing.Color.Blue
        TreeNode48.Name = "Node42"
        TreeNode48.Text = "57 Bulk storage"
        TreeNode49.ForeColor = System.Drawing.Color.Blue
        TreeNode49.Name = "Node110"
        TreeNode49.Text = "58 Palletized material, material stored on pallets"
        TreeNode50.ForeColor = System.Drawing.Color.Blue
        TreeNode50.Name = "Node111"
        TreeNode50.Text = "59 Rolled, wound material (paper and fabrics)"
        TreeNode51.Name = "Node4"
        TreeNode51.Text = "Storage Supplies"
        TreeNode52.ForeColor = System.Drawing.Color.Blue
        TreeNode52.Name = "Node43"
        TreeNode52.Text = "60 Liquids, piping, filters, other"
        TreeNode53.ForeColor = System.Drawing.Color.Blue
        TreeNode53.Name = "Node44"
        TreeNode53.Text = "61 Atomized liquid, vaporized liquid, aerosol."
        TreeNode54.ForeColor = System.Drawing.Color.Blue
        TreeNode54.Name = "Node45"
        TreeNode54.Text = "62 Flammable liquid/gas - in/from engine or burner"
        TreeNode55.ForeColor = System.Drawing.Color.Blue
        TreeNode55.Name = "Node46"
        TreeNode55.Text = "63 Flammable liquid/gas - in/from final container"
        TreeNode56.ForeColor = System.Drawing.Color.Blue
        TreeNode56.Name = "Node47"
        TreeNode56.Text = "64 Flammable liquid/gas in container or pipe"
        TreeNode57.ForeColor = System.Drawing.Color.Blue
        TreeNode57.Name = "Node48"
        TreeNode57.Text = "65 Flammable liquid/gas - uncontained"
        TreeNode58.ForeColor = System.Drawing.Color.Blue
        TreeNode58.Name = "Node49"
        TreeNode58.Text = "66 Pipe, duct, conduit, hose"
        TreeNode59.ForeColor = System.Drawing.Color.Blue
        TreeNode59.Name = "Node50"
        TreeNode59.Text = "67 Pipe, duct, conduit, hose covering"
        TreeNode60.ForeColor = System.Drawing.Color.Blue
        TreeNode60.Name = "Node51"
        TreeNode60.Text = "68 Filter, including evaporative cooler pads"
        TreeNode61.Name = "Node4"
        TreeNode61.Text = "Liquids, Piping, Filters"
        TreeNode62.ForeColor = System.Drawing.Color.Blue
        TreeNode62.Name = "Node52"
        TreeNode62.Text = "70 Organic materials, other"
        TreeNode63.ForeColor = System.Drawing.Color.Blue
        TreeNode63.Name = "Node53"
        TreeNode63.Text = "71 Agricultural crops"
        TreeNode64.ForeColor = System.Drawing.Color.Blue
        TreeNode64.Name = "Node54"
        TreeNode64.Text = "72 Light vegetation - not crop, including grass"
        TreeNode65.ForeColor = System.Drawing.Color.Blue
        TreeNode65.Name = "Node55"
        TreeNode65.Text = "73 Heavy vegetation - not crop, including trees"
        TreeNode66.ForeColor = System.Drawing.Color.Blue
        TreeNode66.Name = "Node56"
        TreeNode66.Text = "74 Animal, living or dead"
        TreeNode67.ForeColor = System.Drawing.Color.Blue
        TreeNode67.Name = "Node57"
        TreeNode67.Text = "75 Human, living or dead"
        TreeNode68.ForeColor = System.Drawing.Color.Blue
        TreeNode68.Name = "Node58"
        TreeNode68.Text = "76 Cooking materials, including edible materials"
        TreeNode69.ForeColor = System.Drawing.Color.Blue
        TreeNode69.Name = "Node59"
        TreeNode69.Text = "77 Feathers or fur, not on bird or animal"
        TreeNode70.Name = "Node5"
        TreeNode70.Text = "Organtic Materials"
        TreeNode71.ForeColor = System.Drawing.Color.Blue
        TreeNode71.Name = "Node62"
        TreeNode71.Text = "81 Electrical wire, cable insulation"
        TreeNode72.ForeColor = System.Drawing.Color.Blue
        TreeNode72.Name = "Node63"
        TreeNode72.Text = "82 Transformer, including transformer fluids"
        TreeNode73.ForeColor = System.Drawing.Color.Blue
        TreeNode73.Name = "Node64"
        TreeNode73.Text = "83 Conveyor belt, drive belt, V-belt"
        TreeNode74.ForeColor = System.Drawing.Color.Blue
        TreeNode74.Name = "Node65"
        TreeNode74.Text = "84 Tire"
        TreeNode75.ForeColor = System.Drawing.Color.Blue
        TreeNode75.Name = "Node66"
        TreeNode75.Text = "85 Railroad ties"
        TreeNode76.ForeColor = System.Drawing.Color.Blue
        TreeNode76.Name = "Node67"
        TreeNode76.Text = "86 Fence, pole"
        TreeNode77.ForeColor = System.Drawing.Color.Blue
        TreeNode77.Name = "Node68"
        TreeNode77.Text = "87 Fertilizer"
        TreeNode78.ForeColor = System.Drawing.Color.Blue
        TreeNode78.Name = "Node69"
        TreeNode78.Text = "88 Pyrotechnics, explosives"
        TreeNode79.ForeColor = System.Drawing.Color.Blue
        TreeNode79.Name = "Node95"
        TreeNode79.Text = "91 Book"
        TreeNode80.ForeColor = System.Drawing.Color.Blue
        TreeNode80.Name = "Node96"
        TreeNode80.Text = "92 Magazine, newspaper, writing paper"
        TreeNode81.ForeColor = System.Drawing.Color.Blue
        TreeNode81.Name = "Node97"
        TreeNode81.Text = "93 Adhesive"
        TreeNode82.ForeColor = System.Drawing.Color.Blue
        TreeNode82.Name = "Node98"
        TreeNode82.Text = "94 Dust, fiber, lint, including sawdust"
        TreeNode83.ForeColor = System.Drawing.Color.Blue
        TreeNode83.Name = "Node99"
        TreeNode83.Text = "95 Film, residue, including paint and resin"
        TreeNode84.ForeColor = System.Drawing.Color.Blue
        TreeNode84.Name = "Node100"
        TreeNode84.Text = "96 Rubbish, trash, waste"
        TreeNode85.ForeColor = System.Drawing.Color.Blue
        TreeNode85.Name = "Node101"
        TreeNode85.Text = "97 Oily rags"
        TreeNode86.Name = "Node6"
        TreeNode86.Text = "General Materials"
        TreeNode87.ForeColor = System.Drawing.Color.Blue
        TreeNode87.Name = "Node90"
        TreeNode87.Text = "99 Multiple items first ignited"
        TreeNode88.ForeColor = System.Drawing.Color.Blue
        TreeNode88.Name = "Node88"
        TreeNode88.Text = "00 Other, not listed in tree"
        TreeNode89.ForeColor = System.Drawing.Color.Blue
        TreeNode89.Name = "Node89"
        TreeNode89.Text = "UU Undetermined"
        Me.ItemFirstIgnitedTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode21, TreeNode31, TreeNode40, TreeNode51, TreeNode61, TreeNode70, TreeNode86, TreeNode87, TreeNode88, TreeNode89})
        Me.ItemFirstIgnitedTreeView.Size = New System.Drawing.Size(384, 586)
        Me.ItemFirstIgnitedTreeView.TabIndex = 2
        '
        'frmItemFirstIgnitedTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 586)
        Me.Controls.Add(Me.ItemFirstIgnitedTreeView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmItemFirstIgnitedTree"
        Me.Text = "Item First Ignited"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ItemFirstIgnitedTreeView As TreeView
End Class
