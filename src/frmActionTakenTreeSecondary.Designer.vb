<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActionTakenTreeSecondary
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
        Dim Node9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10 Fire control or extinguishment, other")
        Dim Node10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("11 Extinguishment by fire service personnel")
        Dim Node11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12 Salvage & overhaul")
        Dim Node16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("13 Establish fire lines (wildfire)")
        Dim Node17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14 Contain fire (wildland)")
        Dim Node18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("15 Confine fire (wildland)")
        Dim Node19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16 Control fire (wildland)")
        Dim Node20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("17 Manage prescribed fire (wildland)")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fire control or extinguishment", New System.Windows.Forms.TreeNode() {Node9, Node10, Node11, Node16, Node17, Node18, Node19, Node20})
        Dim Node22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20 Search & rescue, other")
        Dim Node23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("21 Search")
        Dim Node24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22 Rescue, remove from harm")
        Dim Node25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23 Extricate, disentangle")
        Dim Node26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24 Recover body")
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search & Rescue", New System.Windows.Forms.TreeNode() {Node22, Node23, Node24, Node25, Node26})
        Dim Node28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30 Emergency medical services, other")
        Dim Node29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("31 Provide first aid & check for injuries")
        Dim Node30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("32 Provide basic life support (BLS)")
        Dim Node32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("34 Transport person")
        Dim Node31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33 Provide advanced life support (ALS)")
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("EMS & Transport", New System.Windows.Forms.TreeNode() {Node28, Node29, Node30, Node31, Node32})
        Dim Node33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40 Hazardous condition, other")
        Dim Node34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("41 Identify, analyze hazardous materials")
        Dim Node35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("42 HazMat detection, monitoring, sampling")
        Dim Node36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("43 Hazardous materials spill  confinement")
        Dim Node37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("44 Hazardous materials leak  containment")
        Dim Node38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45 Remove hazard")
        Dim Node39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("46 Decontaminate persons or equipment")
        Dim Node40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("47 Decontaminate occupancy or area")
        Dim Node41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("48 Remove hazardous materials")
        Dim Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hazardous condition", New System.Windows.Forms.TreeNode() {Node33, Node34, Node35, Node36, Node37, Node38, Node39, Node40, Node41})
        Dim Node42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50 Fires, rescues & hazardous conditions, other")
        Dim Node43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("51 Ventilate")
        Dim Node44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("52 Forcible entry")
        Dim Node45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("53 Evacuate area")
        Dim Node46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("54 Determine if materials are non-hazardous")
        Dim Node47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55 Establish safe area")
        Dim Node48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("56 Provide air supply")
        Dim Node60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("57 Provide light or electrical power")
        Dim Node61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("58 Operate apparatus or vehicle")
        Dim Node62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fire and Rescue", New System.Windows.Forms.TreeNode() {Node42, Node43, Node44, Node45, Node46, Node47, Node48, Node60, Node61})
        Dim Node49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60 Systems and services, other")
        Dim Node50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("61 Restore municipal services")
        Dim Node51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("62 Restore sprinkler or fire protection system")
        Dim Node52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("63 Restore fire alarm system")
        Dim Node53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("64 Shut down system")
        Dim Node54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("65 Secure property")
        Dim Node55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("66 Remove water")
        Dim Node4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("System & Services", New System.Windows.Forms.TreeNode() {Node49, Node50, Node51, Node52, Node53, Node54, Node55})
        Dim Node64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70 Assistance, other")
        Dim Node65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("71 Assist physically disabled")
        Dim Node66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("72 Assist animal")
        Dim Node67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("73 Provide manpower")
        Dim Node68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("74 Provide apparatus")
        Dim Node69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("75 Provide equipment")
        Dim Node70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("76 Provide water")
        Dim Node71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("77 Control crowd")
        Dim Node72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("78 Control traffic")
        Dim Node73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("79 Weather or natural disaster damage")
        Dim Node63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Assistance", New System.Windows.Forms.TreeNode() {Node64, Node65, Node66, Node67, Node68, Node69, Node70, Node71, Node72, Node73})
        Dim Node74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80 Investigation & enforcement, other")
        Dim Node75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("81 Incident command")
        Dim Node76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("82 Notify other agencies.")
        Dim Node77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("83 Provide information to public or media")
        Dim Node78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("84 Refer to proper authority")
        Dim Node79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("85 Enforce codes")
        Dim Node80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("86 Investigate")
        Dim Node81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("87 Investigate fire out on arrival")
        Dim Node6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Investigation & Enforcement", New System.Windows.Forms.TreeNode() {Node74, Node75, Node76, Node77, Node78, Node79, Node80, Node81})
        Dim Node82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("90 Fill-in, standby, other")
        Dim Node83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("91 Fill-in or moveup")
        Dim Node84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("92 Standby")
        Dim Node7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fill-in & Standby", New System.Windows.Forms.TreeNode() {Node82, Node83, Node84})
        Dim Node13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("00 Action taken, other")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActionTakenTreeSecondary))
        Me.ActionTakenTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'ActionTakenTreeView
        '
        Me.ActionTakenTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActionTakenTreeView.Location = New System.Drawing.Point(0, 0)
        Me.ActionTakenTreeView.Name = "ActionTakenTreeView"
        Node9.ForeColor = System.Drawing.Color.Blue
        Node9.Name = "Node9"
        Node9.Text = "10 Fire control or extinguishment, other"
        Node10.ForeColor = System.Drawing.Color.Blue
        Node10.Name = "Node10"
        Node10.Text = "11 Extinguishment by fire service personnel"
        Node11.ForeColor = System.Drawing.Color.Blue
        Node11.Name = "Node11"
        Node11.Text = "12 Salvage & overhaul"
        Node16.ForeColor = System.Drawing.Color.Blue
        Node16.Name = "Node16"
        Node16.Text = "13 Establish fire lines (wildfire)"
        Node17.ForeColor = System.Drawing.Color.Blue
        Node17.Name = "Node17"
        Node17.Text = "14 Contain fire (wildland)"
        Node18.ForeColor = System.Drawing.Color.Blue
        Node18.Name = "Node18"
        Node18.Text = "15 Confine fire (wildland)"
        Node19.ForeColor = System.Drawing.Color.Blue
        Node19.Name = "Node19"
        Node19.Text = "16 Control fire (wildland)"
        Node20.ForeColor = System.Drawing.Color.Blue
        Node20.Name = "Node20"
        Node20.Text = "17 Manage prescribed fire (wildland)"
        Node0.Name = "Node0"
        Node0.Text = "Fire control or extinguishment"
        Node22.ForeColor = System.Drawing.Color.Blue
        Node22.Name = "Node22"
        Node22.Text = "20 Search & rescue, other"
        Node23.ForeColor = System.Drawing.Color.Blue
        Node23.Name = "Node23"
        Node23.Text = "21 Search"
        Node24.ForeColor = System.Drawing.Color.Blue
        Node24.Name = "Node24"
        Node24.Text = "22 Rescue, remove from harm"
        Node25.ForeColor = System.Drawing.Color.Blue
        Node25.Name = "Node25"
        Node25.Text = "23 Extricate, disentangle"
        Node26.ForeColor = System.Drawing.Color.Blue
        Node26.Name = "Node26"
        Node26.Text = "24 Recover body"
        Node1.Name = "Node1"
        Node1.Text = "Search & Rescue"
        Node28.ForeColor = System.Drawing.Color.Blue
        Node28.Name = "Node28"
        Node28.Text = "30 Emergency medical services, other"
        Node29.ForeColor = System.Drawing.Color.Blue
        Node29.Name = "Node29"
        Node29.Text = "31 Provide first aid & check for injuries"
        Node30.ForeColor = System.Drawing.Color.Blue
        Node30.Name = "Node30"
        Node30.Text = "32 Provide basic life support (BLS)"
        Node32.ForeColor = System.Drawing.Color.Blue
        Node32.Name = "Node32"
        Node32.Text = "34 Transport person"
        Node31.ForeColor = System.Drawing.Color.Blue
        Node31.Name = "Node31"
        Node31.Text = "33 Provide advanced life support (ALS)"
        Node2.Name = "Node2"
        Node2.Text = "EMS & Transport"
        Node33.ForeColor = System.Drawing.Color.Blue
        Node33.Name = "Node33"
        Node33.Text = "40 Hazardous condition, other"
        Node34.ForeColor = System.Drawing.Color.Blue
        Node34.Name = "Node34"
        Node34.Text = "41 Identify, analyze hazardous materials"
        Node35.ForeColor = System.Drawing.Color.Blue
        Node35.Name = "Node35"
        Node35.Text = "42 HazMat detection, monitoring, sampling"
        Node36.ForeColor = System.Drawing.Color.Blue
        Node36.Name = "Node36"
        Node36.Text = "43 Hazardous materials spill  confinement"
        Node37.ForeColor = System.Drawing.Color.Blue
        Node37.Name = "Node37"
        Node37.Text = "44 Hazardous materials leak  containment"
        Node38.ForeColor = System.Drawing.Color.Blue
        Node38.Name = "Node38"
        Node38.Text = "45 Remove hazard"
        Node39.ForeColor = System.Drawing.Color.Blue
        Node39.Name = "Node39"
        Node39.Text = "46 Decontaminate persons or equipment"
        Node40.ForeColor = System.Drawing.Color.Blue
        Node40.Name = "Node40"
        Node40.Text = "47 Decontaminate occupancy or area"
        Node41.ForeColor = System.Drawing.Color.Blue
        Node41.Name = "Node41"
        Node41.Text = "48 Remove hazardous materials"
        Node3.Name = "Node3"
        Node3.Text = "Hazardous condition"
        Node42.ForeColor = System.Drawing.Color.Blue
        Node42.Name = "Node42"
        Node42.Text = "50 Fires, rescues & hazardous conditions, other"
        Node43.ForeColor = System.Drawing.Color.Blue
        Node43.Name = "Node43"
        Node43.Text = "51 Ventilate"
        Node44.ForeColor = System.Drawing.Color.Blue
        Node44.Name = "Node44"
        Node44.Text = "52 Forcible entry"
        Node45.ForeColor = System.Drawing.Color.Blue
        Node45.Name = "Node45"
        Node45.Text = "53 Evacuate area"
        Node46.ForeColor = System.Drawing.Color.Blue
        Node46.Name = "Node46"
        Node46.Text = "54 Determine if materials are non-hazardous"
        Node47.ForeColor = System.Drawing.Color.Blue
        Node47.Name = "Node47"
        Node47.Text = "55 Establish safe area"
        Node48.ForeColor = System.Drawing.Color.Blue
        Node48.Name = "Node48"
        Node48.Text = "56 Provide air supply"
        Node60.ForeColor = System.Drawing.Color.Blue
        Node60.Name = "Node60"
        Node60.Text = "57 Provide light or electrical power"
        Node61.ForeColor = System.Drawing.Color.Blue
        Node61.Name = "Node61"
        Node61.Text = "58 Operate apparatus or vehicle"
        Node62.Name = "Node62"
        Node62.Text = "Fire and Rescue"
        Node49.ForeColor = System.Drawing.Color.Blue
        Node49.Name = "Node49"
        Node49.Text = "60 Systems and services, other"
        Node50.ForeColor = System.Drawing.Color.Blue
        Node50.Name = "Node50"
        Node50.Text = "61 Restore municipal services"
        Node51.ForeColor = System.Drawing.Color.Blue
        Node51.Name = "Node51"
        Node51.Text = "62 Restore sprinkler or fire protection system"
        Node52.ForeColor = System.Drawing.Color.Blue
        Node52.Name = "Node52"
        Node52.Text = "63 Restore fire alarm system"
        Node53.ForeColor = System.Drawing.Color.Blue
        Node53.Name = "Node53"
        Node53.Text = "64 Shut down system"
        Node54.ForeColor = System.Drawing.Color.Blue
        Node54.Name = "Node54"
        Node54.Text = "65 Secure property"
        Node55.ForeColor = System.Drawing.Color.Blue
        Node55.Name = "Node55"
        Node55.Text = "66 Remove water"
        Node4.Name = "Node4"
        Node4.Text = "System & Services"
        Node64.ForeColor = System.Drawing.Color.Blue
        Node64.Name = "Node64"
        Node64.Text = "70 Assistance, other"
        Node65.ForeColor = System.Drawing.Color.Blue
        Node65.Name = "Node65"
        Node65.Text = "71 Assist physically disabled"
        Node66.ForeColor = System.Drawing.Color.Blue
        Node66.Name = "Node66"
        Node66.Text = "72 Assist animal"
        Node67.ForeColor = System.Drawing.Color.Blue
        Node67.Name = "Node67"
        Node67.Text = "73 Provide manpower"
        Node68.ForeColor = System.Drawing.Color.Blue
        Node68.Name = "Node68"
        Node68.Text = "74 Provide apparatus"
        Node69.ForeColor = System.Drawing.Color.Blue
        Node69.Name = "Node69"
        Node69.Text = "75 Provide equipment"
        Node70.ForeColor = System.Drawing.Color.Blue
        Node70.Name = "Node70"
        Node70.Text = "76 Provide water"
        Node71.ForeColor = System.Drawing.Color.Blue
        Node71.Name = "Node71"
        Node71.Text = "77 Control crowd"
        Node72.ForeColor = System.Drawing.Color.Blue
        Node72.Name = "Node72"
        Node72.Text = "78 Control traffic"
        Node73.ForeColor = System.Drawing.Color.Blue
        Node73.Name = "Node73"
        Node73.Text = "79 Weather or natural disaster damage"
        Node63.Name = "Node63"
        Node63.Text = "Assistance"
        Node74.ForeColor = System.Drawing.Color.Blue
        Node74.Name = "Node74"
        Node74.Text = "80 Investigation & enforcement, other"
        Node75.ForeColor = System.Drawing.Color.Blue
        Node75.Name = "Node75"
        Node75.Text = "81 Incident command"
        Node76.ForeColor = System.Drawing.Color.Blue
        Node76.Name = "Node76"
        Node76.Text = "82 Notify other agencies."
        Node77.ForeColor = System.Drawing.Color.Blue
        Node77.Name = "Node77"
        Node77.Text = "83 Provide information to public or media"
        Node78.ForeColor = System.Drawing.Color.Blue
        Node78.Name = "Node78"
        Node78.Text = "84 Refer to proper authority"
        Node79.ForeColor = System.Drawing.Color.Blue
        Node79.Name = "Node79"
        Node79.Text = "85 Enforce codes"
        Node80.ForeColor = System.Drawing.Color.Blue
        Node80.Name = "Node80"
        Node80.Text = "86 Investigate"
        Node81.ForeColor = System.Drawing.Color.Blue
        Node81.Name = "Node81"
        Node81.Text = "87 Investigate fire out on arrival"
        Node6.Name = "Node6"
        Node6.Text = "Investigation & Enforcement"
        Node82.ForeColor = System.Drawing.Color.Blue
        Node82.Name = "Node82"
        Node82.Text = "90 Fill-in, standby, other"
        Node83.ForeColor = System.Drawing.Color.Blue
        Node83.Name = "Node83"
        Node83.Text = "91 Fill-in or moveup"
        Node84.ForeColor = System.Drawing.Color.Blue
        Node84.Name = "Node84"
        Node84.Text = "92 Standby"
        Node7.Name = "Node7"
        Node7.Text = "Fill-in & Standby"
        Node13.ForeColor = System.Drawing.Color.Blue
        Node13.Name = "Node13"
        Node13.Text = "00 Action taken, other"
        Me.ActionTakenTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0, Node1, Node2, Node3, Node62, Node4, Node63, Node6, Node7, Node13})
        Me.ActionTakenTreeView.Size = New System.Drawing.Size(384, 586)
        Me.ActionTakenTreeView.TabIndex = 1
        '
        'frmActionTakenTreeSecondary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(20, 20)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(384, 586)
        Me.Controls.Add(Me.ActionTakenTreeView)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmActionTakenTreeSecondary"
        Me.Text = "Secondary Action Taken Selection"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ActionTakenTreeView As System.Windows.Forms.TreeView
End Class
