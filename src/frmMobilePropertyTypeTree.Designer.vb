<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMobilePropertyTypeTree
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10 Passenger or road vehicles, other")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("11 Automobile, ambulance, race car")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12 Bus, school bus, trackless trolley")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("13 Off-road recreational vehicle")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14 Motor home, camper, bookmobile.")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("15 Trailer - travel, designed to be towed")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16 Trailer - camping, collapsible")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("17 Mobile home")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18 Motorcycle, trail bike")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Passenger road vehicles", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20 Freight road transport vehicle, other")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("21 General use truck, dump truck, fire apparatus")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22 Pickup truck, hauling rig (non-motorized)")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23 Trailer - semi, designed for freight")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24 Tank truck - nonflammable cargo")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25 Tank truck - flammable or combustible liquid")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26 Tank truck - compressed gas or LP-gas")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27 Garbage, waste, refuse truck")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Freight road vehicles", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30 Rail transport vehicle, other")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("31 Diner car, passenger car")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("32 Box, freight, or hopper car")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33 Tank car")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("34 Container or piggyback car")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35 Engine/locomotive")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36 Rapid transit car, trolley - self-powered")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("37 Maintenance equipment car")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rail transport vehicles", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40 Water transport vessel, other")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("41 Boat less than 65 ft")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("42 Boat or ship >= 65 ft")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("43 Cruise liner or passenger ship")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("44 Tank ship")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45 Personal water craft")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("46 Cargo or military ship > 1,000 tons")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("47 Non-self-propelled vessel")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("48 Commercial fishing or processing vessel")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("49 Sailboats")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Water vessels", New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38})
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50 Air transport vehicles, other")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("51 Personal aircraft less than 12,500 lb")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("52 Personal aircraft >= 12,500 lb")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("53 Commercial aircraft: propeller")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("54 Commercial aircraft: turbine powered")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55 Helicopters, nonmilitary")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("56 Military fixed-wing aircraft")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("57 Military non-fixed-wing aircraft")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("58 Balloon vehicles")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Air transport vehicles", New System.Windows.Forms.TreeNode() {TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60 Industrial, construction, agricultural, other")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("61 Construction vehicle")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("63 Loader - industrial, fork lift, tow motor, stac")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("64 Crane")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("65 Agricultural vehicle, baler, chopper")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("67 Timber harvest vehicle")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Industrial, Agricultural, Construction vehicles", New System.Windows.Forms.TreeNode() {TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54, TreeNode55})
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("71 Home, garden vehicle")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("73 Shipping container, mechanically moved")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("74 Armored vehicle")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("75 Missile, rocket, space vehicle")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("76 Aerial tramway vehicle")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mobile property miscellaneous", New System.Windows.Forms.TreeNode() {TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61})
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("00 Mobile Property Other, not listed in tree")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NN None")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMobilePropertyTypeTree))
        Me.MobilePropertyTypeTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'MobilePropertyTypeTreeView
        '
        Me.MobilePropertyTypeTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MobilePropertyTypeTreeView.Location = New System.Drawing.Point(0, 0)
        Me.MobilePropertyTypeTreeView.Name = "MobilePropertyTypeTreeView"
        TreeNode1.ForeColor = System.Drawing.Color.Blue
        TreeNode1.Name = "Node9"
        TreeNode1.Text = "10 Passenger or road vehicles, other"
        TreeNode2.ForeColor = System.Drawing.Color.Blue
        TreeNode2.Name = "Node 120"
        TreeNode2.Text = "11 Automobile, ambulance, race car"
        TreeNode3.ForeColor = System.Drawing.Color.Blue
        TreeNode3.Name = "Node16"
        TreeNode3.Text = "12 Bus, school bus, trackless trolley"
        TreeNode4.ForeColor = System.Drawing.Color.Blue
        TreeNode4.Name = "Node17"
        TreeNode4.Text = "13 Off-road recreational vehicle"
        TreeNode5.ForeColor = System.Drawing.Color.Blue
        TreeNode5.Name = "Node18"
        TreeNode5.Text = "14 Motor home, camper, bookmobile."
        TreeNode6.ForeColor = System.Drawing.Color.Blue
        TreeNode6.Name = "Node19"
        TreeNode6.Text = "15 Trailer - travel, designed to be towed"
        TreeNode7.ForeColor = System.Drawing.Color.Blue
        TreeNode7.Name = "Node1"
        TreeNode7.Text = "16 Trailer - camping, collapsible"
        TreeNode8.ForeColor = System.Drawing.Color.Blue
        TreeNode8.Name = "Node2"
        TreeNode8.Text = "17 Mobile home"
        TreeNode9.ForeColor = System.Drawing.Color.Blue
        TreeNode9.Name = "Node3"
        TreeNode9.Text = "18 Motorcycle, trail bike"
        TreeNode10.Name = "Node0"
        TreeNode10.Text = "Passenger road vehicles"
        TreeNode11.ForeColor = System.Drawing.Color.Blue
        TreeNode11.Name = "Node20"
        TreeNode11.Text = "20 Freight road transport vehicle, other"
        TreeNode12.ForeColor = System.Drawing.Color.Blue
        TreeNode12.Name = "Node10"
        TreeNode12.Text = "21 General use truck, dump truck, fire apparatus"
        TreeNode13.ForeColor = System.Drawing.Color.Blue
        TreeNode13.Name = "Node11"
        TreeNode13.Text = "22 Pickup truck, hauling rig (non-motorized)"
        TreeNode14.ForeColor = System.Drawing.Color.Blue
        TreeNode14.Name = "Node12"
        TreeNode14.Text = "23 Trailer - semi, designed for freight"
        TreeNode15.ForeColor = System.Drawing.Color.Blue
        TreeNode15.Name = "Node13"
        TreeNode15.Text = "24 Tank truck - nonflammable cargo"
        TreeNode16.ForeColor = System.Drawing.Color.Blue
        TreeNode16.Name = "Node14"
        TreeNode16.Text = "25 Tank truck - flammable or combustible liquid"
        TreeNode17.ForeColor = System.Drawing.Color.Blue
        TreeNode17.Name = "Node15"
        TreeNode17.Text = "26 Tank truck - compressed gas or LP-gas"
        TreeNode18.ForeColor = System.Drawing.Color.Blue
        TreeNode18.Name = "Node16"
        TreeNode18.Text = "27 Garbage, waste, refuse truck"
        TreeNode19.Name = "Node1"
        TreeNode19.Text = "Freight road vehicles"
        TreeNode20.ForeColor = System.Drawing.Color.Blue
        TreeNode20.Name = "Node17"
        TreeNode20.Text = "30 Rail transport vehicle, other"
        TreeNode21.ForeColor = System.Drawing.Color.Blue
        TreeNode21.Name = "Node18"
        TreeNode21.Text = "31 Diner car, passenger car"
        TreeNode22.ForeColor = System.Drawing.Color.Blue
        TreeNode22.Name = "Node19"
        TreeNode22.Text = "32 Box, freight, or hopper car"
        TreeNode23.ForeColor = System.Drawing.Color.Blue
        TreeNode23.Name = "Node20"
        TreeNode23.Text = "33 Tank car"
        TreeNode24.ForeColor = System.Drawing.Color.Blue
        TreeNode24.Name = "Node21"
        TreeNode24.Text = "34 Container or piggyback car"
        TreeNode25.ForeColor = System.Drawing.Color.Blue
        TreeNode25.Name = "Node22"
        TreeNode25.Text = "35 Engine/locomotive"
        TreeNode26.ForeColor = System.Drawing.Color.Blue
        TreeNode26.Name = "Node23"
        TreeNode26.Text = "36 Rapid transit car, trolley - self-powered"
        TreeNode27.ForeColor = System.Drawing.Color.Blue
        TreeNode27.Name = "Node24"
        TreeNode27.Text = "37 Maintenance equipment car"
        TreeNode28.Name = "Node2"
        TreeNode28.Text = "Rail transport vehicles"
        TreeNode29.ForeColor = System.Drawing.Color.Blue
        TreeNode29.Name = "Node26"
        TreeNode29.Text = "40 Water transport vessel, other"
        TreeNode30.ForeColor = System.Drawing.Color.Blue
        TreeNode30.Name = "Node27"
        TreeNode30.Text = "41 Boat less than 65 ft"
        TreeNode31.ForeColor = System.Drawing.Color.Blue
        TreeNode31.Name = "Node28"
        TreeNode31.Text = "42 Boat or ship >= 65 ft"
        TreeNode32.ForeColor = System.Drawing.Color.Blue
        TreeNode32.Name = "Node29"
        TreeNode32.Text = "43 Cruise liner or passenger ship"
        TreeNode33.ForeColor = System.Drawing.Color.Blue
        TreeNode33.Name = "Node30"
        TreeNode33.Text = "44 Tank ship"
        TreeNode34.ForeColor = System.Drawing.Color.Blue
        TreeNode34.Name = "Node31"
        TreeNode34.Text = "45 Personal water craft"
        TreeNode35.ForeColor = System.Drawing.Color.Blue
        TreeNode35.Name = "Node32"
        TreeNode35.Text = "46 Cargo or military ship > 1,000 tons"
        TreeNode36.ForeColor = System.Drawing.Color.Blue
        TreeNode36.Name = "Node33"
        TreeNode36.Text = "47 Non-self-propelled vessel"
        TreeNode37.ForeColor = System.Drawing.Color.Blue
        TreeNode37.Name = "Node34"
        TreeNode37.Text = "48 Commercial fishing or processing vessel"
        TreeNode38.ForeColor = System.Drawing.Color.Blue
        TreeNode38.Name = "Node34"
        TreeNode38.Text = "49 Sailboats"
        TreeNode39.Name = "Node3"
        TreeNode39.Text = "Water vessels"
        TreeNode40.ForeColor = System.Drawing.Color.Blue
        TreeNode40.Name = "Node35"
        TreeNode40.Text = "50 Air transport vehicles, other"
        TreeNode41.ForeColor = System.Drawing.Color.Blue
        TreeNode41.Name = "Node36"
        TreeNode41.Text = "51 Personal aircraft less than 12,500 lb"
        TreeNode42.ForeColor = System.Drawing.Color.Blue
        TreeNode42.Name = "Node37"
        TreeNode42.Text = "52 Personal aircraft >= 12,500 lb"
        TreeNode43.ForeColor = System.Drawing.Color.Blue
        TreeNode43.Name = "Node38"
        TreeNode43.Text = "53 Commercial aircraft: propeller"
        TreeNode44.ForeColor = System.Drawing.Color.Blue
        TreeNode44.Name = "Node39"
        TreeNode44.Text = "54 Commercial aircraft: turbine powered"
        TreeNode45.ForeColor = System.Drawing.Color.Blue
        TreeNode45.Name = "Node40"
        TreeNode45.Text = "55 Helicopters, nonmilitary"
        TreeNode46.ForeColor = System.Drawing.Color.Blue
        TreeNode46.Name = "Node41"
        TreeNode46.Text = "56 Military fixed-wing aircraft"
        TreeNode47.ForeColor = System.Drawing.Color.Blue
        TreeNode47.Name = "Node42"
        TreeNode47.Text = "57 Military non-fixed-wing aircraft"
        TreeNode48.ForeColor = System.Drawing.Color.Blue
        TreeNode48.Name = "Node120"
        TreeNode48.Text = "58 Balloon vehicles"
        TreeNode49.Name = "Node4"
        TreeNode49.Text = "Air transport vehicles"
        TreeNode50.ForeColor = System.Drawing.Color.Blue
        TreeNode50.Name = "Node43"
        TreeNode50.Text = "60 Industrial, construction, agricultural, other"
        TreeNode51.ForeColor = System.Drawing.Color.Blue
        TreeNode51.Name = "Node44"
        TreeNode51.Text = "61 Construction vehicle"
        TreeNode52.ForeColor = System.Drawing.Color.Blue
        TreeNode52.Name = "Node45"
        TreeNode52.Text = "63 Loader - industrial, fork lift, tow motor, stac"
        TreeNode53.ForeColor = System.Drawing.Color.Blue
        TreeNode53.Name = "Node46"
        TreeNode53.Text = "64 Crane"
        TreeNode54.ForeColor = System.Drawing.Color.Blue
        TreeNode54.Name = "Node49"
        TreeNode54.Text = "65 Agricultural vehicle, baler, chopper"
        TreeNode55.ForeColor = System.Drawing.Color.Blue
        TreeNode55.Name = "Node47"
        TreeNode55.Text = "67 Timber harvest vehicle"
        TreeNode56.Name = "Node4"
        TreeNode56.Text = "Industrial, Agricultural, Construction vehicles"
        TreeNode57.ForeColor = System.Drawing.Color.Blue
        TreeNode57.Name = "Node52"
        TreeNode57.Text = "71 Home, garden vehicle"
        TreeNode58.ForeColor = System.Drawing.Color.Blue
        TreeNode58.Name = "Node53"
        TreeNode58.Text = "73 Shipping container, mechanically moved"
        TreeNode59.ForeColor = System.Drawing.Color.Blue
        TreeNode59.Name = "Node54"
        TreeNode59.Text = "74 Armored vehicle"
        TreeNode60.ForeColor = System.Drawing.Color.Blue
        TreeNode60.Name = "Node55"
        TreeNode60.Text = "75 Missile, rocket, space vehicle"
        TreeNode61.ForeColor = System.Drawing.Color.Blue
        TreeNode61.Name = "Node56"
        TreeNode61.Text = "76 Aerial tramway vehicle"
        TreeNode62.Name = "Node5"
        TreeNode62.Text = "Mobile property miscellaneous"
        TreeNode63.ForeColor = System.Drawing.Color.Blue
        TreeNode63.Name = "Node88"
        TreeNode63.Text = "00 Mobile Property Other, not listed in tree"
        TreeNode64.ForeColor = System.Drawing.Color.Blue
        TreeNode64.Name = "Node118"
        TreeNode64.Text = "NN None"
        Me.MobilePropertyTypeTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode19, TreeNode28, TreeNode39, TreeNode49, TreeNode56, TreeNode62, TreeNode63, TreeNode64})
        Me.MobilePropertyTypeTreeView.Size = New System.Drawing.Size(384, 586)
        Me.MobilePropertyTypeTreeView.TabIndex = 3
        '
        'frmMobilePropertyTypeTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 586)
        Me.Controls.Add(Me.MobilePropertyTypeTreeView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMobilePropertyTypeTree"
        Me.Text = "Mobile Property Type"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MobilePropertyTypeTreeView As TreeView
End Class
