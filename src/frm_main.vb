Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.tool_obj_mounting_paneld_lampred.Name = "tool_obj_mounting_paneld_lampred"
        Me.tool_obj_mounting_paneld_lampred.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_paneld_lampred.Text = "Red Lamp"
        '
        'tool_obj_mounting_paneld_lampyellow
        '
        Me.tool_obj_mounting_paneld_lampyellow.Image = CType(resources.GetObject("tool_obj_mounting_paneld_lampyellow.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_lampyellow.Name = "tool_obj_mounting_paneld_lampyellow"
        Me.tool_obj_mounting_paneld_lampyellow.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_paneld_lampyellow.Text = "Yellow Lamp"
        '
        'tool_obj_mounting_paneld_lampgreen
        '
        Me.tool_obj_mounting_paneld_lampgreen.Image = CType(resources.GetObject("tool_obj_mounting_paneld_lampgreen.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_lampgreen.Name = "tool_obj_mounting_paneld_lampgreen"
        Me.tool_obj_mounting_paneld_lampgreen.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_paneld_lampgreen.Text = "Green Lamp"
        '
        'tool_obj_mounting_paneld_lampblue
        '
        Me.tool_obj_mounting_paneld_lampblue.Image = CType(resources.GetObject("tool_obj_mounting_paneld_lampblue.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_lampblue.Name = "tool_obj_mounting_paneld_lampblue"
        Me.tool_obj_mounting_paneld_lampblue.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_paneld_lampblue.Text = "Blue Lamp"
        '
        'tool_obj_mounting_paneld_lampwhite
        '
        Me.tool_obj_mounting_paneld_lampwhite.Image = CType(resources.GetObject("tool_obj_mounting_paneld_lampwhite.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_paneld_lampwhite.Name = "tool_obj_mounting_paneld_lampwhite"
        Me.tool_obj_mounting_paneld_lampwhite.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_mounting_paneld_lampwhite.Text = "White Lamp"
        '
        'tool_obj_mounting_fieldd
        '
        Me.tool_obj_mounting_fieldd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_fieldd_switchlimitspdt})
        Me.tool_obj_mounting_fieldd.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_fieldd.Name = "tool_obj_mounting_fieldd"
        Me.tool_obj_mounting_fieldd.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_fieldd.Text = "Field Devices"
        '
        'tool_obj_mounting_fieldd_switchlimitspdt
        '
        Me.tool_obj_mounting_fieldd_switchlimitspdt.Image = My.Resources.Resources.tool_obj_mounting_fieldd_limitswspdt
        Me.tool_obj_mounting_fieldd_switchlimitspdt.Name = "tool_obj_mounting_fieldd_switchlimitspdt"
        Me.tool_obj_mounting_fieldd_switchlimitspdt.Size = New System.Drawing.Size(238, 22)
        Me.tool_obj_mounting_fieldd_switchlimitspdt.Text = "SPDT Limit Switch, Changeover"
        '
        'tool_obj_mounting_actuators
        '
        Me.tool_obj_mounting_actuators.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_actuators_mat6t, Me.tool_obj_mounting_actuators_terminallink})
        Me.tool_obj_mounting_actuators.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_actuators.Name = "tool_obj_mounting_actuators"
        Me.tool_obj_mounting_actuators.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_actuators.Text = "Actuators"
        '
        'tool_obj_mounting_actuators_mat6t
        '
        Me.tool_obj_mounting_actuators_mat6t.Image = My.Resources.Resources.tool_obj_mounting_actuators_mat6t
        Me.tool_obj_mounting_actuators_mat6t.Name = "tool_obj_mounting_actuators_mat6t"
        Me.tool_obj_mounting_actuators_mat6t.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_mounting_actuators_mat6t.Text = "Three-Phase Motor (6-Terminal)"
        '
        'tool_obj_mounting_actuators_terminallink
        '
        Me.tool_obj_mounting_actuators_terminallink.Image = My.Resources.Resources.tool_obj_mounting_actuators_mat_tlink
        Me.tool_obj_mounting_actuators_terminallink.Name = "tool_obj_mounting_actuators_terminallink"
        Me.tool_obj_mounting_actuators_terminallink.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_mounting_actuators_terminallink.Text = "Terminal Link"
        '
        'tool_obj_mounting_accessories
        '
        Me.tool_obj_mounting_accessories.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_accwirenut})
        Me.tool_obj_mounting_accessories.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_accessories.Name = "tool_obj_mounting_accessories"
        Me.tool_obj_mounting_accessories.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_accessories.Text = "Accessories"
        '
        'tool_obj_mounting_accwirenut
        '
        Me.tool_obj_mounting_accwirenut.Image = My.Resources.Resources.tool_obj_mounting_accwirenut
        Me.tool_obj_mounting_accwirenut.Name = "tool_obj_mounting_accwirenut"
        Me.tool_obj_mounting_accwirenut.Size = New System.Drawing.Size(121, 22)
        Me.tool_obj_mounting_accwirenut.Text = "Wire Nut"
        '
        'tool_obj2d_mounting
        '
        Me.tool_obj2d_mounting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_energymet, Me.tool_obj2d_mounting_grounding, Me.tool_obj2d_mounting_powerl, Me.tool_obj2d_mounting_walld, Me.tool_obj2d_mounting_dinraild, Me.tool_obj2d_mounting_paneld, Me.tool_obj2d_mounting_fieldd, Me.tool_obj2d_mounting_actuators, Me.AaToolStripMenuItem})
        Me.tool_obj2d_mounting.Image = My.Resources.Resources.tool_obj_mounting_din3
        Me.tool_obj2d_mounting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tool_obj2d_mounting.Name = "tool_obj2d_mounting"
        Me.tool_obj2d_mounting.Size = New System.Drawing.Size(97, 28)
        Me.tool_obj2d_mounting.Text = "Mounting"
        '
        'tool_obj2d_mounting_energymet
        '
        Me.tool_obj2d_mounting_energymet.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_energymet_ln, Me.tool_obj2d_mounting_energymet_llln})
        Me.tool_obj2d_mounting_energymet.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_energymet.Name = "tool_obj2d_mounting_energymet"
        Me.tool_obj2d_mounting_energymet.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_energymet.Text = "Energy Metering"
        '
        'tool_obj2d_mounting_energymet_ln
        '
        Me.tool_obj2d_mounting_energymet_ln.Image = My.Resources.Resources.tool_obj_mounting_energymetln
        Me.tool_obj2d_mounting_energymet_ln.Name = "tool_obj2d_mounting_energymet_ln"
        Me.tool_obj2d_mounting_energymet_ln.Size = New System.Drawing.Size(176, 22)
        Me.tool_obj2d_mounting_energymet_ln.Text = "Single-Phase Meter"
        '
        'tool_obj2d_mounting_energymet_llln
        '
        Me.tool_obj2d_mounting_energymet_llln.Image = My.Resources.Resources.tool_obj_mounting_energymetllln
        Me.tool_obj2d_mounting_energymet_llln.Name = "tool_obj2d_mounting_energymet_llln"
        Me.tool_obj2d_mounting_energymet_llln.Size = New System.Drawing.Size(176, 22)
        Me.tool_obj2d_mounting_energymet_llln.Text = "Three-Phase Meter"
        '
        'tool_obj2d_mounting_grounding
        '
        Me.tool_obj2d_mounting_grounding.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_grounding_earth_artificial, Me.tool_obj2d_mounting_grounding_earth_natural, Me.tool_obj2d_mounting_grounding_earth_terminal5, Me.tool_obj2d_mounting_grounding_earth_terminal10})
        Me.tool_obj2d_mounting_grounding.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_grounding.Name = "tool_obj2d_mounting_grounding"
        Me.tool_obj2d_mounting_grounding.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_grounding.Text = "Grounding"
        '
        'tool_obj2d_mounting_grounding_earth_artificial
        '
        Me.tool_obj2d_mounting_grounding_earth_artificial.Image = My.Resources.Resources.tool_obj_mounting_groundcross
        Me.tool_obj2d_mounting_grounding_earth_artificial.Name = "tool_obj2d_mounting_grounding_earth_artificial"
        Me.tool_obj2d_mounting_grounding_earth_artificial.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj2d_mounting_grounding_earth_artificial.Text = "Artificial Earth Electrode"
        '
        'tool_obj2d_mounting_grounding_earth_natural
        '
        Me.tool_obj2d_mounting_grounding_earth_natural.Image = My.Resources.Resources.tool_obj_mounting_groundrccolumn
        Me.tool_obj2d_mounting_grounding_earth_natural.Name = "tool_obj2d_mounting_grounding_earth_natural"
        Me.tool_obj2d_mounting_grounding_earth_natural.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj2d_mounting_grounding_earth_natural.Text = "Natural Earth Electrode"
        '
        'tool_obj2d_mounting_grounding_earth_terminal5
        '
        Me.tool_obj2d_mounting_grounding_earth_terminal5.Image = My.Resources.Resources.tool_obj_mounting_groundterminal5
        Me.tool_obj2d_mounting_grounding_earth_terminal5.Name = "tool_obj2d_mounting_grounding_earth_terminal5"
        Me.tool_obj2d_mounting_grounding_earth_terminal5.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj2d_mounting_grounding_earth_terminal5.Text = "Main Earthing Terminal, 5 Terminals"
        '
        'tool_obj2d_mounting_grounding_earth_terminal10
        '
        Me.tool_obj2d_mounting_grounding_earth_terminal10.Image = My.Resources.Resources.tool_obj_mounting_groundterminal10
        Me.tool_obj2d_mounting_grounding_earth_terminal10.Name = "tool_obj2d_mounting_grounding_earth_terminal10"
        Me.tool_obj2d_mounting_grounding_earth_terminal10.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj2d_mounting_grounding_earth_terminal10.Text = "Main Earthing Terminal, 10 Terminals"
        '
        'tool_obj2d_mounting_powerl
        '
        Me.tool_obj2d_mounting_powerl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_powerl_black, Me.tool_obj2d_mounting_powerl_brown, Me.tool_obj2d_mounting_powerl_grey, Me.tool_obj2d_mounting_powerl_blue, Me.tool_obj2d_mounting_powerl_green, Me.tool_obj2d_mounting_powerl_red, Me.tool_obj2d_mounting_powerl_orange, Me.ToolStripMenuItem34, Me.tool_obj2d_mounting_powerl_outgoing5t, Me.tool_obj2d_mounting_powerl_incoming5t})
        Me.tool_obj2d_mounting_powerl.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_powerl.Name = "tool_obj2d_mounting_powerl"
        Me.tool_obj2d_mounting_powerl.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_powerl.Text = "Power Lines"
        '
        'tool_obj2d_mounting_powerl_black
        '
        Me.tool_obj2d_mounting_powerl_black.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_black.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_black.Name = "tool_obj2d_mounting_powerl_black"
        Me.tool_obj2d_mounting_powerl_black.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_black.Text = "Line (black)"
        '
        'tool_obj2d_mounting_powerl_brown
        '
        Me.tool_obj2d_mounting_powerl_brown.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_brown.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_brown.Name = "tool_obj2d_mounting_powerl_brown"
        Me.tool_obj2d_mounting_powerl_brown.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_brown.Text = "Line (brown)"
        '
        'tool_obj2d_mounting_powerl_grey
        '
        Me.tool_obj2d_mounting_powerl_grey.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_grey.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_grey.Name = "tool_obj2d_mounting_powerl_grey"
        Me.tool_obj2d_mounting_powerl_grey.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_grey.Text = "Line (grey)"
        '
        'tool_obj2d_mounting_powerl_blue
        '
        Me.tool_obj2d_mounting_powerl_blue.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_blue.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_blue.Name = "tool_obj2d_mounting_powerl_blue"
        Me.tool_obj2d_mounting_powerl_blue.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_blue.Text = "Neutral (blue)"
        '
        'tool_obj2d_mounting_powerl_green
        '
        Me.tool_obj2d_mounting_powerl_green.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_green.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_green.Name = "tool_obj2d_mounting_powerl_green"
        Me.tool_obj2d_mounting_powerl_green.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_green.Text = "Protective Earth (green)"
        '
        'tool_obj2d_mounting_powerl_red
        '
        Me.tool_obj2d_mounting_powerl_red.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_red.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_red.Name = "tool_obj2d_mounting_powerl_red"
        Me.tool_obj2d_mounting_powerl_red.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_red.Text = "Other (red)"
        '
        'tool_obj2d_mounting_powerl_orange
        '
        Me.tool_obj2d_mounting_powerl_orange.Image = CType(resources.GetObject("tool_obj2d_mounting_powerl_orange.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_powerl_orange.Name = "tool_obj2d_mounting_powerl_orange"
        Me.tool_obj2d_mounting_powerl_orange.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_orange.Text = "Other (orange)"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(276, 6)
        '
        'tool_obj2d_mounting_powerl_outgoing5t
        '
        Me.tool_obj2d_mounting_powerl_outgoing5t.Image = My.Resources.Resources.tool_obj_mounting_line_outgoing5t
        Me.tool_obj2d_mounting_powerl_outgoing5t.Name = "tool_obj2d_mounting_powerl_outgoing5t"
        Me.tool_obj2d_mounting_powerl_outgoing5t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_outgoing5t.Text = "Outgoing Cross-Reference, 5 Terminals"
        '
        'tool_obj2d_mounting_powerl_incoming5t
        '
        Me.tool_obj2d_mounting_powerl_incoming5t.Image = My.Resources.Resources.tool_obj_mounting_line_incoming5t
        Me.tool_obj2d_mounting_powerl_incoming5t.Name = "tool_obj2d_mounting_powerl_incoming5t"
        Me.tool_obj2d_mounting_powerl_incoming5t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj2d_mounting_powerl_incoming5t.Text = "Incoming Cross-Reference, 5 Terminals"
        '
        'tool_obj2d_mounting_walld
        '
        Me.tool_obj2d_mounting_walld.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_walld_wiringd, Me.tool_obj2d_mounting_walld_relays, Me.tool_obj2d_mounting_walld_sockets, Me.tool_obj2d_mounting_walld_lighing, Me.tool_obj2d_mounting_walld_accessories})
        Me.tool_obj2d_mounting_walld.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_walld.Name = "tool_obj2d_mounting_walld"
        Me.tool_obj2d_mounting_walld.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_walld.Text = "Wall Devices"
        '
        'tool_obj2d_mounting_walld_wiringd
        '
        Me.tool_obj2d_mounting_walld_wiringd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_walld_spst, Me.tool_obj2d_mounting_walld_dpst, Me.tool_obj2d_mounting_walld_spdt, Me.tool_obj2d_mounting_walld_dpdt, Me.tool_obj2d_mounting_walld_pushbutton, Me.tool_obj2d_mounting_walld_pushbuttoninterlocked, Me.ToolStripSeparator8, Me.tool_obj2d_mounting_walld_frontswitch, Me.tool_obj2d_mounting_walld_frontswitchIO, Me.tool_obj2d_mounting_walld_frontpushbutton, Me.tool_obj2d_mounting_walld_frontpushbuttoninterlocked})
        Me.tool_obj2d_mounting_walld_wiringd.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_walld_wiringd.Name = "tool_obj2d_mounting_walld_wiringd"
        Me.tool_obj2d_mounting_walld_wiringd.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_walld_wiringd.Text = "Wiring Devices"
        '
        'tool_obj2d_mounting_walld_spst
        '
        Me.tool_obj2d_mounting_walld_spst.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_spst.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_spst.Name = "tool_obj2d_mounting_walld_spst"
        Me.tool_obj2d_mounting_walld_spst.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_spst.Text = "SPST Switch"
        '
        'tool_obj2d_mounting_walld_dpst
        '
        Me.tool_obj2d_mounting_walld_dpst.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_dpst.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_dpst.Name = "tool_obj2d_mounting_walld_dpst"
        Me.tool_obj2d_mounting_walld_dpst.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_dpst.Text = "DPST Switch"
        '
        'tool_obj2d_mounting_walld_spdt
        '
        Me.tool_obj2d_mounting_walld_spdt.Image = My.Resources.Resources.tool_obj_mounting_walld_dpst_v2
        Me.tool_obj2d_mounting_walld_spdt.Name = "tool_obj2d_mounting_walld_spdt"
        Me.tool_obj2d_mounting_walld_spdt.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_spdt.Text = "SPDT Switch, Changeover"
        '
        'tool_obj2d_mounting_walld_dpdt
        '
        Me.tool_obj2d_mounting_walld_dpdt.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_dpdt.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_dpdt.Name = "tool_obj2d_mounting_walld_dpdt"
        Me.tool_obj2d_mounting_walld_dpdt.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_dpdt.Text = "DPDT Switch, Intermediate (Crossover)"
        '
        'tool_obj2d_mounting_walld_pushbutton
        '
        Me.tool_obj2d_mounting_walld_pushbutton.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_pushbutton.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_pushbutton.Name = "tool_obj2d_mounting_walld_pushbutton"
        Me.tool_obj2d_mounting_walld_pushbutton.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_pushbutton.Text = "Push Button"
        '
        'tool_obj2d_mounting_walld_pushbuttoninterlocked
        '
        Me.tool_obj2d_mounting_walld_pushbuttoninterlocked.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_pushbuttoninterlocked.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_pushbuttoninterlocked.Name = "tool_obj2d_mounting_walld_pushbuttoninterlocked"
        Me.tool_obj2d_mounting_walld_pushbuttoninterlocked.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_pushbuttoninterlocked.Text = "Interlocked Double Push Button"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(298, 6)
        '
        'tool_obj2d_mounting_walld_frontswitch
        '
        Me.tool_obj2d_mounting_walld_frontswitch.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_frontswitch.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_frontswitch.Name = "tool_obj2d_mounting_walld_frontswitch"
        Me.tool_obj2d_mounting_walld_frontswitch.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_frontswitch.Text = "Front View Switch"
        '
        'tool_obj2d_mounting_walld_frontswitchIO
        '
        Me.tool_obj2d_mounting_walld_frontswitchIO.Image = My.Resources.Resources.tool_obj_mounting_frontview_01
        Me.tool_obj2d_mounting_walld_frontswitchIO.Name = "tool_obj2d_mounting_walld_frontswitchIO"
        Me.tool_obj2d_mounting_walld_frontswitchIO.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_frontswitchIO.Text = "Front View I–O Switch"
        '
        'tool_obj2d_mounting_walld_frontpushbutton
        '
        Me.tool_obj2d_mounting_walld_frontpushbutton.Image = My.Resources.Resources.tool_obj_mounting_frontview_pushb
        Me.tool_obj2d_mounting_walld_frontpushbutton.Name = "tool_obj2d_mounting_walld_frontpushbutton"
        Me.tool_obj2d_mounting_walld_frontpushbutton.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_frontpushbutton.Text = "Front View Push Button"
        '
        'tool_obj2d_mounting_walld_frontpushbuttoninterlocked
        '
        Me.tool_obj2d_mounting_walld_frontpushbuttoninterlocked.Image = My.Resources.Resources.tool_obj_mounting_frontview_pushbinterlocked
        Me.tool_obj2d_mounting_walld_frontpushbuttoninterlocked.Name = "tool_obj2d_mounting_walld_frontpushbuttoninterlocked"
        Me.tool_obj2d_mounting_walld_frontpushbuttoninterlocked.Size = New System.Drawing.Size(301, 22)
        Me.tool_obj2d_mounting_walld_frontpushbuttoninterlocked.Text = "Front View Interlocked Double Push Button"
        '
        'tool_obj2d_mounting_walld_relays
        '
        Me.tool_obj2d_mounting_walld_relays.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_walld_rel1p2s_t1, Me.tool_obj2d_mounting_walld_rel1p2s_t2, Me.tool_obj2d_mounting_walld_rel2p4s_t1, Me.tool_obj2d_mounting_walld_rel2p4s_t2})
        Me.tool_obj2d_mounting_walld_relays.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_walld_relays.Name = "tool_obj2d_mounting_walld_relays"
        Me.tool_obj2d_mounting_walld_relays.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_walld_relays.Text = "Relays"
        '
        'tool_obj2d_mounting_walld_rel1p2s_t1
        '
        Me.tool_obj2d_mounting_walld_rel1p2s_t1.Image = My.Resources.Resources.tool_obj_mounting_walld_relayt1
        Me.tool_obj2d_mounting_walld_rel1p2s_t1.Name = "tool_obj2d_mounting_walld_rel1p2s_t1"
        Me.tool_obj2d_mounting_walld_rel1p2s_t1.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj2d_mounting_walld_rel1p2s_t1.Text = "Stepping Relay, 1P, 2-Step (type 1)"
        '
        'tool_obj2d_mounting_walld_rel1p2s_t2
        '
        Me.tool_obj2d_mounting_walld_rel1p2s_t2.Image = My.Resources.Resources.tool_obj_mounting_walld_relayt2
        Me.tool_obj2d_mounting_walld_rel1p2s_t2.Name = "tool_obj2d_mounting_walld_rel1p2s_t2"
        Me.tool_obj2d_mounting_walld_rel1p2s_t2.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj2d_mounting_walld_rel1p2s_t2.Text = "Stepping Relay, 1P, 2-Step (type 2)"
        '
        'tool_obj2d_mounting_walld_rel2p4s_t1
        '
        Me.tool_obj2d_mounting_walld_rel2p4s_t1.Image = My.Resources.Resources.tool_obj_mounting_walld_relayt1
        Me.tool_obj2d_mounting_walld_rel2p4s_t1.Name = "tool_obj2d_mounting_walld_rel2p4s_t1"
        Me.tool_obj2d_mounting_walld_rel2p4s_t1.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj2d_mounting_walld_rel2p4s_t1.Text = "Stepping Relay, 2P, 4-Step (type 1)"
        '
        'tool_obj2d_mounting_walld_rel2p4s_t2
        '
        Me.tool_obj2d_mounting_walld_rel2p4s_t2.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_rel2p4s_t2.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_rel2p4s_t2.Name = "tool_obj2d_mounting_walld_rel2p4s_t2"
        Me.tool_obj2d_mounting_walld_rel2p4s_t2.Size = New System.Drawing.Size(254, 22)
        Me.tool_obj2d_mounting_walld_rel2p4s_t2.Text = "Stepping Relay, 2P, 4-Step (type 2)"
        '
        'tool_obj2d_mounting_walld_sockets
        '
        Me.tool_obj2d_mounting_walld_sockets.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_walld_1016a_L, Me.tool_obj2d_mounting_walld_schuko_F, Me.ToolStripSeparator9, Me.tool_obj2d_mounting_walld_front1016a_L, Me.tool_obj2d_mounting_walld_frontschuko_F})
        Me.tool_obj2d_mounting_walld_sockets.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_walld_sockets.Name = "tool_obj2d_mounting_walld_sockets"
        Me.tool_obj2d_mounting_walld_sockets.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_walld_sockets.Text = "Sockets"
        '
        'tool_obj2d_mounting_walld_1016a_L
        '
        Me.tool_obj2d_mounting_walld_1016a_L.Image = My.Resources.Resources.tool_obj_mounting_walld_1016a
        Me.tool_obj2d_mounting_walld_1016a_L.Name = "tool_obj2d_mounting_walld_1016a_L"
        Me.tool_obj2d_mounting_walld_1016a_L.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj2d_mounting_walld_1016a_L.Text = "Socket 2P+PE 10–16 A (type L)"
        '
        'tool_obj2d_mounting_walld_schuko_F
        '
        Me.tool_obj2d_mounting_walld_schuko_F.Image = My.Resources.Resources.tool_obj_mounting_walld_shuko
        Me.tool_obj2d_mounting_walld_schuko_F.Name = "tool_obj2d_mounting_walld_schuko_F"
        Me.tool_obj2d_mounting_walld_schuko_F.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj2d_mounting_walld_schuko_F.Text = "Schuko Socket (type F)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(289, 6)
        '
        'tool_obj2d_mounting_walld_front1016a_L
        '
        Me.tool_obj2d_mounting_walld_front1016a_L.Image = My.Resources.Resources.tool_obj_mounting_walld_front1016a
        Me.tool_obj2d_mounting_walld_front1016a_L.Name = "tool_obj2d_mounting_walld_front1016a_L"
        Me.tool_obj2d_mounting_walld_front1016a_L.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj2d_mounting_walld_front1016a_L.Text = "Front View Socket 2P+PE 10–16 A (type L)"
        '
        'tool_obj2d_mounting_walld_frontschuko_F
        '
        Me.tool_obj2d_mounting_walld_frontschuko_F.Image = My.Resources.Resources.tool_obj_mounting_walld_frontshuko
        Me.tool_obj2d_mounting_walld_frontschuko_F.Name = "tool_obj2d_mounting_walld_frontschuko_F"
        Me.tool_obj2d_mounting_walld_frontschuko_F.Size = New System.Drawing.Size(292, 22)
        Me.tool_obj2d_mounting_walld_frontschuko_F.Text = "Front View Schuko Socket (type F)"
        '
        'tool_obj2d_mounting_walld_lighing
        '
        Me.tool_obj2d_mounting_walld_lighing.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_walld_lightbulb})
        Me.tool_obj2d_mounting_walld_lighing.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_walld_lighing.Name = "tool_obj2d_mounting_walld_lighing"
        Me.tool_obj2d_mounting_walld_lighing.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_walld_lighing.Text = "Lighting"
        '
        'tool_obj2d_mounting_walld_lightbulb
        '
        Me.tool_obj2d_mounting_walld_lightbulb.Image = My.Resources.Resources.tool_obj_mounting_lightbulb
        Me.tool_obj2d_mounting_walld_lightbulb.Name = "tool_obj2d_mounting_walld_lightbulb"
        Me.tool_obj2d_mounting_walld_lightbulb.Size = New System.Drawing.Size(128, 22)
        Me.tool_obj2d_mounting_walld_lightbulb.Text = "Light Bulb"
        '
        'tool_obj2d_mounting_walld_accessories
        '
        Me.tool_obj2d_mounting_walld_accessories.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_walld_jbox1, Me.ToolStripMenuItem30, Me.tool_obj2d_mounting_walld_box503, Me.tool_obj2d_mounting_walld_box504, Me.tool_obj2d_mounting_walld_frame3m, Me.tool_obj2d_mounting_walld_frame4m, Me.tool_obj2d_mounting_walld_cover3m, Me.tool_obj2d_mounting_walld_cover4m, Me.ToolStripMenuItem16, Me.tool_obj2d_mounting_walld_blankplate})
        Me.tool_obj2d_mounting_walld_accessories.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_walld_accessories.Name = "tool_obj2d_mounting_walld_accessories"
        Me.tool_obj2d_mounting_walld_accessories.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_walld_accessories.Text = "Accessories"
        '
        'tool_obj2d_mounting_walld_jbox1
        '
        Me.tool_obj2d_mounting_walld_jbox1.Image = My.Resources.Resources.tool_obj_mounting_walld_jbox01
        Me.tool_obj2d_mounting_walld_jbox1.Name = "tool_obj2d_mounting_walld_jbox1"
        Me.tool_obj2d_mounting_walld_jbox1.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_jbox1.Text = "Junction Box"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(213, 6)
        '
        'tool_obj2d_mounting_walld_box503
        '
        Me.tool_obj2d_mounting_walld_box503.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_box503.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_box503.Name = "tool_obj2d_mounting_walld_box503"
        Me.tool_obj2d_mounting_walld_box503.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_box503.Text = "3 Module Box (503)"
        '
        'tool_obj2d_mounting_walld_box504
        '
        Me.tool_obj2d_mounting_walld_box504.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_box504.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_box504.Name = "tool_obj2d_mounting_walld_box504"
        Me.tool_obj2d_mounting_walld_box504.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_box504.Text = "4 Module Box (504)"
        '
        'tool_obj2d_mounting_walld_frame3m
        '
        Me.tool_obj2d_mounting_walld_frame3m.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_frame3m.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_frame3m.Name = "tool_obj2d_mounting_walld_frame3m"
        Me.tool_obj2d_mounting_walld_frame3m.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_frame3m.Text = "3 Module Mounting Frame"
        '
        'tool_obj2d_mounting_walld_frame4m
        '
        Me.tool_obj2d_mounting_walld_frame4m.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_frame4m.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_frame4m.Name = "tool_obj2d_mounting_walld_frame4m"
        Me.tool_obj2d_mounting_walld_frame4m.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_frame4m.Text = "4 Module Mounting Frame"
        '
        'tool_obj2d_mounting_walld_cover3m
        '
        Me.tool_obj2d_mounting_walld_cover3m.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_cover3m.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_cover3m.Name = "tool_obj2d_mounting_walld_cover3m"
        Me.tool_obj2d_mounting_walld_cover3m.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_cover3m.Text = "3 Module Cover Plate"
        '
        'tool_obj2d_mounting_walld_cover4m
        '
        Me.tool_obj2d_mounting_walld_cover4m.Image = CType(resources.GetObject("tool_obj2d_mounting_walld_cover4m.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_walld_cover4m.Name = "tool_obj2d_mounting_walld_cover4m"
        Me.tool_obj2d_mounting_walld_cover4m.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_cover4m.Text = "4 Module Cover Plate"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(213, 6)
        '
        'tool_obj2d_mounting_walld_blankplate
        '
        Me.tool_obj2d_mounting_walld_blankplate.Image = My.Resources.Resources.tool_obj_mounting_walld_blankm
        Me.tool_obj2d_mounting_walld_blankplate.Name = "tool_obj2d_mounting_walld_blankplate"
        Me.tool_obj2d_mounting_walld_blankplate.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj2d_mounting_walld_blankplate.Text = "Blank Plate"
        '
        'tool_obj2d_mounting_dinraild
        '
        Me.tool_obj2d_mounting_dinraild.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_mcb, Me.tool_obj2d_mounting_dinraild_rccb, Me.tool_obj2d_mounting_dinraild_fuselbsd, Me.tool_obj2d_mounting_dinraild_indcontactors, Me.tool_obj2d_mounting_dinraild_plugrelay, Me.tool_obj2d_mounting_dinraild_timer, Me.tool_obj2d_mounting_dinraild_trafo, Me.tool_obj2d_mounting_dinraild_access})
        Me.tool_obj2d_mounting_dinraild.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild.Name = "tool_obj2d_mounting_dinraild"
        Me.tool_obj2d_mounting_dinraild.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_dinraild.Text = "DIN Rail Devices"
        '
        'tool_obj2d_mounting_dinraild_mcb
        '
        Me.tool_obj2d_mounting_dinraild_mcb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_mcb_1m1p, Me.tool_obj2d_mounting_dinraild_mcb_1m1pn, Me.tool_obj2d_mounting_dinraild_mcb_1m2p, Me.tool_obj2d_mounting_dinraild_mcb_2m1pn, Me.tool_obj2d_mounting_dinraild_mcb_2m2p, Me.tool_obj2d_mounting_dinraild_mcb_2m3pn, Me.tool_obj2d_mounting_dinraild_mcb_2m4p, Me.tool_obj2d_mounting_dinraild_mcb_3m3p, Me.tool_obj2d_mounting_dinraild_mcb_3m3pn, Me.tool_obj2d_mounting_dinraild_mcb_3m4p, Me.tool_obj2d_mounting_dinraild_mcb_4m3pn, Me.tool_obj2d_mounting_dinraild_mcb_4m4p})
        Me.tool_obj2d_mounting_dinraild_mcb.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_mcb.Name = "tool_obj2d_mounting_dinraild_mcb"
        Me.tool_obj2d_mounting_dinraild_mcb.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_mcb.Text = "Miniature Circuit Breaker"
        '
        'tool_obj2d_mounting_dinraild_mcb_1m1p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_1m1p.Image = My.Resources.Resources.tool_obj_mounting_din1
        Me.tool_obj2d_mounting_dinraild_mcb_1m1p.Name = "tool_obj2d_mounting_dinraild_mcb_1m1p"
        Me.tool_obj2d_mounting_dinraild_mcb_1m1p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_1m1p.Text = "1 Module, 1P"
        '
        'tool_obj2d_mounting_dinraild_mcb_1m1pn
        '
        Me.tool_obj2d_mounting_dinraild_mcb_1m1pn.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_1m1pn.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_1m1pn.Name = "tool_obj2d_mounting_dinraild_mcb_1m1pn"
        Me.tool_obj2d_mounting_dinraild_mcb_1m1pn.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_1m1pn.Text = "1 Module, 1P+N"
        '
        'tool_obj2d_mounting_dinraild_mcb_1m2p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_1m2p.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_1m2p.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_1m2p.Name = "tool_obj2d_mounting_dinraild_mcb_1m2p"
        Me.tool_obj2d_mounting_dinraild_mcb_1m2p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_1m2p.Text = "1 Module, 2P"
        '
        'tool_obj2d_mounting_dinraild_mcb_2m1pn
        '
        Me.tool_obj2d_mounting_dinraild_mcb_2m1pn.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_2m1pn.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_2m1pn.Name = "tool_obj2d_mounting_dinraild_mcb_2m1pn"
        Me.tool_obj2d_mounting_dinraild_mcb_2m1pn.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_2m1pn.Text = "2 Modules, 1P+N"
        '
        'tool_obj2d_mounting_dinraild_mcb_2m2p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_2m2p.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_2m2p.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_2m2p.Name = "tool_obj2d_mounting_dinraild_mcb_2m2p"
        Me.tool_obj2d_mounting_dinraild_mcb_2m2p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_2m2p.Text = "2 Modules, 2P"
        '
        'tool_obj2d_mounting_dinraild_mcb_2m3pn
        '
        Me.tool_obj2d_mounting_dinraild_mcb_2m3pn.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_2m3pn.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_2m3pn.Name = "tool_obj2d_mounting_dinraild_mcb_2m3pn"
        Me.tool_obj2d_mounting_dinraild_mcb_2m3pn.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_2m3pn.Text = "2 Modules, 3P+N"
        '
        'tool_obj2d_mounting_dinraild_mcb_2m4p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_2m4p.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_2m4p.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_2m4p.Name = "tool_obj2d_mounting_dinraild_mcb_2m4p"
        Me.tool_obj2d_mounting_dinraild_mcb_2m4p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_2m4p.Text = "2 Modules, 4P"
        '
        'tool_obj2d_mounting_dinraild_mcb_3m3p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_3m3p.Image = My.Resources.Resources.tool_obj_mounting_din3
        Me.tool_obj2d_mounting_dinraild_mcb_3m3p.Name = "tool_obj2d_mounting_dinraild_mcb_3m3p"
        Me.tool_obj2d_mounting_dinraild_mcb_3m3p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_3m3p.Text = "3 Modules, 3P"
        '
        'tool_obj2d_mounting_dinraild_mcb_3m3pn
        '
        Me.tool_obj2d_mounting_dinraild_mcb_3m3pn.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_3m3pn.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_3m3pn.Name = "tool_obj2d_mounting_dinraild_mcb_3m3pn"
        Me.tool_obj2d_mounting_dinraild_mcb_3m3pn.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_3m3pn.Text = "3 Modules, 3P+N"
        '
        'tool_obj2d_mounting_dinraild_mcb_3m4p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_3m4p.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_3m4p.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_3m4p.Name = "tool_obj2d_mounting_dinraild_mcb_3m4p"
        Me.tool_obj2d_mounting_dinraild_mcb_3m4p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_3m4p.Text = "3 Modules, 4P"
        '
        'tool_obj2d_mounting_dinraild_mcb_4m3pn
        '
        Me.tool_obj2d_mounting_dinraild_mcb_4m3pn.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_4m3pn.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_4m3pn.Name = "tool_obj2d_mounting_dinraild_mcb_4m3pn"
        Me.tool_obj2d_mounting_dinraild_mcb_4m3pn.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_4m3pn.Text = "4 Modules, 3P+N"
        '
        'tool_obj2d_mounting_dinraild_mcb_4m4p
        '
        Me.tool_obj2d_mounting_dinraild_mcb_4m4p.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_mcb_4m4p.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_mcb_4m4p.Name = "tool_obj2d_mounting_dinraild_mcb_4m4p"
        Me.tool_obj2d_mounting_dinraild_mcb_4m4p.Size = New System.Drawing.Size(165, 22)
        Me.tool_obj2d_mounting_dinraild_mcb_4m4p.Text = "4 Modules, 4P"
        '
        'tool_obj2d_mounting_dinraild_rccb
        '
        Me.tool_obj2d_mounting_dinraild_rccb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_rccb_1mc, Me.tool_obj2d_mounting_dinraild_rccb_2m, Me.tool_obj2d_mounting_dinraild_rccb_4m})
        Me.tool_obj2d_mounting_dinraild_rccb.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_rccb.Name = "tool_obj2d_mounting_dinraild_rccb"
        Me.tool_obj2d_mounting_dinraild_rccb.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_rccb.Text = "Residual Current Circuit Breakers"
        '
        'tool_obj2d_mounting_dinraild_rccb_1mc
        '
        Me.tool_obj2d_mounting_dinraild_rccb_1mc.Image = My.Resources.Resources.tool_obj_mounting_rccb_din1
        Me.tool_obj2d_mounting_dinraild_rccb_1mc.Name = "tool_obj2d_mounting_dinraild_rccb_1mc"
        Me.tool_obj2d_mounting_dinraild_rccb_1mc.Size = New System.Drawing.Size(148, 22)
        Me.tool_obj2d_mounting_dinraild_rccb_1mc.Text = "1 Module, 2P"
        '
        'tool_obj2d_mounting_dinraild_rccb_2m
        '
        Me.tool_obj2d_mounting_dinraild_rccb_2m.Image = My.Resources.Resources.tool_obj_mounting_rccb_din2
        Me.tool_obj2d_mounting_dinraild_rccb_2m.Name = "tool_obj2d_mounting_dinraild_rccb_2m"
        Me.tool_obj2d_mounting_dinraild_rccb_2m.Size = New System.Drawing.Size(148, 22)
        Me.tool_obj2d_mounting_dinraild_rccb_2m.Text = "2 Modules, 2P"
        '
        'tool_obj2d_mounting_dinraild_rccb_4m
        '
        Me.tool_obj2d_mounting_dinraild_rccb_4m.Image = My.Resources.Resources.tool_obj_mounting_rccb_din4
        Me.tool_obj2d_mounting_dinraild_rccb_4m.Name = "tool_obj2d_mounting_dinraild_rccb_4m"
        Me.tool_obj2d_mounting_dinraild_rccb_4m.Size = New System.Drawing.Size(148, 22)
        Me.tool_obj2d_mounting_dinraild_rccb_4m.Text = "4 Modules, 4P"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1p, Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1pn, Me.tool_obj2d_mounting_dinraild_fuselbsd_2m2p, Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3p, Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3pn, Me.tool_obj2d_mounting_dinraild_fuselbsd_4m4p})
        Me.tool_obj2d_mounting_dinraild_fuselbsd.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_fuselbsd.Name = "tool_obj2d_mounting_dinraild_fuselbsd"
        Me.tool_obj2d_mounting_dinraild_fuselbsd.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_fuselbsd.Text = "Fuse Load Break Switch-Disconnectors"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd_1m1p
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1p.Image = My.Resources.Resources.tool_obj_mounting_fuse_din1
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1p.Name = "tool_obj2d_mounting_dinraild_fuselbsd_1m1p"
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1p.Size = New System.Drawing.Size(160, 22)
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1p.Text = "1 Module, 1P"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd_1m1pn
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1pn.Image = My.Resources.Resources.tool_obj_mounting_fuse_din1c
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1pn.Name = "tool_obj2d_mounting_dinraild_fuselbsd_1m1pn"
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1pn.Size = New System.Drawing.Size(160, 22)
        Me.tool_obj2d_mounting_dinraild_fuselbsd_1m1pn.Text = "1 Module, 1P+N"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd_2m2p
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd_2m2p.Image = My.Resources.Resources.tool_obj_mounting_fuse_din2
        Me.tool_obj2d_mounting_dinraild_fuselbsd_2m2p.Name = "tool_obj2d_mounting_dinraild_fuselbsd_2m2p"
        Me.tool_obj2d_mounting_dinraild_fuselbsd_2m2p.Size = New System.Drawing.Size(160, 22)
        Me.tool_obj2d_mounting_dinraild_fuselbsd_2m2p.Text = "2 Module, 2P"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd_3m3p
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3p.Image = My.Resources.Resources.tool_obj_mounting_fuse_din3
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3p.Name = "tool_obj2d_mounting_dinraild_fuselbsd_3m3p"
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3p.Size = New System.Drawing.Size(160, 22)
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3p.Text = "3 Module, 3P"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd_3m3pn
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3pn.Image = My.Resources.Resources.tool_obj_mounting_fuse_din3c
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3pn.Name = "tool_obj2d_mounting_dinraild_fuselbsd_3m3pn"
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3pn.Size = New System.Drawing.Size(160, 22)
        Me.tool_obj2d_mounting_dinraild_fuselbsd_3m3pn.Text = "3 Module, 3P+N"
        '
        'tool_obj2d_mounting_dinraild_fuselbsd_4m4p
        '
        Me.tool_obj2d_mounting_dinraild_fuselbsd_4m4p.Image = My.Resources.Resources.tool_obj_mounting_fuse_din4
        Me.tool_obj2d_mounting_dinraild_fuselbsd_4m4p.Name = "tool_obj2d_mounting_dinraild_fuselbsd_4m4p"
        Me.tool_obj2d_mounting_dinraild_fuselbsd_4m4p.Size = New System.Drawing.Size(160, 22)
        Me.tool_obj2d_mounting_dinraild_fuselbsd_4m4p.Text = "4 Module, 4P"
        '
        'tool_obj2d_mounting_dinraild_indcontactors
        '
        Me.tool_obj2d_mounting_dinraild_indcontactors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_indcont_3p1no1nc, Me.tool_obj2d_mounting_dinraild_indcont_mecinterlock, Me.ToolStripSeparator10, Me.tool_obj2d_mounting_dinraild_indcont_aux2no, Me.tool_obj2d_mounting_dinraild_indcont_aux1no1nc, Me.tool_obj2d_mounting_dinraild_indcont_aux2nc, Me.ToolStripSeparator11, Me.tool_obj2d_mounting_dinraild_indcont_3pth1no1nc})
        Me.tool_obj2d_mounting_dinraild_indcontactors.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_indcontactors.Name = "tool_obj2d_mounting_dinraild_indcontactors"
        Me.tool_obj2d_mounting_dinraild_indcontactors.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_indcontactors.Text = "Industrial Contactors"
        '
        'tool_obj2d_mounting_dinraild_indcont_3p1no1nc
        '
        Me.tool_obj2d_mounting_dinraild_indcont_3p1no1nc.Image = My.Resources.Resources.tool_obj_mounting_contactorind_3p
        Me.tool_obj2d_mounting_dinraild_indcont_3p1no1nc.Name = "tool_obj2d_mounting_dinraild_indcont_3p1no1nc"
        Me.tool_obj2d_mounting_dinraild_indcont_3p1no1nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj2d_mounting_dinraild_indcont_3p1no1nc.Text = "3-Pole Contactor (1NO+1NC)"
        '
        'tool_obj2d_mounting_dinraild_indcont_mecinterlock
        '
        Me.tool_obj2d_mounting_dinraild_indcont_mecinterlock.Image = My.Resources.Resources.tool_obj_mounting_contactorind_interlock
        Me.tool_obj2d_mounting_dinraild_indcont_mecinterlock.Name = "tool_obj2d_mounting_dinraild_indcont_mecinterlock"
        Me.tool_obj2d_mounting_dinraild_indcont_mecinterlock.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj2d_mounting_dinraild_indcont_mecinterlock.Text = "Mechanical Interlock"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(299, 6)
        '
        'tool_obj2d_mounting_dinraild_indcont_aux2no
        '
        Me.tool_obj2d_mounting_dinraild_indcont_aux2no.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_indcont_aux2no.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_indcont_aux2no.Name = "tool_obj2d_mounting_dinraild_indcont_aux2no"
        Me.tool_obj2d_mounting_dinraild_indcont_aux2no.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj2d_mounting_dinraild_indcont_aux2no.Text = "Auxiliary Contact Block, 2NO"
        '
        'tool_obj2d_mounting_dinraild_indcont_aux1no1nc
        '
        Me.tool_obj2d_mounting_dinraild_indcont_aux1no1nc.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_indcont_aux1no1nc.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_indcont_aux1no1nc.Name = "tool_obj2d_mounting_dinraild_indcont_aux1no1nc"
        Me.tool_obj2d_mounting_dinraild_indcont_aux1no1nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj2d_mounting_dinraild_indcont_aux1no1nc.Text = "Auxiliary Contact Block, 1NO+1NC"
        '
        'tool_obj2d_mounting_dinraild_indcont_aux2nc
        '
        Me.tool_obj2d_mounting_dinraild_indcont_aux2nc.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_indcont_aux2nc.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_indcont_aux2nc.Name = "tool_obj2d_mounting_dinraild_indcont_aux2nc"
        Me.tool_obj2d_mounting_dinraild_indcont_aux2nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj2d_mounting_dinraild_indcont_aux2nc.Text = "Auxiliary Contact Block, 2NC"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(299, 6)
        '
        'tool_obj2d_mounting_dinraild_indcont_3pth1no1nc
        '
        Me.tool_obj2d_mounting_dinraild_indcont_3pth1no1nc.Image = My.Resources.Resources.tool_obj_mounting_contactorind_th
        Me.tool_obj2d_mounting_dinraild_indcont_3pth1no1nc.Name = "tool_obj2d_mounting_dinraild_indcont_3pth1no1nc"
        Me.tool_obj2d_mounting_dinraild_indcont_3pth1no1nc.Size = New System.Drawing.Size(302, 22)
        Me.tool_obj2d_mounting_dinraild_indcont_3pth1no1nc.Text = "3-Pole Thermal Overload Relay (1NO+1NC)"
        '
        'tool_obj2d_mounting_dinraild_plugrelay
        '
        Me.tool_obj2d_mounting_dinraild_plugrelay.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_relayplug_2change, Me.tool_obj2d_mounting_dinraild_relayplug_4change})
        Me.tool_obj2d_mounting_dinraild_plugrelay.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_plugrelay.Name = "tool_obj2d_mounting_dinraild_plugrelay"
        Me.tool_obj2d_mounting_dinraild_plugrelay.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_plugrelay.Text = "Plug-in Relays"
        '
        'tool_obj2d_mounting_dinraild_relayplug_2change
        '
        Me.tool_obj2d_mounting_dinraild_relayplug_2change.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_relayplug_2change.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_relayplug_2change.Name = "tool_obj2d_mounting_dinraild_relayplug_2change"
        Me.tool_obj2d_mounting_dinraild_relayplug_2change.Size = New System.Drawing.Size(205, 30)
        Me.tool_obj2d_mounting_dinraild_relayplug_2change.Text = "2 Changeover Contacts"
        '
        'tool_obj2d_mounting_dinraild_relayplug_4change
        '
        Me.tool_obj2d_mounting_dinraild_relayplug_4change.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_relayplug_4change.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_relayplug_4change.Name = "tool_obj2d_mounting_dinraild_relayplug_4change"
        Me.tool_obj2d_mounting_dinraild_relayplug_4change.Size = New System.Drawing.Size(205, 30)
        Me.tool_obj2d_mounting_dinraild_relayplug_4change.Text = "4 Changeover Contacts"
        '
        'tool_obj2d_mounting_dinraild_timer
        '
        Me.tool_obj2d_mounting_dinraild_timer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t1, Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t2, Me.tool_obj2d_mounting_dinraild_timer_1moffdelay_t1, Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1, Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2, Me.tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1, Me.tool_obj2d_mounting_dinraild_timer_1mstardelta_t1, Me.tool_obj2d_mounting_dinraild_timer_1mflasheron_t1, Me.tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1})
        Me.tool_obj2d_mounting_dinraild_timer.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_timer.Name = "tool_obj2d_mounting_dinraild_timer"
        Me.tool_obj2d_mounting_dinraild_timer.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_timer.Text = "Timers"
        '
        'tool_obj2d_mounting_dinraild_timer_1mondelay_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t1.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t1.Name = "tool_obj2d_mounting_dinraild_timer_1mondelay_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t1.Text = "On-delay (type 1)"
        '
        'tool_obj2d_mounting_dinraild_timer_1mondelay_t2
        '
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t2.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_timer_1mondelay_t2.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t2.Name = "tool_obj2d_mounting_dinraild_timer_1mondelay_t2"
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t2.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1mondelay_t2.Text = "On-delay (type 2)"
        '
        'tool_obj2d_mounting_dinraild_timer_1moffdelay_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1moffdelay_t1.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_timer_1moffdelay_t1.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_timer_1moffdelay_t1.Name = "tool_obj2d_mounting_dinraild_timer_1moffdelay_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1moffdelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1moffdelay_t1.Text = "Off-delay"
        '
        'tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1.Name = "tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1.Text = "On–Off-delay (type 1)"
        '
        'tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2
        '
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2.Name = "tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2"
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2.Text = "On–Off-delay (type 2)"
        '
        'tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1.Image = My.Resources.Resources.tool_obj_mounting_timer1
        Me.tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1.Name = "tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1.Text = "Pulse on relay energising"
        '
        'tool_obj2d_mounting_dinraild_timer_1mstardelta_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1mstardelta_t1.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_timer_1mstardelta_t1.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_timer_1mstardelta_t1.Name = "tool_obj2d_mounting_dinraild_timer_1mstardelta_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1mstardelta_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1mstardelta_t1.Text = "Star–Delta Timer"
        '
        'tool_obj2d_mounting_dinraild_timer_1mflasheron_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheron_t1.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_timer_1mflasheron_t1.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheron_t1.Name = "tool_obj2d_mounting_dinraild_timer_1mflasheron_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheron_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheron_t1.Text = "Flasher, On first"
        '
        'tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1
        '
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1.Name = "tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1"
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1.Size = New System.Drawing.Size(205, 22)
        Me.tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1.Text = "Flasher, Off first"
        '
        'tool_obj2d_mounting_dinraild_trafo
        '
        Me.tool_obj2d_mounting_dinraild_trafo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_trafomono_acac_4m})
        Me.tool_obj2d_mounting_dinraild_trafo.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_trafo.Name = "tool_obj2d_mounting_dinraild_trafo"
        Me.tool_obj2d_mounting_dinraild_trafo.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_trafo.Text = "Transformers"
        '
        'tool_obj2d_mounting_dinraild_trafomono_acac_4m
        '
        Me.tool_obj2d_mounting_dinraild_trafomono_acac_4m.Image = My.Resources.Resources.tool_obj_mounting_trafomono_din
        Me.tool_obj2d_mounting_dinraild_trafomono_acac_4m.Name = "tool_obj2d_mounting_dinraild_trafomono_acac_4m"
        Me.tool_obj2d_mounting_dinraild_trafomono_acac_4m.Size = New System.Drawing.Size(309, 22)
        Me.tool_obj2d_mounting_dinraild_trafomono_acac_4m.Text = "Single-Phase Transformer AC/AC, 4 Modules"
        '
        'tool_obj2d_mounting_dinraild_access
        '
        Me.tool_obj2d_mounting_dinraild_access.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_dinraild_access_rail1, Me.tool_obj2d_mounting_dinraild_access_rail2, Me.tool_obj2d_mounting_dinraild_access_rail3, Me.tool_obj2d_mounting_dinraild_access_neutrallink})
        Me.tool_obj2d_mounting_dinraild_access.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_dinraild_access.Name = "tool_obj2d_mounting_dinraild_access"
        Me.tool_obj2d_mounting_dinraild_access.Size = New System.Drawing.Size(285, 30)
        Me.tool_obj2d_mounting_dinraild_access.Text = "Accessories"
        '
        'tool_obj2d_mounting_dinraild_access_rail1
        '
        Me.tool_obj2d_mounting_dinraild_access_rail1.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_access_rail1.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_access_rail1.Name = "tool_obj2d_mounting_dinraild_access_rail1"
        Me.tool_obj2d_mounting_dinraild_access_rail1.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_dinraild_access_rail1.Text = "DIN Rail"
        '
        'tool_obj2d_mounting_dinraild_access_rail2
        '
        Me.tool_obj2d_mounting_dinraild_access_rail2.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_access_rail2.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_dinraild_access_rail2.Name = "tool_obj2d_mounting_dinraild_access_rail2"
        Me.tool_obj2d_mounting_dinraild_access_rail2.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_dinraild_access_rail2.Text = "DIN Rail (2×)"
        '
        'tool_obj2d_mounting_dinraild_access_rail3
        '
        Me.tool_obj2d_mounting_dinraild_access_rail3.Image = CType(resources.GetObject("tool_obj2d_mounting_dinraild_access_rail3.Image"), System.Drawing.Image)
    End Sub

End Class
