Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.tool_obj_mounting_powerl_outgoing3t.Name = "tool_obj_mounting_powerl_outgoing3t"
        Me.tool_obj_mounting_powerl_outgoing3t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_outgoing3t.Text = "Outgoing Cross-Reference, 3 Terminals"
        '
        'tool_obj_mounting_powerl_outgoing4t
        '
        Me.tool_obj_mounting_powerl_outgoing4t.Image = My.Resources.Resources.tool_obj_mounting_line_outgoing4t
        Me.tool_obj_mounting_powerl_outgoing4t.Name = "tool_obj_mounting_powerl_outgoing4t"
        Me.tool_obj_mounting_powerl_outgoing4t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_outgoing4t.Text = "Outgoing Cross-Reference, 4 Terminals"
        '
        'tool_obj_mounting_powerl_outgoing5t
        '
        Me.tool_obj_mounting_powerl_outgoing5t.Image = My.Resources.Resources.tool_obj_mounting_line_outgoing5t
        Me.tool_obj_mounting_powerl_outgoing5t.Name = "tool_obj_mounting_powerl_outgoing5t"
        Me.tool_obj_mounting_powerl_outgoing5t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_outgoing5t.Text = "Outgoing Cross-Reference, 5 Terminals"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(276, 6)
        '
        'tool_obj_mounting_powerl_incoming1t
        '
        Me.tool_obj_mounting_powerl_incoming1t.Image = My.Resources.Resources.tool_obj_mounting_line_incoming1t
        Me.tool_obj_mounting_powerl_incoming1t.Name = "tool_obj_mounting_powerl_incoming1t"
        Me.tool_obj_mounting_powerl_incoming1t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_incoming1t.Text = "Incoming Cross-Reference, 1 Terminals"
        '
        'tool_obj_mounting_powerl_incoming2t
        '
        Me.tool_obj_mounting_powerl_incoming2t.Image = My.Resources.Resources.tool_obj_mounting_line_incoming2t
        Me.tool_obj_mounting_powerl_incoming2t.Name = "tool_obj_mounting_powerl_incoming2t"
        Me.tool_obj_mounting_powerl_incoming2t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_incoming2t.Text = "Incoming Cross-Reference, 2 Terminals"
        '
        'tool_obj_mounting_powerl_incoming3t
        '
        Me.tool_obj_mounting_powerl_incoming3t.Image = My.Resources.Resources.tool_obj_mounting_line_incoming3t
        Me.tool_obj_mounting_powerl_incoming3t.Name = "tool_obj_mounting_powerl_incoming3t"
        Me.tool_obj_mounting_powerl_incoming3t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_incoming3t.Text = "Incoming Cross-Reference, 3 Terminals"
        '
        'tool_obj_mounting_powerl_incoming4t
        '
        Me.tool_obj_mounting_powerl_incoming4t.Image = My.Resources.Resources.tool_obj_mounting_line_incoming4t
        Me.tool_obj_mounting_powerl_incoming4t.Name = "tool_obj_mounting_powerl_incoming4t"
        Me.tool_obj_mounting_powerl_incoming4t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_incoming4t.Text = "Incoming Cross-Reference, 4 Terminals"
        '
        'tool_obj_mounting_powerl_incoming5t
        '
        Me.tool_obj_mounting_powerl_incoming5t.Image = My.Resources.Resources.tool_obj_mounting_line_incoming5t
        Me.tool_obj_mounting_powerl_incoming5t.Name = "tool_obj_mounting_powerl_incoming5t"
        Me.tool_obj_mounting_powerl_incoming5t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_incoming5t.Text = "Incoming Cross-Reference, 5 Terminals"
        '
        'tool_obj_mounting_walld
        '
        Me.tool_obj_mounting_walld.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_walld_wiringd, Me.tool_obj_mounting_walld_relays, Me.tool_obj_mounting_walld_sockets, Me.tool_obj_mounting_walld_lighing, Me.tool_obj_mounting_walld_accessories})
        Me.tool_obj_mounting_walld.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_walld.Name = "tool_obj_mounting_walld"
        Me.tool_obj_mounting_walld.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_walld.Text = "Wall Devices"
        '
        'tool_obj_mounting_walld_wiringd
        '
        Me.tool_obj_mounting_walld_wiringd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_walld_spst, Me.tool_obj_mounting_walld_dpst, Me.tool_obj_mounting_walld_spdt, Me.tool_obj_mounting_walld_dpdt, Me.tool_obj_mounting_walld_pushbutton, Me.tool_obj_mounting_walld_pushbuttoninterlocked, Me.ToolStripMenuItem18, Me.tool_obj_mounting_walld_frontswitch, Me.tool_obj_mounting_walld_frontswitchIO, Me.tool_obj_mounting_walld_frontpushbutton, Me.tool_obj_mounting_walld_frontpushbuttoninterlocked})
        Me.tool_obj_mounting_walld_wiringd.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_walld_wiringd.Name = "tool_obj_mounting_walld_wiringd"
        Me.tool_obj_mounting_walld_wiringd.Size = New System.Drawing.Size(152, 22)
        Me.tool_obj_mounting_walld_wiringd.Text = "Wiring Devices"
        '
        'tool_obj_mounting_walld_spst
        '
        Me.tool_obj_mounting_walld_spst.Image = My.Resources.Resources.tool_obj_mounting_walld_spst
        Me.tool_obj_mounting_walld_spst.Name = "tool_obj_mounting_walld_spst"
        Me.tool_obj_mounting_walld_spst.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_spst.Text = "SPST Switch"
        '
        'tool_obj_mounting_walld_dpst
        '
        Me.tool_obj_mounting_walld_dpst.Image = My.Resources.Resources.tool_obj_mounting_walld_dpdt
        Me.tool_obj_mounting_walld_dpst.Name = "tool_obj_mounting_walld_dpst"
        Me.tool_obj_mounting_walld_dpst.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_dpst.Text = "DPST Switch"
        '
        'tool_obj_mounting_walld_spdt
        '
        Me.tool_obj_mounting_walld_spdt.Image = My.Resources.Resources.tool_obj_mounting_walld_dpst_v2
        Me.tool_obj_mounting_walld_spdt.Name = "tool_obj_mounting_walld_spdt"
        Me.tool_obj_mounting_walld_spdt.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_spdt.Text = "SPDT Switch, Changeover"
        '
        'tool_obj_mounting_walld_dpdt
        '
        Me.tool_obj_mounting_walld_dpdt.Image = My.Resources.Resources.tool_obj_mounting_walld_dpdt
        Me.tool_obj_mounting_walld_dpdt.Name = "tool_obj_mounting_walld_dpdt"
        Me.tool_obj_mounting_walld_dpdt.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_dpdt.Text = "DPDT Switch, Intermediate (Crossover)"
        '
        'tool_obj_mounting_walld_pushbutton
        '
        Me.tool_obj_mounting_walld_pushbutton.Image = My.Resources.Resources.tool_obj_mounting_walld_spst
        Me.tool_obj_mounting_walld_pushbutton.Name = "tool_obj_mounting_walld_pushbutton"
        Me.tool_obj_mounting_walld_pushbutton.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_pushbutton.Text = "Push Button"
        '
        'tool_obj_mounting_walld_pushbuttoninterlocked
        '
        Me.tool_obj_mounting_walld_pushbuttoninterlocked.Image = My.Resources.Resources.tool_obj_mounting_walld_dpdt
        Me.tool_obj_mounting_walld_pushbuttoninterlocked.Name = "tool_obj_mounting_walld_pushbuttoninterlocked"
        Me.tool_obj_mounting_walld_pushbuttoninterlocked.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_pushbuttoninterlocked.Text = "Interlocked Double Push Button"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(298, 6)
        '
        'tool_obj_mounting_walld_frontswitch
        '
        Me.tool_obj_mounting_walld_frontswitch.Image = CType(resources.GetObject("tool_obj_mounting_walld_frontswitch.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_walld_frontswitch.Name = "tool_obj_mounting_walld_frontswitch"
        Me.tool_obj_mounting_walld_frontswitch.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_frontswitch.Text = "Front View Switch"
        '
        'tool_obj_mounting_walld_frontswitchIO
        '
        Me.tool_obj_mounting_walld_frontswitchIO.Image = My.Resources.Resources.tool_obj_mounting_frontview_01
        Me.tool_obj_mounting_walld_frontswitchIO.Name = "tool_obj_mounting_walld_frontswitchIO"
        Me.tool_obj_mounting_walld_frontswitchIO.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_frontswitchIO.Text = "Front View I–O Switch"
        '
        'tool_obj_mounting_walld_frontpushbutton
        '
        Me.tool_obj_mounting_walld_frontpushbutton.Image = My.Resources.Resources.tool_obj_mounting_frontview_pushb
        Me.tool_obj_mounting_walld_frontpushbutton.Name = "tool_obj_mounting_walld_frontpushbutton"
        Me.tool_obj_mounting_walld_frontpushbutton.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_frontpushbutton.Text = "Front View Push Button"
        '
        'tool_obj_mounting_walld_frontpushbuttoninterlocked
        '
        Me.tool_obj_mounting_walld_frontpushbuttoninterlocked.Image = My.Resources.Resources.tool_obj_mounting_frontview_pushbinterlocked
        Me.tool_obj_mounting_walld_frontpushbuttoninterlocked.Name = "tool_obj_mounting_walld_frontpushbuttoninterlocked"
        Me.tool_obj_mounting_walld_frontpushbuttoninterlocked.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj_mounting_walld_frontpushbuttoninterlocked.Text = "Front View Interlocked Double Push Button"
        '
        'tool_obj_mounting_walld_relays
        '
        Me.tool_obj_mounting_walld_relays.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_walld_rel1p2s_t1, Me.tool_obj_mounting_walld_rel1p2s_t2, Me.ToolStripMenuItem20, Me.tool_obj_mounting_walld_rel2p4s_t1, Me.tool_obj_mounting_walld_rel2p4s_t2, Me.tool_obj_mounting_walld_rel2p4s_t2inview})
        Me.tool_obj_mounting_walld_relays.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_walld_relays.Name = "tool_obj_mounting_walld_relays"
        Me.tool_obj_mounting_walld_relays.Size = New System.Drawing.Size(152, 22)
        Me.tool_obj_mounting_walld_relays.Text = "Relays"
        '
        'tool_obj_mounting_walld_rel1p2s_t1
        '
        Me.tool_obj_mounting_walld_rel1p2s_t1.Image = My.Resources.Resources.tool_obj_mounting_walld_relayt1
        Me.tool_obj_mounting_walld_rel1p2s_t1.Name = "tool_obj_mounting_walld_rel1p2s_t1"
        Me.tool_obj_mounting_walld_rel1p2s_t1.Size = New System.Drawing.Size(318, 22)
        Me.tool_obj_mounting_walld_rel1p2s_t1.Text = "Stepping Relay, 1P, 2-Step (type 1)"
        '
        'tool_obj_mounting_walld_rel1p2s_t2
        '
        Me.tool_obj_mounting_walld_rel1p2s_t2.Image = My.Resources.Resources.tool_obj_mounting_walld_relayt2
        Me.tool_obj_mounting_walld_rel1p2s_t2.Name = "tool_obj_mounting_walld_rel1p2s_t2"
        Me.tool_obj_mounting_walld_rel1p2s_t2.Size = New System.Drawing.Size(318, 22)
        Me.tool_obj_mounting_walld_rel1p2s_t2.Text = "Stepping Relay, 1P, 2-Step (type 2)"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(315, 6)
        '
        'tool_obj_mounting_walld_rel2p4s_t1
        '
        Me.tool_obj_mounting_walld_rel2p4s_t1.Image = My.Resources.Resources.tool_obj_mounting_walld_relayt1
        Me.tool_obj_mounting_walld_rel2p4s_t1.Name = "tool_obj_mounting_walld_rel2p4s_t1"
        Me.tool_obj_mounting_walld_rel2p4s_t1.Size = New System.Drawing.Size(318, 22)
        Me.tool_obj_mounting_walld_rel2p4s_t1.Text = "Stepping Relay, 2P, 4-Step (type 1)"
        '
        'tool_obj_mounting_walld_rel2p4s_t2
        '
        Me.tool_obj_mounting_walld_rel2p4s_t2.Image = CType(resources.GetObject("tool_obj_mounting_walld_rel2p4s_t2.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_walld_rel2p4s_t2.Name = "tool_obj_mounting_walld_rel2p4s_t2"
        Me.tool_obj_mounting_walld_rel2p4s_t2.Size = New System.Drawing.Size(318, 22)
        Me.tool_obj_mounting_walld_rel2p4s_t2.Text = "Stepping Relay, 2P, 4-Step (type 2)"
        '
        'tool_obj_mounting_walld_rel2p4s_t2inview
        '
        Me.tool_obj_mounting_walld_rel2p4s_t2inview.Image = CType(resources.GetObject("tool_obj_mounting_walld_rel2p4s_t2inview.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_walld_rel2p4s_t2inview.Name = "tool_obj_mounting_walld_rel2p4s_t2inview"
        Me.tool_obj_mounting_walld_rel2p4s_t2inview.Size = New System.Drawing.Size(318, 22)
        Me.tool_obj_mounting_walld_rel2p4s_t2inview.Text = "Stepping Relay, 2P, 4-Step (type 2, inside view)"
        '
        'tool_obj_mounting_walld_sockets
        '
        Me.tool_obj_mounting_walld_sockets.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_walld_1016a_L, Me.tool_obj_mounting_walld_schuko_F, Me.ToolStripMenuItem21, Me.tool_obj_mounting_walld_front1016a_L, Me.tool_obj_mounting_walld_frontschuko_F})
        Me.tool_obj_mounting_walld_sockets.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_walld_sockets.Name = "tool_obj_mounting_walld_sockets"
        Me.tool_obj_mounting_walld_sockets.Size = New System.Drawing.Size(152, 22)
        Me.tool_obj_mounting_walld_sockets.Text = "Sockets"
        '
        'tool_obj_mounting_walld_1016a_L
        '
        Me.tool_obj_mounting_walld_1016a_L.Image = My.Resources.Resources.tool_obj_mounting_walld_1016a
        Me.tool_obj_mounting_walld_1016a_L.Name = "tool_obj_mounting_walld_1016a_L"
        Me.tool_obj_mounting_walld_1016a_L.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj_mounting_walld_1016a_L.Text = "Socket 2P+PE 10–16 A (type L)"
        '
        'tool_obj_mounting_walld_schuko_F
        '
        Me.tool_obj_mounting_walld_schuko_F.Image = My.Resources.Resources.tool_obj_mounting_walld_shuko
        Me.tool_obj_mounting_walld_schuko_F.Name = "tool_obj_mounting_walld_schuko_F"
        Me.tool_obj_mounting_walld_schuko_F.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj_mounting_walld_schuko_F.Text = "Schuko Socket (type F)"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(289, 6)
        '
        'tool_obj_mounting_walld_front1016a_L
        '
        Me.tool_obj_mounting_walld_front1016a_L.Image = My.Resources.Resources.tool_obj_mounting_walld_front1016a
        Me.tool_obj_mounting_walld_front1016a_L.Name = "tool_obj_mounting_walld_front1016a_L"
        Me.tool_obj_mounting_walld_front1016a_L.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj_mounting_walld_front1016a_L.Text = "Front View Socket 2P+PE 10–16 A (type L)"
        '
        'tool_obj_mounting_walld_frontschuko_F
        '
        Me.tool_obj_mounting_walld_frontschuko_F.Image = My.Resources.Resources.tool_obj_mounting_walld_frontshuko
        Me.tool_obj_mounting_walld_frontschuko_F.Name = "tool_obj_mounting_walld_frontschuko_F"
        Me.tool_obj_mounting_walld_frontschuko_F.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj_mounting_walld_frontschuko_F.Text = "Front View Schuko Socket (type F)"
        '
        'tool_obj_mounting_walld_lighing
        '
        Me.tool_obj_mounting_walld_lighing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_walld_lightbulb})
        Me.tool_obj_mounting_walld_lighing.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_walld_lighing.Name = "tool_obj_mounting_walld_lighing"
        Me.tool_obj_mounting_walld_lighing.Size = New System.Drawing.Size(152, 22)
        Me.tool_obj_mounting_walld_lighing.Text = "Lighting"
        '
        'tool_obj_mounting_walld_lightbulb
        '
        Me.tool_obj_mounting_walld_lightbulb.Image = My.Resources.Resources.tool_obj_mounting_lightbulb
        Me.tool_obj_mounting_walld_lightbulb.Name = "tool_obj_mounting_walld_lightbulb"
        Me.tool_obj_mounting_walld_lightbulb.Size = New System.Drawing.Size(128, 22)
        Me.tool_obj_mounting_walld_lightbulb.Text = "Light Bulb"
        '
        'tool_obj_mounting_walld_accessories
        '
        Me.tool_obj_mounting_walld_accessories.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_walld_jbox1, Me.ToolStripMenuItem23, Me.tool_obj_mounting_walld_box503, Me.tool_obj_mounting_walld_frame3m, Me.tool_obj_mounting_walld_cover3m, Me.ToolStripMenuItem22, Me.tool_obj_mounting_walld_blankplate})
        Me.tool_obj_mounting_walld_accessories.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_walld_accessories.Name = "tool_obj_mounting_walld_accessories"
        Me.tool_obj_mounting_walld_accessories.Size = New System.Drawing.Size(152, 22)
        Me.tool_obj_mounting_walld_accessories.Text = "Accessories"
        '
        'tool_obj_mounting_walld_jbox1
        '
        Me.tool_obj_mounting_walld_jbox1.Image = My.Resources.Resources.tool_obj_mounting_walld_jbox01
        Me.tool_obj_mounting_walld_jbox1.Name = "tool_obj_mounting_walld_jbox1"
        Me.tool_obj_mounting_walld_jbox1.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_mounting_walld_jbox1.Text = "Junction Box"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(213, 6)
        '
        'tool_obj_mounting_walld_box503
        '
        Me.tool_obj_mounting_walld_box503.Image = My.Resources.Resources.tool_obj_mounting_walld_box503
        Me.tool_obj_mounting_walld_box503.Name = "tool_obj_mounting_walld_box503"
        Me.tool_obj_mounting_walld_box503.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_mounting_walld_box503.Text = "3 Module Box (503)"
        '
        'tool_obj_mounting_walld_frame3m
        '
        Me.tool_obj_mounting_walld_frame3m.Image = My.Resources.Resources.tool_obj_mounting_walld_frame3m
        Me.tool_obj_mounting_walld_frame3m.Name = "tool_obj_mounting_walld_frame3m"
        Me.tool_obj_mounting_walld_frame3m.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_mounting_walld_frame3m.Text = "3 Module Mounting Frame"
        '
        'tool_obj_mounting_walld_cover3m
        '
        Me.tool_obj_mounting_walld_cover3m.Image = My.Resources.Resources.tool_obj_mounting_walld_cover3m
        Me.tool_obj_mounting_walld_cover3m.Name = "tool_obj_mounting_walld_cover3m"
        Me.tool_obj_mounting_walld_cover3m.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_mounting_walld_cover3m.Text = "3 Module Cover Plate"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(213, 6)
        '
        'tool_obj_mounting_walld_blankplate
        '
        Me.tool_obj_mounting_walld_blankplate.Image = My.Resources.Resources.tool_obj_mounting_walld_blankm
        Me.tool_obj_mounting_walld_blankplate.Name = "tool_obj_mounting_walld_blankplate"
        Me.tool_obj_mounting_walld_blankplate.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_mounting_walld_blankplate.Text = "Blank Plate"
        '
        'tool_obj_mounting_dinraild
        '
        Me.tool_obj_mounting_dinraild.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_lever, Me.tool_obj_mounting_dinraild_rccb, Me.tool_obj_mounting_dinraild_fusesdisc, Me.tool_obj_mounting_dinraild_modcontactors, Me.tool_obj_mounting_dinraild_indcontactors, Me.tool_obj_mounting_dinraild_plugrelay, Me.tool_obj_mounting_dinraild_timer, Me.tool_obj_mounting_dinraild_trafo, Me.tool_obj_mounting_dinraild_access})
        Me.tool_obj_mounting_dinraild.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild.Name = "tool_obj_mounting_dinraild"
        Me.tool_obj_mounting_dinraild.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_dinraild.Text = "DIN Rail Devices"
        '
        'tool_obj_mounting_dinraild_lever
        '
        Me.tool_obj_mounting_dinraild_lever.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_lever_1m, Me.tool_obj_mounting_dinraild_lever_1mc, Me.tool_obj_mounting_dinraild_lever_2m, Me.tool_obj_mounting_dinraild_lever_3m, Me.tool_obj_mounting_dinraild_lever_3mc, Me.tool_obj_mounting_dinraild_lever_4m})
        Me.tool_obj_mounting_dinraild_lever.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_lever.Name = "tool_obj_mounting_dinraild_lever"
        Me.tool_obj_mounting_dinraild_lever.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_lever.Text = "Lever Devices"
        '
        'tool_obj_mounting_dinraild_lever_1m
        '
        Me.tool_obj_mounting_dinraild_lever_1m.Image = My.Resources.Resources.tool_obj_mounting_din1
        Me.tool_obj_mounting_dinraild_lever_1m.Name = "tool_obj_mounting_dinraild_lever_1m"
        Me.tool_obj_mounting_dinraild_lever_1m.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj_mounting_dinraild_lever_1m.Text = "1 Module, 1P"
        '
        'tool_obj_mounting_dinraild_lever_1mc
        '
        Me.tool_obj_mounting_dinraild_lever_1mc.Image = My.Resources.Resources.tool_obj_mounting_din1c
        Me.tool_obj_mounting_dinraild_lever_1mc.Name = "tool_obj_mounting_dinraild_lever_1mc"
        Me.tool_obj_mounting_dinraild_lever_1mc.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj_mounting_dinraild_lever_1mc.Text = "1 Module, 1P+N"
        '
        'tool_obj_mounting_dinraild_lever_2m
        '
        Me.tool_obj_mounting_dinraild_lever_2m.Image = My.Resources.Resources.tool_obj_mounting_din2
        Me.tool_obj_mounting_dinraild_lever_2m.Name = "tool_obj_mounting_dinraild_lever_2m"
        Me.tool_obj_mounting_dinraild_lever_2m.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj_mounting_dinraild_lever_2m.Text = "2 Modules, 2P"
        '
        'tool_obj_mounting_dinraild_lever_3m
        '
        Me.tool_obj_mounting_dinraild_lever_3m.Image = My.Resources.Resources.tool_obj_mounting_din3
        Me.tool_obj_mounting_dinraild_lever_3m.Name = "tool_obj_mounting_dinraild_lever_3m"
        Me.tool_obj_mounting_dinraild_lever_3m.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj_mounting_dinraild_lever_3m.Text = "3 Modules, 3P"
        '
        'tool_obj_mounting_dinraild_lever_3mc
        '
        Me.tool_obj_mounting_dinraild_lever_3mc.Image = My.Resources.Resources.tool_obj_mounting_din3c
        Me.tool_obj_mounting_dinraild_lever_3mc.Name = "tool_obj_mounting_dinraild_lever_3mc"
        Me.tool_obj_mounting_dinraild_lever_3mc.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj_mounting_dinraild_lever_3mc.Text = "3 Modules, 3P+N"
        '
        'tool_obj_mounting_dinraild_lever_4m
        '
        Me.tool_obj_mounting_dinraild_lever_4m.Image = My.Resources.Resources.tool_obj_mounting_din4
        Me.tool_obj_mounting_dinraild_lever_4m.Name = "tool_obj_mounting_dinraild_lever_4m"
        Me.tool_obj_mounting_dinraild_lever_4m.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj_mounting_dinraild_lever_4m.Text = "4 Modules, 4P"
        '
        'tool_obj_mounting_dinraild_rccb
        '
        Me.tool_obj_mounting_dinraild_rccb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_rccb_1mc, Me.tool_obj_mounting_dinraild_rccb_2m, Me.tool_obj_mounting_dinraild_rccb_4m})
        Me.tool_obj_mounting_dinraild_rccb.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_rccb.Name = "tool_obj_mounting_dinraild_rccb"
        Me.tool_obj_mounting_dinraild_rccb.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_rccb.Text = "Residual Current Circuit Breakers"
        '
        'tool_obj_mounting_dinraild_rccb_1mc
        '
        Me.tool_obj_mounting_dinraild_rccb_1mc.Image = My.Resources.Resources.tool_obj_mounting_rccb_din1
        Me.tool_obj_mounting_dinraild_rccb_1mc.Name = "tool_obj_mounting_dinraild_rccb_1mc"
        Me.tool_obj_mounting_dinraild_rccb_1mc.Size = New System.Drawing.Size(148, 22)
        Me.tool_obj_mounting_dinraild_rccb_1mc.Text = "1 Module, 2P"
        '
        'tool_obj_mounting_dinraild_rccb_2m
        '
        Me.tool_obj_mounting_dinraild_rccb_2m.Image = My.Resources.Resources.tool_obj_mounting_rccb_din2
        Me.tool_obj_mounting_dinraild_rccb_2m.Name = "tool_obj_mounting_dinraild_rccb_2m"
        Me.tool_obj_mounting_dinraild_rccb_2m.Size = New System.Drawing.Size(148, 22)
        Me.tool_obj_mounting_dinraild_rccb_2m.Text = "2 Modules, 2P"
        '
        'tool_obj_mounting_dinraild_rccb_4m
        '
        Me.tool_obj_mounting_dinraild_rccb_4m.Image = My.Resources.Resources.tool_obj_mounting_rccb_din4
        Me.tool_obj_mounting_dinraild_rccb_4m.Name = "tool_obj_mounting_dinraild_rccb_4m"
        Me.tool_obj_mounting_dinraild_rccb_4m.Size = New System.Drawing.Size(148, 22)
        Me.tool_obj_mounting_dinraild_rccb_4m.Text = "4 Modules, 4P"
        '
        'tool_obj_mounting_dinraild_fusesdisc
        '
        Me.tool_obj_mounting_dinraild_fusesdisc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_fusesdisc_1m, Me.tool_obj_mounting_dinraild_fusesdisc_1mc, Me.tool_obj_mounting_dinraild_fusesdisc_2m, Me.tool_obj_mounting_dinraild_fusesdisc_3m, Me.tool_obj_mounting_dinraild_fusesdisc_3mc, Me.tool_obj_mounting_dinraild_fusesdisc_4m})
        Me.tool_obj_mounting_dinraild_fusesdisc.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_fusesdisc.Name = "tool_obj_mounting_dinraild_fusesdisc"
        Me.tool_obj_mounting_dinraild_fusesdisc.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc.Text = "Fuse Switch Disconnectors"
        '
        'tool_obj_mounting_dinraild_fusesdisc_1m
        '
        Me.tool_obj_mounting_dinraild_fusesdisc_1m.Image = My.Resources.Resources.tool_obj_mounting_fuse_din1
        Me.tool_obj_mounting_dinraild_fusesdisc_1m.Name = "tool_obj_mounting_dinraild_fusesdisc_1m"
        Me.tool_obj_mounting_dinraild_fusesdisc_1m.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc_1m.Text = "1 Module, 1P"
        '
        'tool_obj_mounting_dinraild_fusesdisc_1mc
        '
        Me.tool_obj_mounting_dinraild_fusesdisc_1mc.Image = My.Resources.Resources.tool_obj_mounting_fuse_din1c
        Me.tool_obj_mounting_dinraild_fusesdisc_1mc.Name = "tool_obj_mounting_dinraild_fusesdisc_1mc"
        Me.tool_obj_mounting_dinraild_fusesdisc_1mc.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc_1mc.Text = "1 Module, 1P+Neutral Switched"
        '
        'tool_obj_mounting_dinraild_fusesdisc_2m
        '
        Me.tool_obj_mounting_dinraild_fusesdisc_2m.Image = My.Resources.Resources.tool_obj_mounting_fuse_din2
        Me.tool_obj_mounting_dinraild_fusesdisc_2m.Name = "tool_obj_mounting_dinraild_fusesdisc_2m"
        Me.tool_obj_mounting_dinraild_fusesdisc_2m.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc_2m.Text = "2 Modules, 2P"
        '
        'tool_obj_mounting_dinraild_fusesdisc_3m
        '
        Me.tool_obj_mounting_dinraild_fusesdisc_3m.Image = My.Resources.Resources.tool_obj_mounting_fuse_din3
        Me.tool_obj_mounting_dinraild_fusesdisc_3m.Name = "tool_obj_mounting_dinraild_fusesdisc_3m"
        Me.tool_obj_mounting_dinraild_fusesdisc_3m.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc_3m.Text = "3 Modules, 3P"
        '
        'tool_obj_mounting_dinraild_fusesdisc_3mc
        '
        Me.tool_obj_mounting_dinraild_fusesdisc_3mc.Image = My.Resources.Resources.tool_obj_mounting_fuse_din3c
        Me.tool_obj_mounting_dinraild_fusesdisc_3mc.Name = "tool_obj_mounting_dinraild_fusesdisc_3mc"
        Me.tool_obj_mounting_dinraild_fusesdisc_3mc.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc_3mc.Text = "3 Modules, 3P+Neutral Switched"
        '
        'tool_obj_mounting_dinraild_fusesdisc_4m
        '
        Me.tool_obj_mounting_dinraild_fusesdisc_4m.Image = My.Resources.Resources.tool_obj_mounting_fuse_din4
        Me.tool_obj_mounting_dinraild_fusesdisc_4m.Name = "tool_obj_mounting_dinraild_fusesdisc_4m"
        Me.tool_obj_mounting_dinraild_fusesdisc_4m.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_fusesdisc_4m.Text = "4 Modules, 4P"
        '
        'tool_obj_mounting_dinraild_modcontactors
        '
        Me.tool_obj_mounting_dinraild_modcontactors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_modcont_2p2no, Me.tool_obj_mounting_dinraild_modcont_2p1no1nc, Me.tool_obj_mounting_dinraild_modcont_2p2nc, Me.tool_obj_mounting_dinraild_modcont_4p4no, Me.tool_obj_mounting_dinraild_modcont_4p3no1nc, Me.tool_obj_mounting_dinraild_modcont_4p2no2nc, Me.tool_obj_mounting_dinraild_modcont_4p4nc, Me.ToolStripMenuItem26, Me.tool_obj_mounting_dinraild_modcont_aux2no, Me.tool_obj_mounting_dinraild_modcont_aux1no1nc, Me.tool_obj_mounting_dinraild_modcont_aux2nc})
        Me.tool_obj_mounting_dinraild_modcontactors.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_modcontactors.Name = "tool_obj_mounting_dinraild_modcontactors"
        Me.tool_obj_mounting_dinraild_modcontactors.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_modcontactors.Text = "Modular Contactors"
        '
        'tool_obj_mounting_dinraild_modcont_2p2no
        '
        Me.tool_obj_mounting_dinraild_modcont_2p2no.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_2p2no.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_2p2no.Name = "tool_obj_mounting_dinraild_modcont_2p2no"
        Me.tool_obj_mounting_dinraild_modcont_2p2no.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_2p2no.Text = "2-Pole , 2NO"
        '
        'tool_obj_mounting_dinraild_modcont_2p1no1nc
        '
        Me.tool_obj_mounting_dinraild_modcont_2p1no1nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_2p1no1nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_2p1no1nc.Name = "tool_obj_mounting_dinraild_modcont_2p1no1nc"
        Me.tool_obj_mounting_dinraild_modcont_2p1no1nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_2p1no1nc.Text = "2-Pole, 1NO+1NC"
        '
        'tool_obj_mounting_dinraild_modcont_2p2nc
        '
        Me.tool_obj_mounting_dinraild_modcont_2p2nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_2p2nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_2p2nc.Name = "tool_obj_mounting_dinraild_modcont_2p2nc"
        Me.tool_obj_mounting_dinraild_modcont_2p2nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_2p2nc.Text = "2-Pole, 2NC"
        '
        'tool_obj_mounting_dinraild_modcont_4p4no
        '
        Me.tool_obj_mounting_dinraild_modcont_4p4no.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_4p4no.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_4p4no.Name = "tool_obj_mounting_dinraild_modcont_4p4no"
        Me.tool_obj_mounting_dinraild_modcont_4p4no.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_4p4no.Text = "4-Pole, 4NO"
        '
        'tool_obj_mounting_dinraild_modcont_4p3no1nc
        '
        Me.tool_obj_mounting_dinraild_modcont_4p3no1nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_4p3no1nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_4p3no1nc.Name = "tool_obj_mounting_dinraild_modcont_4p3no1nc"
        Me.tool_obj_mounting_dinraild_modcont_4p3no1nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_4p3no1nc.Text = "4-Pole, 3NO+1NC"
        '
        'tool_obj_mounting_dinraild_modcont_4p2no2nc
        '
        Me.tool_obj_mounting_dinraild_modcont_4p2no2nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_4p2no2nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_4p2no2nc.Name = "tool_obj_mounting_dinraild_modcont_4p2no2nc"
        Me.tool_obj_mounting_dinraild_modcont_4p2no2nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_4p2no2nc.Text = "4-Pole, 2NO+2NC"
        '
        'tool_obj_mounting_dinraild_modcont_4p4nc
        '
        Me.tool_obj_mounting_dinraild_modcont_4p4nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_4p4nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_4p4nc.Name = "tool_obj_mounting_dinraild_modcont_4p4nc"
        Me.tool_obj_mounting_dinraild_modcont_4p4nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_4p4nc.Text = "4-Pole, 4NC"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(255, 6)
        '
        'tool_obj_mounting_dinraild_modcont_aux2no
        '
        Me.tool_obj_mounting_dinraild_modcont_aux2no.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_aux2no.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_aux2no.Name = "tool_obj_mounting_dinraild_modcont_aux2no"
        Me.tool_obj_mounting_dinraild_modcont_aux2no.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_aux2no.Text = "Auxiliary Contact Block, 2NO"
        '
        'tool_obj_mounting_dinraild_modcont_aux1no1nc
        '
        Me.tool_obj_mounting_dinraild_modcont_aux1no1nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_aux1no1nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_aux1no1nc.Name = "tool_obj_mounting_dinraild_modcont_aux1no1nc"
        Me.tool_obj_mounting_dinraild_modcont_aux1no1nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_aux1no1nc.Text = "Auxiliary Contact Block, 1NO+1NC"
        '
        'tool_obj_mounting_dinraild_modcont_aux2nc
        '
        Me.tool_obj_mounting_dinraild_modcont_aux2nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_modcont_aux2nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_modcont_aux2nc.Name = "tool_obj_mounting_dinraild_modcont_aux2nc"
        Me.tool_obj_mounting_dinraild_modcont_aux2nc.Size = New System.Drawing.Size(258, 22)
        Me.tool_obj_mounting_dinraild_modcont_aux2nc.Text = "Auxiliary Contact Block, 2NC"
        '
        'tool_obj_mounting_dinraild_indcontactors
        '
        Me.tool_obj_mounting_dinraild_indcontactors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_indcont_3p1no1nc, Me.tool_obj_mounting_dinraild_indcont_mecinterlock, Me.ToolStripMenuItem27, Me.tool_obj_mounting_dinraild_indcont_aux2no, Me.tool_obj_mounting_dinraild_indcont_aux1no1nc, Me.tool_obj_mounting_dinraild_indcont_aux2nc, Me.tool_obj_mounting_dinraild_indcont_aux2no2nc, Me.ToolStripMenuItem28, Me.tool_obj_mounting_dinraild_indcont_3pth1no1nc})
        Me.tool_obj_mounting_dinraild_indcontactors.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_indcontactors.Name = "tool_obj_mounting_dinraild_indcontactors"
        Me.tool_obj_mounting_dinraild_indcontactors.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_indcontactors.Text = "Industrial Contactors"
        '
        'tool_obj_mounting_dinraild_indcont_3p1no1nc
        '
        Me.tool_obj_mounting_dinraild_indcont_3p1no1nc.Image = My.Resources.Resources.tool_obj_mounting_contactorind_3p
        Me.tool_obj_mounting_dinraild_indcont_3p1no1nc.Name = "tool_obj_mounting_dinraild_indcont_3p1no1nc"
        Me.tool_obj_mounting_dinraild_indcont_3p1no1nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_3p1no1nc.Text = "3-Pole Contactor (1NO+1NC)"
        '
        'tool_obj_mounting_dinraild_indcont_mecinterlock
        '
        Me.tool_obj_mounting_dinraild_indcont_mecinterlock.Image = My.Resources.Resources.tool_obj_mounting_contactorind_interlock
        Me.tool_obj_mounting_dinraild_indcont_mecinterlock.Name = "tool_obj_mounting_dinraild_indcont_mecinterlock"
        Me.tool_obj_mounting_dinraild_indcont_mecinterlock.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_mecinterlock.Text = "Mechanical Interlock"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(299, 6)
        '
        'tool_obj_mounting_dinraild_indcont_aux2no
        '
        Me.tool_obj_mounting_dinraild_indcont_aux2no.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_indcont_aux2no.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_indcont_aux2no.Name = "tool_obj_mounting_dinraild_indcont_aux2no"
        Me.tool_obj_mounting_dinraild_indcont_aux2no.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_aux2no.Text = "Auxiliary Contact Block, 2NO"
        '
        'tool_obj_mounting_dinraild_indcont_aux1no1nc
        '
        Me.tool_obj_mounting_dinraild_indcont_aux1no1nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_indcont_aux1no1nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_indcont_aux1no1nc.Name = "tool_obj_mounting_dinraild_indcont_aux1no1nc"
        Me.tool_obj_mounting_dinraild_indcont_aux1no1nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_aux1no1nc.Text = "Auxiliary Contact Block, 1NO+1NC"
        '
        'tool_obj_mounting_dinraild_indcont_aux2nc
        '
        Me.tool_obj_mounting_dinraild_indcont_aux2nc.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_indcont_aux2nc.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_indcont_aux2nc.Name = "tool_obj_mounting_dinraild_indcont_aux2nc"
        Me.tool_obj_mounting_dinraild_indcont_aux2nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_aux2nc.Text = "Auxiliary Contact Block, 2NC"
        '
        'tool_obj_mounting_dinraild_indcont_aux2no2nc
        '
        Me.tool_obj_mounting_dinraild_indcont_aux2no2nc.Image = My.Resources.Resources.tool_obj_mounting_contactorind_auxmiddle
        Me.tool_obj_mounting_dinraild_indcont_aux2no2nc.Name = "tool_obj_mounting_dinraild_indcont_aux2no2nc"
        Me.tool_obj_mounting_dinraild_indcont_aux2no2nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_aux2no2nc.Text = "Auxiliary Contact Block, 2NO+2NC"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(299, 6)
        '
        'tool_obj_mounting_dinraild_indcont_3pth1no1nc
        '
        Me.tool_obj_mounting_dinraild_indcont_3pth1no1nc.Image = My.Resources.Resources.tool_obj_mounting_contactorind_th
        Me.tool_obj_mounting_dinraild_indcont_3pth1no1nc.Name = "tool_obj_mounting_dinraild_indcont_3pth1no1nc"
        Me.tool_obj_mounting_dinraild_indcont_3pth1no1nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj_mounting_dinraild_indcont_3pth1no1nc.Text = "3-Pole Thermal Overload Relay (1NO+1NC)"
        '
        'tool_obj_mounting_dinraild_plugrelay
        '
        Me.tool_obj_mounting_dinraild_plugrelay.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_relayplug_1change, Me.tool_obj_mounting_dinraild_relayplug_2change, Me.tool_obj_mounting_dinraild_relayplug_1changelatch, Me.tool_obj_mounting_dinraild_relayplug_2changelatch})
        Me.tool_obj_mounting_dinraild_plugrelay.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_plugrelay.Name = "tool_obj_mounting_dinraild_plugrelay"
        Me.tool_obj_mounting_dinraild_plugrelay.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_plugrelay.Text = "Plug-in Relays"
        '
        'tool_obj_mounting_dinraild_relayplug_1change
        '
        Me.tool_obj_mounting_dinraild_relayplug_1change.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_relayplug_1change.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_relayplug_1change.Name = "tool_obj_mounting_dinraild_relayplug_1change"
        Me.tool_obj_mounting_dinraild_relayplug_1change.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj_mounting_dinraild_relayplug_1change.Text = "1 Changeover Contact"
        '
        'tool_obj_mounting_dinraild_relayplug_2change
        '
        Me.tool_obj_mounting_dinraild_relayplug_2change.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_relayplug_2change.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_relayplug_2change.Name = "tool_obj_mounting_dinraild_relayplug_2change"
        Me.tool_obj_mounting_dinraild_relayplug_2change.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj_mounting_dinraild_relayplug_2change.Text = "2 Changeover Contacts"
        '
        'tool_obj_mounting_dinraild_relayplug_1changelatch
        '
        Me.tool_obj_mounting_dinraild_relayplug_1changelatch.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_relayplug_1changelatch.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_relayplug_1changelatch.Name = "tool_obj_mounting_dinraild_relayplug_1changelatch"
        Me.tool_obj_mounting_dinraild_relayplug_1changelatch.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj_mounting_dinraild_relayplug_1changelatch.Text = "1 Changeover Contact (Latching)"
        '
        'tool_obj_mounting_dinraild_relayplug_2changelatch
        '
        Me.tool_obj_mounting_dinraild_relayplug_2changelatch.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_relayplug_2changelatch.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_relayplug_2changelatch.Name = "tool_obj_mounting_dinraild_relayplug_2changelatch"
        Me.tool_obj_mounting_dinraild_relayplug_2changelatch.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj_mounting_dinraild_relayplug_2changelatch.Text = "2 Changeover Contacts (Latching)"
        '
        'tool_obj_mounting_dinraild_timer
        '
        Me.tool_obj_mounting_dinraild_timer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_timer_1mondelay_t1, Me.tool_obj_mounting_dinraild_timer_1mondelay_t2, Me.tool_obj_mounting_dinraild_timer_1moffdelay_t1, Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t1, Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t2, Me.tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1, Me.tool_obj_mounting_dinraild_timer_1mstardelta_t1, Me.tool_obj_mounting_dinraild_timer_1mflasheron_t1, Me.tool_obj_mounting_dinraild_timer_1mflasheroff_t1})
        Me.tool_obj_mounting_dinraild_timer.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_timer.Name = "tool_obj_mounting_dinraild_timer"
        Me.tool_obj_mounting_dinraild_timer.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_timer.Text = "Timers"
        '
        'tool_obj_mounting_dinraild_timer_1mondelay_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t1.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t1.Name = "tool_obj_mounting_dinraild_timer_1mondelay_t1"
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t1.Text = "On-delay (type 1)"
        '
        'tool_obj_mounting_dinraild_timer_1mondelay_t2
        '
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t2.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_timer_1mondelay_t2.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t2.Name = "tool_obj_mounting_dinraild_timer_1mondelay_t2"
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t2.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1mondelay_t2.Text = "On-delay (type 2)"
        '
        'tool_obj_mounting_dinraild_timer_1moffdelay_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1moffdelay_t1.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_timer_1moffdelay_t1.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_timer_1moffdelay_t1.Name = "tool_obj_mounting_dinraild_timer_1moffdelay_t1"
        Me.tool_obj_mounting_dinraild_timer_1moffdelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1moffdelay_t1.Text = "Off-delay"
        '
        'tool_obj_mounting_dinraild_timer_1monoffdelay_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t1.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t1.Name = "tool_obj_mounting_dinraild_timer_1monoffdelay_t1"
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t1.Text = "On–Off-delay (type 1)"
        '
        'tool_obj_mounting_dinraild_timer_1monoffdelay_t2
        '
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t2.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t2.Name = "tool_obj_mounting_dinraild_timer_1monoffdelay_t2"
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t2.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1monoffdelay_t2.Text = "On–Off-delay (type 2)"
        '
        'tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1.Name = "tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1"
        Me.tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1.Text = "Pulse on relay energising"
        '
        'tool_obj_mounting_dinraild_timer_1mstardelta_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1mstardelta_t1.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_timer_1mstardelta_t1.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_timer_1mstardelta_t1.Name = "tool_obj_mounting_dinraild_timer_1mstardelta_t1"
        Me.tool_obj_mounting_dinraild_timer_1mstardelta_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1mstardelta_t1.Text = "Star–Delta Timer"
        '
        'tool_obj_mounting_dinraild_timer_1mflasheron_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1mflasheron_t1.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_timer_1mflasheron_t1.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_timer_1mflasheron_t1.Name = "tool_obj_mounting_dinraild_timer_1mflasheron_t1"
        Me.tool_obj_mounting_dinraild_timer_1mflasheron_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1mflasheron_t1.Text = "Flasher, On first"
        '
        'tool_obj_mounting_dinraild_timer_1mflasheroff_t1
        '
        Me.tool_obj_mounting_dinraild_timer_1mflasheroff_t1.Image = CType(resources.GetObject("tool_obj_mounting_dinraild_timer_1mflasheroff_t1.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_dinraild_timer_1mflasheroff_t1.Name = "tool_obj_mounting_dinraild_timer_1mflasheroff_t1"
        Me.tool_obj_mounting_dinraild_timer_1mflasheroff_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj_mounting_dinraild_timer_1mflasheroff_t1.Text = "Flasher, Off first"
        '
        'tool_obj_mounting_dinraild_trafo
        '
        Me.tool_obj_mounting_dinraild_trafo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_4mtrafomono})
        Me.tool_obj_mounting_dinraild_trafo.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_trafo.Name = "tool_obj_mounting_dinraild_trafo"
        Me.tool_obj_mounting_dinraild_trafo.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_trafo.Text = "Transformers"
        '
        'tool_obj_mounting_dinraild_4mtrafomono
        '
        Me.tool_obj_mounting_dinraild_4mtrafomono.Image = My.Resources.Resources.tool_obj_mounting_trafomono_din
        Me.tool_obj_mounting_dinraild_4mtrafomono.Name = "tool_obj_mounting_dinraild_4mtrafomono"
        Me.tool_obj_mounting_dinraild_4mtrafomono.Size = New System.Drawing.Size(269, 22)
        Me.tool_obj_mounting_dinraild_4mtrafomono.Text = "Single-Phase Transformer, 4 Modules"
        '
        'tool_obj_mounting_dinraild_access
        '
        Me.tool_obj_mounting_dinraild_access.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_dinraild_access_rail1, Me.tool_obj_mounting_dinraild_access_rail2, Me.tool_obj_mounting_dinraild_access_rail3, Me.tool_obj_mounting_dinraild_access_neutrallink})
        Me.tool_obj_mounting_dinraild_access.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_dinraild_access.Name = "tool_obj_mounting_dinraild_access"
        Me.tool_obj_mounting_dinraild_access.Size = New System.Drawing.Size(246, 22)
        Me.tool_obj_mounting_dinraild_access.Text = "Accessories"
        '
        'tool_obj_mounting_dinraild_access_rail1
        '
        Me.tool_obj_mounting_dinraild_access_rail1.Image = My.Resources.Resources.tool_obj_mounting_dinrail
        Me.tool_obj_mounting_dinraild_access_rail1.Name = "tool_obj_mounting_dinraild_access_rail1"
        Me.tool_obj_mounting_dinraild_access_rail1.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_dinraild_access_rail1.Text = "DIN Rail"
        '
        'tool_obj_mounting_dinraild_access_rail2
        '
        Me.tool_obj_mounting_dinraild_access_rail2.Image = My.Resources.Resources.tool_obj_mounting_dinrail
        Me.tool_obj_mounting_dinraild_access_rail2.Name = "tool_obj_mounting_dinraild_access_rail2"
        Me.tool_obj_mounting_dinraild_access_rail2.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_dinraild_access_rail2.Text = "DIN Rail (2×)"
        '
        'tool_obj_mounting_dinraild_access_rail3
        '
        Me.tool_obj_mounting_dinraild_access_rail3.Image = My.Resources.Resources.tool_obj_mounting_dinrail
        Me.tool_obj_mounting_dinraild_access_rail3.Name = "tool_obj_mounting_dinraild_access_rail3"
        Me.tool_obj_mounting_dinraild_access_rail3.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_dinraild_access_rail3.Text = "DIN Rail (3×)"
        '
        'tool_obj_mounting_dinraild_access_neutrallink
        '
        Me.tool_obj_mounting_dinraild_access_neutrallink.Image = My.Resources.Resources.tool_obj_mounting_din1pass
        Me.tool_obj_mounting_dinraild_access_neutrallink.Name = "tool_obj_mounting_dinraild_access_neutrallink"
        Me.tool_obj_mounting_dinraild_access_neutrallink.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_dinraild_access_neutrallink.Text = "Neutral Link"
        '
        'tool_obj_mounting_paneld
        '
        Me.tool_obj_mounting_paneld.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_paneld_pushbtt, Me.tool_obj_mounting_paneld_selectors, Me.tool_obj_mounting_paneld_signaling})
        Me.tool_obj_mounting_paneld.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_paneld.Name = "tool_obj_mounting_paneld"
        Me.tool_obj_mounting_paneld.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_paneld.Text = "Panel Devices"
        '
        'tool_obj_mounting_paneld_pushbtt
        '
        Me.tool_obj_mounting_paneld_pushbtt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_paneld_pushbred, Me.tool_obj_mounting_paneld_pushbyellow, Me.tool_obj_mounting_paneld_pushbgreen, Me.tool_obj_mounting_paneld_pushbblue, Me.tool_obj_mounting_paneld_pushbwhite, Me.tool_obj_mounting_paneld_pushbgrey, Me.tool_obj_mounting_paneld_pushbblack, Me.ToolStripMenuItem17, Me.tool_obj_mounting_paneld_pushbemergency})
        Me.tool_obj_mounting_paneld_pushbtt.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_paneld_pushbtt.Name = "tool_obj_mounting_paneld_pushbtt"
        Me.tool_obj_mounting_paneld_pushbtt.Size = New System.Drawing.Size(144, 22)
        Me.tool_obj_mounting_paneld_pushbtt.Text = "Push Buttons"
        '
        'tool_obj_mounting_paneld_pushbred
        '
        Me.tool_obj_mounting_paneld_pushbred.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbred.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbred.Name = "tool_obj_mounting_paneld_pushbred"
        Me.tool_obj_mounting_paneld_pushbred.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbred.Text = "Red Push Button"
        '
        'tool_obj_mounting_paneld_pushbyellow
        '
        Me.tool_obj_mounting_paneld_pushbyellow.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbyellow.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbyellow.Name = "tool_obj_mounting_paneld_pushbyellow"
        Me.tool_obj_mounting_paneld_pushbyellow.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbyellow.Text = "Yellow Push Button"
        '
        'tool_obj_mounting_paneld_pushbgreen
        '
        Me.tool_obj_mounting_paneld_pushbgreen.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbgreen.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbgreen.Name = "tool_obj_mounting_paneld_pushbgreen"
        Me.tool_obj_mounting_paneld_pushbgreen.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbgreen.Text = "Green Push Button"
        '
        'tool_obj_mounting_paneld_pushbblue
        '
        Me.tool_obj_mounting_paneld_pushbblue.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbblue.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbblue.Name = "tool_obj_mounting_paneld_pushbblue"
        Me.tool_obj_mounting_paneld_pushbblue.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbblue.Text = "Blue Push Button"
        '
        'tool_obj_mounting_paneld_pushbwhite
        '
        Me.tool_obj_mounting_paneld_pushbwhite.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbwhite.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbwhite.Name = "tool_obj_mounting_paneld_pushbwhite"
        Me.tool_obj_mounting_paneld_pushbwhite.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbwhite.Text = "White Push Button"
        '
        'tool_obj_mounting_paneld_pushbgrey
        '
        Me.tool_obj_mounting_paneld_pushbgrey.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbgrey.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbgrey.Name = "tool_obj_mounting_paneld_pushbgrey"
        Me.tool_obj_mounting_paneld_pushbgrey.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbgrey.Text = "Grey Push Button"
        '
        'tool_obj_mounting_paneld_pushbblack
        '
        Me.tool_obj_mounting_paneld_pushbblack.Image = CType(resources.GetObject("tool_obj_mounting_paneld_pushbblack.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_pushbblack.Name = "tool_obj_mounting_paneld_pushbblack"
        Me.tool_obj_mounting_paneld_pushbblack.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbblack.Text = "Black Push Button"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(290, 6)
        '
        'tool_obj_mounting_paneld_pushbemergency
        '
        Me.tool_obj_mounting_paneld_pushbemergency.Image = My.Resources.Resources.tool_obj_mounting_paneld_emergency
        Me.tool_obj_mounting_paneld_pushbemergency.Name = "tool_obj_mounting_paneld_pushbemergency"
        Me.tool_obj_mounting_paneld_pushbemergency.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj_mounting_paneld_pushbemergency.Text = "Mushroom Head Twist Latch Push Button"
        '
        'tool_obj_mounting_paneld_selectors
        '
        Me.tool_obj_mounting_paneld_selectors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_paneld_rots0I1p, Me.tool_obj_mounting_paneld_rots0I2p, Me.tool_obj_mounting_paneld_rots0I3p, Me.tool_obj_mounting_paneld_rots0III, Me.tool_obj_mounting_paneld_rots0IIIIII, Me.tool_obj_mounting_paneld_rotsIII, Me.tool_obj_mounting_paneld_rotsIII2p, Me.tool_obj_mounting_paneld_rotsI0II, Me.tool_obj_mounting_paneld_rotsI0IImaint})
        Me.tool_obj_mounting_paneld_selectors.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_paneld_selectors.Name = "tool_obj_mounting_paneld_selectors"
        Me.tool_obj_mounting_paneld_selectors.Size = New System.Drawing.Size(144, 22)
        Me.tool_obj_mounting_paneld_selectors.Text = "Selectors"
        '
        'tool_obj_mounting_paneld_rots0I1p
        '
        Me.tool_obj_mounting_paneld_rots0I1p.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rots0I1p.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rots0I1p.Name = "tool_obj_mounting_paneld_rots0I1p"
        Me.tool_obj_mounting_paneld_rots0I1p.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rots0I1p.Text = "Rotary Switch 0–I"
        '
        'tool_obj_mounting_paneld_rots0I2p
        '
        Me.tool_obj_mounting_paneld_rots0I2p.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rots0I2p.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rots0I2p.Name = "tool_obj_mounting_paneld_rots0I2p"
        Me.tool_obj_mounting_paneld_rots0I2p.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rots0I2p.Text = "Rotary Switch 0–I, 2P"
        '
        'tool_obj_mounting_paneld_rots0I3p
        '
        Me.tool_obj_mounting_paneld_rots0I3p.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rots0I3p.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rots0I3p.Name = "tool_obj_mounting_paneld_rots0I3p"
        Me.tool_obj_mounting_paneld_rots0I3p.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rots0I3p.Text = "Rotary Switch 0–I, 3P"
        '
        'tool_obj_mounting_paneld_rots0III
        '
        Me.tool_obj_mounting_paneld_rots0III.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rots0III.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rots0III.Name = "tool_obj_mounting_paneld_rots0III"
        Me.tool_obj_mounting_paneld_rots0III.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rots0III.Text = "Rotary Switch 0–I–II"
        '
        'tool_obj_mounting_paneld_rots0IIIIII
        '
        Me.tool_obj_mounting_paneld_rots0IIIIII.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rots0IIIIII.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rots0IIIIII.Name = "tool_obj_mounting_paneld_rots0IIIIII"
        Me.tool_obj_mounting_paneld_rots0IIIIII.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rots0IIIIII.Text = "Rotary Switch 0–I–II–III"
        '
        'tool_obj_mounting_paneld_rotsIII
        '
        Me.tool_obj_mounting_paneld_rotsIII.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rotsIII.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rotsIII.Name = "tool_obj_mounting_paneld_rotsIII"
        Me.tool_obj_mounting_paneld_rotsIII.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rotsIII.Text = "Rotary Switch I-II"
        '
        'tool_obj_mounting_paneld_rotsIII2p
        '
        Me.tool_obj_mounting_paneld_rotsIII2p.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rotsIII2p.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rotsIII2p.Name = "tool_obj_mounting_paneld_rotsIII2p"
        Me.tool_obj_mounting_paneld_rotsIII2p.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rotsIII2p.Text = "Rotary Switch I-II, 2P"
        '
        'tool_obj_mounting_paneld_rotsI0II
        '
        Me.tool_obj_mounting_paneld_rotsI0II.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rotsI0II.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rotsI0II.Name = "tool_obj_mounting_paneld_rotsI0II"
        Me.tool_obj_mounting_paneld_rotsI0II.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rotsI0II.Text = "Rotary Switch I–0–II"
        '
        'tool_obj_mounting_paneld_rotsI0IImaint
        '
        Me.tool_obj_mounting_paneld_rotsI0IImaint.Image = CType(resources.GetObject("tool_obj_mounting_paneld_rotsI0IImaint.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_rotsI0IImaint.Name = "tool_obj_mounting_paneld_rotsI0IImaint"
        Me.tool_obj_mounting_paneld_rotsI0IImaint.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_mounting_paneld_rotsI0IImaint.Text = "Rotary Switch I–0–II Maintained"
        '
        'tool_obj_mounting_paneld_signaling
        '
        Me.tool_obj_mounting_paneld_signaling.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_paneld_lampred, Me.tool_obj_mounting_paneld_lampyellow, Me.tool_obj_mounting_paneld_lampgreen, Me.tool_obj_mounting_paneld_lampblue, Me.tool_obj_mounting_paneld_lampwhite})
        Me.tool_obj_mounting_paneld_signaling.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_paneld_signaling.Name = "tool_obj_mounting_paneld_signaling"
        Me.tool_obj_mounting_paneld_signaling.Size = New System.Drawing.Size(144, 22)
        Me.tool_obj_mounting_paneld_signaling.Text = "Signaling"
        '
        'tool_obj_mounting_paneld_lampred
        '
        Me.tool_obj_mounting_paneld_lampred.Image = CType(resources.GetObject("tool_obj_mounting_paneld_lampred.Image"), System.Drawing.Image)
    End Sub

End Class
