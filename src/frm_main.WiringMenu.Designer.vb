Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As New ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.tool_obj_wiring_switches_limitspst_nc.Name = "tool_obj_wiring_switches_limitspst_nc"
        Me.tool_obj_wiring_switches_limitspst_nc.Size = New System.Drawing.Size(261, 22)
        Me.tool_obj_wiring_switches_limitspst_nc.Text = "SPST Limit Switch, Normally Closed"
        '
        'tool_obj_wiring_switches_limitdpst
        '
        Me.tool_obj_wiring_switches_limitdpst.Image = My.Resources.Resources.tool_obj_wiring_limit_spdt
        Me.tool_obj_wiring_switches_limitdpst.Name = "tool_obj_wiring_switches_limitdpst"
        Me.tool_obj_wiring_switches_limitdpst.Size = New System.Drawing.Size(261, 22)
        Me.tool_obj_wiring_switches_limitdpst.Text = "SPDT Limit Switch, Changeover"
        '
        'tool_obj_wiring_selectors
        '
        Me.tool_obj_wiring_selectors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_selectors_0_I, Me.tool_obj_wiring_selectors_0_I_II, Me.tool_obj_wiring_selectors_0_I_II_III, Me.tool_obj_wiring_selectors_I_II, Me.tool_obj_wiring_selectors_I_0_II, Me.tool_obj_wiring_selectors_I_0_II_maintained})
        Me.tool_obj_wiring_selectors.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_selectors.Name = "tool_obj_wiring_selectors"
        Me.tool_obj_wiring_selectors.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_selectors.Text = "Selectors"
        '
        'tool_obj_wiring_selectors_0_I
        '
        Me.tool_obj_wiring_selectors_0_I.Image = My.Resources.Resources.tool_obj_wiring_rotary_switch_0_I
        Me.tool_obj_wiring_selectors_0_I.Name = "tool_obj_wiring_selectors_0_I"
        Me.tool_obj_wiring_selectors_0_I.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_wiring_selectors_0_I.Text = "Rotary Switch 0–I"
        '
        'tool_obj_wiring_selectors_0_I_II
        '
        Me.tool_obj_wiring_selectors_0_I_II.Image = My.Resources.Resources.tool_obj_wiring_rotary_switch_0_I_II
        Me.tool_obj_wiring_selectors_0_I_II.Name = "tool_obj_wiring_selectors_0_I_II"
        Me.tool_obj_wiring_selectors_0_I_II.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_wiring_selectors_0_I_II.Text = "Rotary Switch 0–I–II"
        '
        'tool_obj_wiring_selectors_0_I_II_III
        '
        Me.tool_obj_wiring_selectors_0_I_II_III.Image = My.Resources.Resources.tool_obj_wiring_rotary_switch_0_I_II_III
        Me.tool_obj_wiring_selectors_0_I_II_III.Name = "tool_obj_wiring_selectors_0_I_II_III"
        Me.tool_obj_wiring_selectors_0_I_II_III.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_wiring_selectors_0_I_II_III.Text = "Rotary Switch 0–I–II–III"
        '
        'tool_obj_wiring_selectors_I_II
        '
        Me.tool_obj_wiring_selectors_I_II.Image = My.Resources.Resources.tool_obj_wiring_rotary_switch_I_II
        Me.tool_obj_wiring_selectors_I_II.Name = "tool_obj_wiring_selectors_I_II"
        Me.tool_obj_wiring_selectors_I_II.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_wiring_selectors_I_II.Text = "Rotary Switch I-II"
        '
        'tool_obj_wiring_selectors_I_0_II
        '
        Me.tool_obj_wiring_selectors_I_0_II.Image = My.Resources.Resources.tool_obj_wiring_rotary_switch_I_0_II
        Me.tool_obj_wiring_selectors_I_0_II.Name = "tool_obj_wiring_selectors_I_0_II"
        Me.tool_obj_wiring_selectors_I_0_II.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_wiring_selectors_I_0_II.Text = "Rotary Switch I–0–II"
        '
        'tool_obj_wiring_selectors_I_0_II_maintained
        '
        Me.tool_obj_wiring_selectors_I_0_II_maintained.Image = My.Resources.Resources.tool_obj_wiring_rotary_switch_I_0_II_maintained
        Me.tool_obj_wiring_selectors_I_0_II_maintained.Name = "tool_obj_wiring_selectors_I_0_II_maintained"
        Me.tool_obj_wiring_selectors_I_0_II_maintained.Size = New System.Drawing.Size(239, 22)
        Me.tool_obj_wiring_selectors_I_0_II_maintained.Text = "Rotary Switch I–0–II Maintained"
        '
        'tool_obj_wiring_push_buttons
        '
        Me.tool_obj_wiring_push_buttons.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_push_button_no, Me.tool_obj_wiring_push_button_nc, Me.ToolStripMenuItem7, Me.tool_obj_wiring_push_button_nc_mushroom_twist_latch})
        Me.tool_obj_wiring_push_buttons.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_push_buttons.Name = "tool_obj_wiring_push_buttons"
        Me.tool_obj_wiring_push_buttons.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_push_buttons.Text = "Push Buttons"
        '
        'tool_obj_wiring_push_button_no
        '
        Me.tool_obj_wiring_push_button_no.Image = My.Resources.Resources.tool_obj_wiring_push_button_no
        Me.tool_obj_wiring_push_button_no.Name = "tool_obj_wiring_push_button_no"
        Me.tool_obj_wiring_push_button_no.Size = New System.Drawing.Size(387, 22)
        Me.tool_obj_wiring_push_button_no.Text = "Push Button, Normally Open"
        '
        'tool_obj_wiring_push_button_nc
        '
        Me.tool_obj_wiring_push_button_nc.Image = My.Resources.Resources.tool_obj_wiring_push_button_nc
        Me.tool_obj_wiring_push_button_nc.Name = "tool_obj_wiring_push_button_nc"
        Me.tool_obj_wiring_push_button_nc.Size = New System.Drawing.Size(387, 22)
        Me.tool_obj_wiring_push_button_nc.Text = "Push Button, Normally Closed"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(384, 6)
        '
        'tool_obj_wiring_push_button_nc_mushroom_twist_latch
        '
        Me.tool_obj_wiring_push_button_nc_mushroom_twist_latch.Image = My.Resources.Resources.tool_obj_wiring_push_button_mushroom_head_nc_twist_latch
        Me.tool_obj_wiring_push_button_nc_mushroom_twist_latch.Name = "tool_obj_wiring_push_button_nc_mushroom_twist_latch"
        Me.tool_obj_wiring_push_button_nc_mushroom_twist_latch.Size = New System.Drawing.Size(387, 22)
        Me.tool_obj_wiring_push_button_nc_mushroom_twist_latch.Text = "Mushroom Head Twist Latch Push Button, Normally Closed"
        '
        'tool_obj_wiring_coils
        '
        Me.tool_obj_wiring_coils.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_coils_standard, Me.ToolStripMenuItem25, Me.tool_obj_wiring_coils_latchedmec, Me.tool_obj_wiring_coils_latchedmag1, Me.tool_obj_wiring_coils_latchedmag2, Me.ToolStripMenuItem13, Me.tool_obj_wiring_coils_ondelay, Me.tool_obj_wiring_coils_offdelay, Me.tool_obj_wiring_coils_onoffdelay, Me.tool_obj_wiring_coils_intermittent})
        Me.tool_obj_wiring_coils.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_coils.Name = "tool_obj_wiring_coils"
        Me.tool_obj_wiring_coils.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_coils.Text = "Relay Coils"
        '
        'tool_obj_wiring_coils_standard
        '
        Me.tool_obj_wiring_coils_standard.Image = My.Resources.Resources.tool_obj_wiring_coils_standard
        Me.tool_obj_wiring_coils_standard.Name = "tool_obj_wiring_coils_standard"
        Me.tool_obj_wiring_coils_standard.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_standard.Text = "Standard"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(213, 6)
        '
        'tool_obj_wiring_coils_latchedmec
        '
        Me.tool_obj_wiring_coils_latchedmec.Image = My.Resources.Resources.tool_obj_wiring_coils_latched_mechanical
        Me.tool_obj_wiring_coils_latchedmec.Name = "tool_obj_wiring_coils_latchedmec"
        Me.tool_obj_wiring_coils_latchedmec.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_latchedmec.Text = "Mechanical Latching"
        '
        'tool_obj_wiring_coils_latchedmag1
        '
        Me.tool_obj_wiring_coils_latchedmag1.Image = My.Resources.Resources.tool_obj_wiring_coils_latched_magnetic1
        Me.tool_obj_wiring_coils_latchedmag1.Name = "tool_obj_wiring_coils_latchedmag1"
        Me.tool_obj_wiring_coils_latchedmag1.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_latchedmag1.Text = "Magnetic Latching (type 1)"
        '
        'tool_obj_wiring_coils_latchedmag2
        '
        Me.tool_obj_wiring_coils_latchedmag2.Image = My.Resources.Resources.tool_obj_wiring_coils_latched_magnetic2
        Me.tool_obj_wiring_coils_latchedmag2.Name = "tool_obj_wiring_coils_latchedmag2"
        Me.tool_obj_wiring_coils_latchedmag2.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_latchedmag2.Text = "Magnetic Latching (type 2)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(213, 6)
        '
        'tool_obj_wiring_coils_ondelay
        '
        Me.tool_obj_wiring_coils_ondelay.Image = My.Resources.Resources.tool_obj_wiring_coils_ondelay
        Me.tool_obj_wiring_coils_ondelay.Name = "tool_obj_wiring_coils_ondelay"
        Me.tool_obj_wiring_coils_ondelay.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_ondelay.Text = "On-delay"
        '
        'tool_obj_wiring_coils_offdelay
        '
        Me.tool_obj_wiring_coils_offdelay.Image = My.Resources.Resources.tool_obj_wiring_coils_offdelay
        Me.tool_obj_wiring_coils_offdelay.Name = "tool_obj_wiring_coils_offdelay"
        Me.tool_obj_wiring_coils_offdelay.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_offdelay.Text = "Off-delay"
        '
        'tool_obj_wiring_coils_onoffdelay
        '
        Me.tool_obj_wiring_coils_onoffdelay.Image = My.Resources.Resources.tool_obj_wiring_coils_onoffdelay
        Me.tool_obj_wiring_coils_onoffdelay.Name = "tool_obj_wiring_coils_onoffdelay"
        Me.tool_obj_wiring_coils_onoffdelay.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_onoffdelay.Text = "On–Off-delay"
        '
        'tool_obj_wiring_coils_intermittent
        '
        Me.tool_obj_wiring_coils_intermittent.Image = My.Resources.Resources.tool_obj_wiring_coils_intermittent
        Me.tool_obj_wiring_coils_intermittent.Name = "tool_obj_wiring_coils_intermittent"
        Me.tool_obj_wiring_coils_intermittent.Size = New System.Drawing.Size(216, 22)
        Me.tool_obj_wiring_coils_intermittent.Text = "Intermittent"
        '
        'tool_obj_wiring_auxcontacts
        '
        Me.tool_obj_wiring_auxcontacts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_auxcontacts_no, Me.tool_obj_wiring_auxcontacts_nc, Me.tool_obj_wiring_auxcontacts_changeover, Me.ToolStripMenuItem14, Me.tool_obj_wiring_auxiliarycontacts_ondelay_no, Me.tool_obj_wiring_auxiliarycontacts_ondelay_nc, Me.tool_obj_wiring_auxiliarycontacts_ondelay_changeover, Me.tool_obj_wiring_auxiliarycontacts_offdelay_no, Me.tool_obj_wiring_auxiliarycontacts_offdelay_nc, Me.tool_obj_wiring_auxiliarycontacts_offdelay_changeover, Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_no, Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_nc, Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover, Me.ToolStripMenuItem15, Me.tool_obj_wiring_auxcontacts_thermal_no, Me.tool_obj_wiring_auxcontacts_thermal_nc})
        Me.tool_obj_wiring_auxcontacts.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_auxcontacts.Name = "tool_obj_wiring_auxcontacts"
        Me.tool_obj_wiring_auxcontacts.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_auxcontacts.Text = "Relay && Auxiliary Contacts"
        '
        'tool_obj_wiring_auxcontacts_no
        '
        Me.tool_obj_wiring_auxcontacts_no.Image = My.Resources.Resources.tool_obj_wiring_aux_no
        Me.tool_obj_wiring_auxcontacts_no.Name = "tool_obj_wiring_auxcontacts_no"
        Me.tool_obj_wiring_auxcontacts_no.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxcontacts_no.Text = "Instantaneous Contact, Normally Open"
        '
        'tool_obj_wiring_auxcontacts_nc
        '
        Me.tool_obj_wiring_auxcontacts_nc.Image = My.Resources.Resources.tool_obj_wiring_aux_nc
        Me.tool_obj_wiring_auxcontacts_nc.Name = "tool_obj_wiring_auxcontacts_nc"
        Me.tool_obj_wiring_auxcontacts_nc.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxcontacts_nc.Text = "Instantaneous Contact, Normally Closed"
        '
        'tool_obj_wiring_auxcontacts_changeover
        '
        Me.tool_obj_wiring_auxcontacts_changeover.Image = My.Resources.Resources.tool_obj_wiring_aux_spdt
        Me.tool_obj_wiring_auxcontacts_changeover.Name = "tool_obj_wiring_auxcontacts_changeover"
        Me.tool_obj_wiring_auxcontacts_changeover.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxcontacts_changeover.Text = "Instantaneous Contact, Changeover"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(304, 6)
        '
        'tool_obj_wiring_auxiliarycontacts_ondelay_no
        '
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_no.Image = My.Resources.Resources.tool_obj_wiring_aux_ondelay_no
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_no.Name = "tool_obj_wiring_auxiliarycontacts_ondelay_no"
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_no.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_no.Text = "On-delay Contact, Normally Open"
        '
        'tool_obj_wiring_auxiliarycontacts_ondelay_nc
        '
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_nc.Image = My.Resources.Resources.tool_obj_wiring_aux_ondelay_nc
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_nc.Name = "tool_obj_wiring_auxiliarycontacts_ondelay_nc"
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_nc.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_nc.Text = "On-delay Contact, Normally Closed"
        '
        'tool_obj_wiring_auxiliarycontacts_ondelay_changeover
        '
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_changeover.Image = My.Resources.Resources.tool_obj_wiring_aux_ondelay_spdt
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_changeover.Name = "tool_obj_wiring_auxiliarycontacts_ondelay_changeover"
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_changeover.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_ondelay_changeover.Text = "On-delay Contact, Changeover"
        '
        'tool_obj_wiring_auxiliarycontacts_offdelay_no
        '
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_no.Image = My.Resources.Resources.tool_obj_wiring_aux_offdelay_no
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_no.Name = "tool_obj_wiring_auxiliarycontacts_offdelay_no"
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_no.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_no.Text = "Off-delay Contact, Normally Open"
        '
        'tool_obj_wiring_auxiliarycontacts_offdelay_nc
        '
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_nc.Image = My.Resources.Resources.tool_obj_wiring_aux_offdelay_nc
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_nc.Name = "tool_obj_wiring_auxiliarycontacts_offdelay_nc"
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_nc.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_nc.Text = "Off-delay Contact, Normally Closed"
        '
        'tool_obj_wiring_auxiliarycontacts_offdelay_changeover
        '
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_changeover.Image = My.Resources.Resources.tool_obj_wiring_aux_offdelay_spdt
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_changeover.Name = "tool_obj_wiring_auxiliarycontacts_offdelay_changeover"
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_changeover.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_offdelay_changeover.Text = "Off-delay Contact, Changeover"
        '
        'tool_obj_wiring_auxiliarycontacts_onoffdelay_no
        '
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_no.Image = My.Resources.Resources.tool_obj_wiring_aux_onoffdelay_no
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_no.Name = "tool_obj_wiring_auxiliarycontacts_onoffdelay_no"
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_no.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_no.Text = "On–Off-delay Contact, Normally Open"
        '
        'tool_obj_wiring_auxiliarycontacts_onoffdelay_nc
        '
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_nc.Image = My.Resources.Resources.tool_obj_wiring_aux_onoffdelay_nc
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_nc.Name = "tool_obj_wiring_auxiliarycontacts_onoffdelay_nc"
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_nc.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_nc.Text = "On–Off-delay Contact, Normally Closed"
        '
        'tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover
        '
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover.Image = My.Resources.Resources.tool_obj_wiring_aux_onoffdelay_spdt
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover.Name = "tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover"
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover.Text = "On–Off-delay Contact, Changeover"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(304, 6)
        '
        'tool_obj_wiring_auxcontacts_thermal_no
        '
        Me.tool_obj_wiring_auxcontacts_thermal_no.Image = My.Resources.Resources.tool_obj_wiring_aux_thermalrelay_no
        Me.tool_obj_wiring_auxcontacts_thermal_no.Name = "tool_obj_wiring_auxcontacts_thermal_no"
        Me.tool_obj_wiring_auxcontacts_thermal_no.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxcontacts_thermal_no.Text = "Thermal Overload Contact, Normally Open"
        '
        'tool_obj_wiring_auxcontacts_thermal_nc
        '
        Me.tool_obj_wiring_auxcontacts_thermal_nc.Image = My.Resources.Resources.tool_obj_wiring_aux_thermalrelay_nc
        Me.tool_obj_wiring_auxcontacts_thermal_nc.Name = "tool_obj_wiring_auxcontacts_thermal_nc"
        Me.tool_obj_wiring_auxcontacts_thermal_nc.Size = New System.Drawing.Size(307, 22)
        Me.tool_obj_wiring_auxcontacts_thermal_nc.Text = "Thermal Overload Contact, Normally Closed"
        '
        'tool_obj_wiring_powercontacts
        '
        Me.tool_obj_wiring_powercontacts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_powercontacts_2p, Me.tool_obj_wiring_powercontacts_3p, Me.tool_obj_wiring_powercontacts_4p})
        Me.tool_obj_wiring_powercontacts.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_powercontacts.Name = "tool_obj_wiring_powercontacts"
        Me.tool_obj_wiring_powercontacts.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_powercontacts.Text = "Power Contacts"
        '
        'tool_obj_wiring_powercontacts_2p
        '
        Me.tool_obj_wiring_powercontacts_2p.Image = My.Resources.Resources.tool_obj_wiring_powercontactor_2p
        Me.tool_obj_wiring_powercontacts_2p.Name = "tool_obj_wiring_powercontacts_2p"
        Me.tool_obj_wiring_powercontacts_2p.Size = New System.Drawing.Size(194, 22)
        Me.tool_obj_wiring_powercontacts_2p.Text = "2-Pole Power Contacts"
        '
        'tool_obj_wiring_powercontacts_3p
        '
        Me.tool_obj_wiring_powercontacts_3p.Image = My.Resources.Resources.tool_obj_wiring_powercontactor_3p
        Me.tool_obj_wiring_powercontacts_3p.Name = "tool_obj_wiring_powercontacts_3p"
        Me.tool_obj_wiring_powercontacts_3p.Size = New System.Drawing.Size(194, 22)
        Me.tool_obj_wiring_powercontacts_3p.Text = "3-Pole Power Contacts"
        '
        'tool_obj_wiring_powercontacts_4p
        '
        Me.tool_obj_wiring_powercontacts_4p.Image = My.Resources.Resources.tool_obj_wiring_powercontactor_4p
        Me.tool_obj_wiring_powercontacts_4p.Name = "tool_obj_wiring_powercontacts_4p"
        Me.tool_obj_wiring_powercontacts_4p.Size = New System.Drawing.Size(194, 22)
        Me.tool_obj_wiring_powercontacts_4p.Text = "4-Pole Power Contacts"
        '
        'tool_obj_wiring_manualswitches
        '
        Me.tool_obj_wiring_manualswitches.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_manualswitches_switchdisc, Me.tool_obj_wiring_manualswitches_switchdiscloadb, Me.tool_obj_wiring_manualswitches_switchdiscfuse, Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb})
        Me.tool_obj_wiring_manualswitches.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_manualswitches.Name = "tool_obj_wiring_manualswitches"
        Me.tool_obj_wiring_manualswitches.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_manualswitches.Text = "Manual Switches"
        '
        'tool_obj_wiring_manualswitches_switchdisc
        '
        Me.tool_obj_wiring_manualswitches_switchdisc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_manualswitches_switchdisc_1p, Me.tool_obj_wiring_manualswitches_switchdisc_2p, Me.tool_obj_wiring_manualswitches_switchdisc_3p, Me.tool_obj_wiring_manualswitches_switchdisc_4p, Me.ToolStripMenuItem11, Me.tool_obj_wiring_manualswitches_switchdisc_1pnt, Me.tool_obj_wiring_manualswitches_switchdisc_3pnt})
        Me.tool_obj_wiring_manualswitches_switchdisc.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc1p
        Me.tool_obj_wiring_manualswitches_switchdisc.Name = "tool_obj_wiring_manualswitches_switchdisc"
        Me.tool_obj_wiring_manualswitches_switchdisc.Size = New System.Drawing.Size(277, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc.Text = "Switch-Disconnectors"
        '
        'tool_obj_wiring_manualswitches_switchdisc_1p
        '
        Me.tool_obj_wiring_manualswitches_switchdisc_1p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc1p
        Me.tool_obj_wiring_manualswitches_switchdisc_1p.Name = "tool_obj_wiring_manualswitches_switchdisc_1p"
        Me.tool_obj_wiring_manualswitches_switchdisc_1p.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc_1p.Text = "Switch-Disconnector 1P"
        '
        'tool_obj_wiring_manualswitches_switchdisc_2p
        '
        Me.tool_obj_wiring_manualswitches_switchdisc_2p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc2p
        Me.tool_obj_wiring_manualswitches_switchdisc_2p.Name = "tool_obj_wiring_manualswitches_switchdisc_2p"
        Me.tool_obj_wiring_manualswitches_switchdisc_2p.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc_2p.Text = "Switch-Disconnector 2P"
        '
        'tool_obj_wiring_manualswitches_switchdisc_3p
        '
        Me.tool_obj_wiring_manualswitches_switchdisc_3p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc3p
        Me.tool_obj_wiring_manualswitches_switchdisc_3p.Name = "tool_obj_wiring_manualswitches_switchdisc_3p"
        Me.tool_obj_wiring_manualswitches_switchdisc_3p.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc_3p.Text = "Switch-Disconnector 3P"
        '
        'tool_obj_wiring_manualswitches_switchdisc_4p
        '
        Me.tool_obj_wiring_manualswitches_switchdisc_4p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc4p
        Me.tool_obj_wiring_manualswitches_switchdisc_4p.Name = "tool_obj_wiring_manualswitches_switchdisc_4p"
        Me.tool_obj_wiring_manualswitches_switchdisc_4p.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc_4p.Text = "Switch-Disconnector 4P"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(239, 6)
        '
        'tool_obj_wiring_manualswitches_switchdisc_1pnt
        '
        Me.tool_obj_wiring_manualswitches_switchdisc_1pnt.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc1pn
        Me.tool_obj_wiring_manualswitches_switchdisc_1pnt.Name = "tool_obj_wiring_manualswitches_switchdisc_1pnt"
        Me.tool_obj_wiring_manualswitches_switchdisc_1pnt.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc_1pnt.Text = "Switch-Disconnector 1P+N Link"
        '
        'tool_obj_wiring_manualswitches_switchdisc_3pnt
        '
        Me.tool_obj_wiring_manualswitches_switchdisc_3pnt.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdisc3pn
        Me.tool_obj_wiring_manualswitches_switchdisc_3pnt.Name = "tool_obj_wiring_manualswitches_switchdisc_3pnt"
        Me.tool_obj_wiring_manualswitches_switchdisc_3pnt.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_manualswitches_switchdisc_3pnt.Text = "Switch-Disconnector 3P+N Link"
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_manualswitches_switchdiscloadb_1p, Me.tool_obj_wiring_manualswitches_switchdiscloadb_2p, Me.tool_obj_wiring_manualswitches_switchdiscloadb_3p, Me.tool_obj_wiring_manualswitches_switchdiscloadb_4p, Me.ToolStripMenuItem12, Me.tool_obj_wiring_manualswitches_switchdiscloadb_1pnt, Me.tool_obj_wiring_manualswitches_switchdiscloadb_3pnt})
        Me.tool_obj_wiring_manualswitches_switchdiscloadb.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb1p
        Me.tool_obj_wiring_manualswitches_switchdiscloadb.Name = "tool_obj_wiring_manualswitches_switchdiscloadb"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb.Size = New System.Drawing.Size(277, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb.Text = "Load Break Switch-Disconnectors"
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb_1p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb1p
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1p.Name = "tool_obj_wiring_manualswitches_switchdiscloadb_1p"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1p.Size = New System.Drawing.Size(303, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1p.Text = "Load Break Switch-Disconnector 1P"
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb_2p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_2p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb2p
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_2p.Name = "tool_obj_wiring_manualswitches_switchdiscloadb_2p"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_2p.Size = New System.Drawing.Size(303, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_2p.Text = "Load Break Switch-Disconnector 2P"
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb_3p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb3p
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3p.Name = "tool_obj_wiring_manualswitches_switchdiscloadb_3p"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3p.Size = New System.Drawing.Size(303, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3p.Text = "Load Break Switch-Disconnector 3P"
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb_4p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_4p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb4p
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_4p.Name = "tool_obj_wiring_manualswitches_switchdiscloadb_4p"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_4p.Size = New System.Drawing.Size(303, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_4p.Text = "Load Break Switch-Disconnector 4P"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(300, 6)
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb_1pnt
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1pnt.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb1pn
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1pnt.Name = "tool_obj_wiring_manualswitches_switchdiscloadb_1pnt"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1pnt.Size = New System.Drawing.Size(303, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_1pnt.Text = "Load Break Switch-Disconnector 1P+N Link"
        '
        'tool_obj_wiring_manualswitches_switchdiscloadb_3pnt
        '
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3pnt.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadb3pn
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3pnt.Name = "tool_obj_wiring_manualswitches_switchdiscloadb_3pnt"
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3pnt.Size = New System.Drawing.Size(303, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscloadb_3pnt.Text = "Load Break Switch-Disconnector 3P+N Link"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_manualswitches_switchdiscfuse_1p, Me.tool_obj_wiring_manualswitches_switchdiscfuse_1pn, Me.tool_obj_wiring_manualswitches_switchdiscfuse_2p, Me.tool_obj_wiring_manualswitches_switchdiscfuse_3p, Me.tool_obj_wiring_manualswitches_switchdiscfuse_3pn, Me.tool_obj_wiring_manualswitches_switchdiscfuse_4p})
        Me.tool_obj_wiring_manualswitches_switchdiscfuse.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused1p
        Me.tool_obj_wiring_manualswitches_switchdiscfuse.Name = "tool_obj_wiring_manualswitches_switchdiscfuse"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse.Size = New System.Drawing.Size(277, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse.Text = "Fuse Switch-Disconnectors"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse_1p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused1p
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1p.Name = "tool_obj_wiring_manualswitches_switchdiscfuse_1p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1p.Size = New System.Drawing.Size(244, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1p.Text = "Fuse Switch-Disconnector 1P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse_1pn
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1pn.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused1pn
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1pn.Name = "tool_obj_wiring_manualswitches_switchdiscfuse_1pn"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1pn.Size = New System.Drawing.Size(244, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_1pn.Text = "Fuse Switch-Disconnector 1P+N"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse_2p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_2p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused2p
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_2p.Name = "tool_obj_wiring_manualswitches_switchdiscfuse_2p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_2p.Size = New System.Drawing.Size(244, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_2p.Text = "Fuse Switch-Disconnector 2P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse_3p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused3p
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3p.Name = "tool_obj_wiring_manualswitches_switchdiscfuse_3p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3p.Size = New System.Drawing.Size(244, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3p.Text = "Fuse Switch-Disconnector 3P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse_3pn
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3pn.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused3pn
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3pn.Name = "tool_obj_wiring_manualswitches_switchdiscfuse_3pn"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3pn.Size = New System.Drawing.Size(244, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_3pn.Text = "Fuse Switch-Disconnector 3P+N"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuse_4p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_4p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscfused4p
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_4p.Name = "tool_obj_wiring_manualswitches_switchdiscfuse_4p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_4p.Size = New System.Drawing.Size(244, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuse_4p.Text = "Fuse Switch-Disconnector 4P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p, Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn, Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p, Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p, Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn, Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p})
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused1p
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb.Size = New System.Drawing.Size(277, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb.Text = "Fuse Load Break Switch-Disconnectors"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused1p
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p.Size = New System.Drawing.Size(305, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p.Text = "Fuse Load Break Switch-Disconnector 1P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused1pn
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn.Size = New System.Drawing.Size(305, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn.Text = "Fuse Load Break Switch-Disconnector 1P+N"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused2p
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p.Size = New System.Drawing.Size(305, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p.Text = "Fuse Load Break Switch-Disconnector 2P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused3p
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p.Size = New System.Drawing.Size(305, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p.Text = "Fuse Load Break Switch-Disconnector 3P"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused3pn
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn.Size = New System.Drawing.Size(305, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn.Text = "Fuse Load Break Switch-Disconnector 3P+N"
        '
        'tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p
        '
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p.Image = My.Resources.Resources.tool_obj_wiring_manual_switchdiscloadbfused4p
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p.Name = "tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p"
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p.Size = New System.Drawing.Size(305, 22)
        Me.tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p.Text = "Fuse Load Break Switch-Disconnector 4P"
        '
        'tool_obj_wiring_circuitb
        '
        Me.tool_obj_wiring_circuitb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_circuitb_rescurr2p, Me.tool_obj_wiring_circuitb_rescurr4p, Me.ToolStripMenuItem9, Me.tool_obj_wiring_circuitb_miniature1p, Me.tool_obj_wiring_circuitb_miniature1pn, Me.tool_obj_wiring_circuitb_miniature2p, Me.tool_obj_wiring_circuitb_miniature3p, Me.tool_obj_wiring_circuitb_miniature3pn, Me.tool_obj_wiring_circuitb_miniature4p})
        Me.tool_obj_wiring_circuitb.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_circuitb.Name = "tool_obj_wiring_circuitb"
        Me.tool_obj_wiring_circuitb.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_circuitb.Text = "Circuit Breakers"
        '
        'tool_obj_wiring_circuitb_rescurr2p
        '
        Me.tool_obj_wiring_circuitb_rescurr2p.Image = My.Resources.Resources.tool_obj_wiring_automatic_rescurrent2p
        Me.tool_obj_wiring_circuitb_rescurr2p.Name = "tool_obj_wiring_circuitb_rescurr2p"
        Me.tool_obj_wiring_circuitb_rescurr2p.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_rescurr2p.Text = "Residual Current Circuit Breaker 2P"
        '
        'tool_obj_wiring_circuitb_rescurr4p
        '
        Me.tool_obj_wiring_circuitb_rescurr4p.Image = My.Resources.Resources.tool_obj_wiring_automatic_rescurrent4p
        Me.tool_obj_wiring_circuitb_rescurr4p.Name = "tool_obj_wiring_circuitb_rescurr4p"
        Me.tool_obj_wiring_circuitb_rescurr4p.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_rescurr4p.Text = "Residual Current Circuit Breaker 4P"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(254, 6)
        '
        'tool_obj_wiring_circuitb_miniature1p
        '
        Me.tool_obj_wiring_circuitb_miniature1p.Image = My.Resources.Resources.tool_obj_wiring_automatic_mt1p
        Me.tool_obj_wiring_circuitb_miniature1p.Name = "tool_obj_wiring_circuitb_miniature1p"
        Me.tool_obj_wiring_circuitb_miniature1p.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_miniature1p.Text = "Miniature Circuit Breaker 1P"
        '
        'tool_obj_wiring_circuitb_miniature1pn
        '
        Me.tool_obj_wiring_circuitb_miniature1pn.Image = My.Resources.Resources.tool_obj_wiring_automatic_mt1pn
        Me.tool_obj_wiring_circuitb_miniature1pn.Name = "tool_obj_wiring_circuitb_miniature1pn"
        Me.tool_obj_wiring_circuitb_miniature1pn.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_miniature1pn.Text = "Miniature Circuit Breaker 1P+N"
        '
        'tool_obj_wiring_circuitb_miniature2p
        '
        Me.tool_obj_wiring_circuitb_miniature2p.Image = My.Resources.Resources.tool_obj_wiring_automatic_mt2p
        Me.tool_obj_wiring_circuitb_miniature2p.Name = "tool_obj_wiring_circuitb_miniature2p"
        Me.tool_obj_wiring_circuitb_miniature2p.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_miniature2p.Text = "Miniature Circuit Breaker 2P"
        '
        'tool_obj_wiring_circuitb_miniature3p
        '
        Me.tool_obj_wiring_circuitb_miniature3p.Image = My.Resources.Resources.tool_obj_wiring_automatic_mt3p
        Me.tool_obj_wiring_circuitb_miniature3p.Name = "tool_obj_wiring_circuitb_miniature3p"
        Me.tool_obj_wiring_circuitb_miniature3p.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_miniature3p.Text = "Miniature Circuit Breaker 3P"
        '
        'tool_obj_wiring_circuitb_miniature3pn
        '
        Me.tool_obj_wiring_circuitb_miniature3pn.Image = My.Resources.Resources.tool_obj_wiring_automatic_mt3pn
        Me.tool_obj_wiring_circuitb_miniature3pn.Name = "tool_obj_wiring_circuitb_miniature3pn"
        Me.tool_obj_wiring_circuitb_miniature3pn.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_miniature3pn.Text = "Miniature Circuit Breaker 3P+N"
        '
        'tool_obj_wiring_circuitb_miniature4p
        '
        Me.tool_obj_wiring_circuitb_miniature4p.Image = My.Resources.Resources.tool_obj_wiring_automatic_mt4p
        Me.tool_obj_wiring_circuitb_miniature4p.Name = "tool_obj_wiring_circuitb_miniature4p"
        Me.tool_obj_wiring_circuitb_miniature4p.Size = New System.Drawing.Size(257, 22)
        Me.tool_obj_wiring_circuitb_miniature4p.Text = "Miniature Circuit Breaker 4P"
        '
        'tool_obj_wiring_protections
        '
        Me.tool_obj_wiring_protections.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_protections_fuse1p, Me.tool_obj_wiring_protections_fuse1pn, Me.tool_obj_wiring_protections_fuse2p, Me.tool_obj_wiring_protections_fuse3p, Me.tool_obj_wiring_protections_fuse3pn, Me.tool_obj_wiring_protections_fuse4p, Me.ToolStripMenuItem10, Me.tool_obj_wiring_protections_thermalrelay3p})
        Me.tool_obj_wiring_protections.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_protections.Name = "tool_obj_wiring_protections"
        Me.tool_obj_wiring_protections.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_protections.Text = "Protections"
        '
        'tool_obj_wiring_protections_fuse1p
        '
        Me.tool_obj_wiring_protections_fuse1p.Image = My.Resources.Resources.tool_obj_wiring_protection_fuse1p
        Me.tool_obj_wiring_protections_fuse1p.Name = "tool_obj_wiring_protections_fuse1p"
        Me.tool_obj_wiring_protections_fuse1p.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_fuse1p.Text = "Fuse 1P"
        '
        'tool_obj_wiring_protections_fuse1pn
        '
        Me.tool_obj_wiring_protections_fuse1pn.Image = My.Resources.Resources.tool_obj_wiring_protection_fuse1pn
        Me.tool_obj_wiring_protections_fuse1pn.Name = "tool_obj_wiring_protections_fuse1pn"
        Me.tool_obj_wiring_protections_fuse1pn.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_fuse1pn.Text = "Fuse 1P+N"
        '
        'tool_obj_wiring_protections_fuse2p
        '
        Me.tool_obj_wiring_protections_fuse2p.Image = My.Resources.Resources.tool_obj_wiring_protection_fuse2p
        Me.tool_obj_wiring_protections_fuse2p.Name = "tool_obj_wiring_protections_fuse2p"
        Me.tool_obj_wiring_protections_fuse2p.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_fuse2p.Text = "Fuse 2P"
        '
        'tool_obj_wiring_protections_fuse3p
        '
        Me.tool_obj_wiring_protections_fuse3p.Image = My.Resources.Resources.tool_obj_wiring_protection_fuse3p
        Me.tool_obj_wiring_protections_fuse3p.Name = "tool_obj_wiring_protections_fuse3p"
        Me.tool_obj_wiring_protections_fuse3p.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_fuse3p.Text = "Fuse 3P"
        '
        'tool_obj_wiring_protections_fuse3pn
        '
        Me.tool_obj_wiring_protections_fuse3pn.Image = My.Resources.Resources.tool_obj_wiring_protection_fuse3pn
        Me.tool_obj_wiring_protections_fuse3pn.Name = "tool_obj_wiring_protections_fuse3pn"
        Me.tool_obj_wiring_protections_fuse3pn.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_fuse3pn.Text = "Fuse 3P+N"
        '
        'tool_obj_wiring_protections_fuse4p
        '
        Me.tool_obj_wiring_protections_fuse4p.Image = My.Resources.Resources.tool_obj_wiring_protection_fuse4p
        Me.tool_obj_wiring_protections_fuse4p.Name = "tool_obj_wiring_protections_fuse4p"
        Me.tool_obj_wiring_protections_fuse4p.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_fuse4p.Text = "Fuse 4P"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(212, 6)
        '
        'tool_obj_wiring_protections_thermalrelay3p
        '
        Me.tool_obj_wiring_protections_thermalrelay3p.Image = My.Resources.Resources.tool_obj_wiring_protection_thermalrelay3p
        Me.tool_obj_wiring_protections_thermalrelay3p.Name = "tool_obj_wiring_protections_thermalrelay3p"
        Me.tool_obj_wiring_protections_thermalrelay3p.Size = New System.Drawing.Size(215, 22)
        Me.tool_obj_wiring_protections_thermalrelay3p.Text = "Thermal Overload Relay 3P"
        '
        'tool_obj_wiring_actuators
        '
        Me.tool_obj_wiring_actuators.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_actuators_mat3t, Me.tool_obj_wiring_actuators_mat6t})
        Me.tool_obj_wiring_actuators.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_actuators.Name = "tool_obj_wiring_actuators"
        Me.tool_obj_wiring_actuators.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_actuators.Text = "Actuators"
        '
        'tool_obj_wiring_actuators_mat3t
        '
        Me.tool_obj_wiring_actuators_mat3t.Image = My.Resources.Resources.tool_obj_wiring_actuators_mat3t
        Me.tool_obj_wiring_actuators_mat3t.Name = "tool_obj_wiring_actuators_mat3t"
        Me.tool_obj_wiring_actuators_mat3t.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_actuators_mat3t.Text = "Three-Phase Motor (3-Terminal)"
        '
        'tool_obj_wiring_actuators_mat6t
        '
        Me.tool_obj_wiring_actuators_mat6t.Image = My.Resources.Resources.tool_obj_wiring_actuators_mat6t
        Me.tool_obj_wiring_actuators_mat6t.Name = "tool_obj_wiring_actuators_mat6t"
        Me.tool_obj_wiring_actuators_mat6t.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj_wiring_actuators_mat6t.Text = "Three-Phase Motor (6-Terminal)"
        '
        'tool_obj_wiring_signaling
        '
        Me.tool_obj_wiring_signaling.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_signaling_lamp_red, Me.tool_obj_wiring_signaling_lamp_yellow, Me.tool_obj_wiring_signaling_lamp_green, Me.tool_obj_wiring_signaling_lamp_blue, Me.tool_obj_wiring_signaling_lamp_white})
        Me.tool_obj_wiring_signaling.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_signaling.Name = "tool_obj_wiring_signaling"
        Me.tool_obj_wiring_signaling.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_signaling.Text = "Signaling"
        '
        'tool_obj_wiring_signaling_lamp_red
        '
        Me.tool_obj_wiring_signaling_lamp_red.Image = CType(resources.GetObject("tool_obj_wiring_signaling_lamp_red.Image"), System.Drawing.Image)
        Me.tool_obj_wiring_signaling_lamp_red.Name = "tool_obj_wiring_signaling_lamp_red"
        Me.tool_obj_wiring_signaling_lamp_red.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_wiring_signaling_lamp_red.Text = "Red Lamp"
        '
        'tool_obj_wiring_signaling_lamp_yellow
        '
        Me.tool_obj_wiring_signaling_lamp_yellow.Image = CType(resources.GetObject("tool_obj_wiring_signaling_lamp_yellow.Image"), System.Drawing.Image)
        Me.tool_obj_wiring_signaling_lamp_yellow.Name = "tool_obj_wiring_signaling_lamp_yellow"
        Me.tool_obj_wiring_signaling_lamp_yellow.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_wiring_signaling_lamp_yellow.Text = "Yellow Lamp"
        '
        'tool_obj_wiring_signaling_lamp_green
        '
        Me.tool_obj_wiring_signaling_lamp_green.Image = CType(resources.GetObject("tool_obj_wiring_signaling_lamp_green.Image"), System.Drawing.Image)
        Me.tool_obj_wiring_signaling_lamp_green.Name = "tool_obj_wiring_signaling_lamp_green"
        Me.tool_obj_wiring_signaling_lamp_green.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_wiring_signaling_lamp_green.Text = "Green Lamp"
        '
        'tool_obj_wiring_signaling_lamp_blue
        '
        Me.tool_obj_wiring_signaling_lamp_blue.Image = CType(resources.GetObject("tool_obj_wiring_signaling_lamp_blue.Image"), System.Drawing.Image)
        Me.tool_obj_wiring_signaling_lamp_blue.Name = "tool_obj_wiring_signaling_lamp_blue"
        Me.tool_obj_wiring_signaling_lamp_blue.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_wiring_signaling_lamp_blue.Text = "Blue Lamp"
        '
        'tool_obj_wiring_signaling_lamp_white
        '
        Me.tool_obj_wiring_signaling_lamp_white.Image = CType(resources.GetObject("tool_obj_wiring_signaling_lamp_white.Image"), System.Drawing.Image)
        Me.tool_obj_wiring_signaling_lamp_white.Name = "tool_obj_wiring_signaling_lamp_white"
        Me.tool_obj_wiring_signaling_lamp_white.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj_wiring_signaling_lamp_white.Text = "White Lamp"
        '
        'tool_obj_wiring_accessories
        '
        Me.tool_obj_wiring_accessories.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_wiring_accmecinterlock})
        Me.tool_obj_wiring_accessories.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_wiring_accessories.Name = "tool_obj_wiring_accessories"
        Me.tool_obj_wiring_accessories.Size = New System.Drawing.Size(214, 22)
        Me.tool_obj_wiring_accessories.Text = "Accessories"
        '
        'tool_obj_wiring_accmecinterlock
        '
        Me.tool_obj_wiring_accmecinterlock.Image = My.Resources.Resources.tool_obj_wiring_coils_mecinterlock
        Me.tool_obj_wiring_accmecinterlock.Name = "tool_obj_wiring_accmecinterlock"
        Me.tool_obj_wiring_accmecinterlock.Size = New System.Drawing.Size(184, 22)
        Me.tool_obj_wiring_accmecinterlock.Text = "Mechanical Interlock"
        '
        'tool_obj_mounting
        '
        Me.tool_obj_mounting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_energymet, Me.tool_obj_mounting_grounding, Me.tool_obj_mounting_powerl, Me.tool_obj_mounting_walld, Me.tool_obj_mounting_dinraild, Me.tool_obj_mounting_paneld, Me.tool_obj_mounting_fieldd, Me.tool_obj_mounting_actuators, Me.tool_obj_mounting_accessories})
        Me.tool_obj_mounting.Image = My.Resources.Resources.tool_obj_mounting_din3
        Me.tool_obj_mounting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tool_obj_mounting.Name = "tool_obj_mounting"
        Me.tool_obj_mounting.Size = New System.Drawing.Size(97, 28)
        Me.tool_obj_mounting.Text = "Mounting"
        '
        'tool_obj_mounting_energymet
        '
        Me.tool_obj_mounting_energymet.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_energymet_ln, Me.tool_obj_mounting_energymet_llln})
        Me.tool_obj_mounting_energymet.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_energymet.Name = "tool_obj_mounting_energymet"
        Me.tool_obj_mounting_energymet.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_energymet.Text = "Energy Metering"
        '
        'tool_obj_mounting_energymet_ln
        '
        Me.tool_obj_mounting_energymet_ln.Image = My.Resources.Resources.tool_obj_mounting_energymetln
        Me.tool_obj_mounting_energymet_ln.Name = "tool_obj_mounting_energymet_ln"
        Me.tool_obj_mounting_energymet_ln.Size = New System.Drawing.Size(176, 22)
        Me.tool_obj_mounting_energymet_ln.Text = "Single-Phase Meter"
        '
        'tool_obj_mounting_energymet_llln
        '
        Me.tool_obj_mounting_energymet_llln.Image = My.Resources.Resources.tool_obj_mounting_energymetllln
        Me.tool_obj_mounting_energymet_llln.Name = "tool_obj_mounting_energymet_llln"
        Me.tool_obj_mounting_energymet_llln.Size = New System.Drawing.Size(176, 22)
        Me.tool_obj_mounting_energymet_llln.Text = "Three-Phase Meter"
        '
        'tool_obj_mounting_grounding
        '
        Me.tool_obj_mounting_grounding.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_groundcross, Me.tool_obj_mounting_groundrccolumn, Me.tool_obj_mounting_ground_terminal5, Me.tool_obj_mounting_ground_terminal10})
        Me.tool_obj_mounting_grounding.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_grounding.Name = "tool_obj_mounting_grounding"
        Me.tool_obj_mounting_grounding.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_grounding.Text = "Grounding"
        '
        'tool_obj_mounting_groundcross
        '
        Me.tool_obj_mounting_groundcross.Image = My.Resources.Resources.tool_obj_mounting_groundcross
        Me.tool_obj_mounting_groundcross.Name = "tool_obj_mounting_groundcross"
        Me.tool_obj_mounting_groundcross.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj_mounting_groundcross.Text = "Artificial Earth Electrode"
        '
        'tool_obj_mounting_groundrccolumn
        '
        Me.tool_obj_mounting_groundrccolumn.Image = My.Resources.Resources.tool_obj_mounting_groundrccolumn
        Me.tool_obj_mounting_groundrccolumn.Name = "tool_obj_mounting_groundrccolumn"
        Me.tool_obj_mounting_groundrccolumn.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj_mounting_groundrccolumn.Text = "Natural Earth Electrode"
        '
        'tool_obj_mounting_ground_terminal5
        '
        Me.tool_obj_mounting_ground_terminal5.Image = My.Resources.Resources.tool_obj_mounting_groundterminal5
        Me.tool_obj_mounting_ground_terminal5.Name = "tool_obj_mounting_ground_terminal5"
        Me.tool_obj_mounting_ground_terminal5.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj_mounting_ground_terminal5.Text = "Main Earthing Terminal, 5 Terminals"
        '
        'tool_obj_mounting_ground_terminal10
        '
        Me.tool_obj_mounting_ground_terminal10.Image = My.Resources.Resources.tool_obj_mounting_groundterminal10
        Me.tool_obj_mounting_ground_terminal10.Name = "tool_obj_mounting_ground_terminal10"
        Me.tool_obj_mounting_ground_terminal10.Size = New System.Drawing.Size(267, 22)
        Me.tool_obj_mounting_ground_terminal10.Text = "Main Earthing Terminal, 10 Terminals"
        '
        'tool_obj_mounting_powerl
        '
        Me.tool_obj_mounting_powerl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj_mounting_powerl_black, Me.tool_obj_mounting_powerl_brown, Me.tool_obj_mounting_powerl_grey, Me.tool_obj_mounting_powerl_blue, Me.tool_obj_mounting_powerl_green, Me.tool_obj_mounting_powerl_red, Me.tool_obj_mounting_powerl_orange, Me.ToolStripMenuItem24, Me.tool_obj_mounting_powerl_outgoing1t, Me.tool_obj_mounting_powerl_outgoing2t, Me.tool_obj_mounting_powerl_outgoing3t, Me.tool_obj_mounting_powerl_outgoing4t, Me.tool_obj_mounting_powerl_outgoing5t, Me.ToolStripMenuItem33, Me.tool_obj_mounting_powerl_incoming1t, Me.tool_obj_mounting_powerl_incoming2t, Me.tool_obj_mounting_powerl_incoming3t, Me.tool_obj_mounting_powerl_incoming4t, Me.tool_obj_mounting_powerl_incoming5t})
        Me.tool_obj_mounting_powerl.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj_mounting_powerl.Name = "tool_obj_mounting_powerl"
        Me.tool_obj_mounting_powerl.Size = New System.Drawing.Size(161, 22)
        Me.tool_obj_mounting_powerl.Text = "Power Lines"
        '
        'tool_obj_mounting_powerl_black
        '
        Me.tool_obj_mounting_powerl_black.Image = CType(resources.GetObject("tool_obj_mounting_powerl_black.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_black.Name = "tool_obj_mounting_powerl_black"
        Me.tool_obj_mounting_powerl_black.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_black.Text = "Line (black)"
        '
        'tool_obj_mounting_powerl_brown
        '
        Me.tool_obj_mounting_powerl_brown.Image = CType(resources.GetObject("tool_obj_mounting_powerl_brown.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_brown.Name = "tool_obj_mounting_powerl_brown"
        Me.tool_obj_mounting_powerl_brown.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_brown.Text = "Line (brown)"
        '
        'tool_obj_mounting_powerl_grey
        '
        Me.tool_obj_mounting_powerl_grey.Image = CType(resources.GetObject("tool_obj_mounting_powerl_grey.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_grey.Name = "tool_obj_mounting_powerl_grey"
        Me.tool_obj_mounting_powerl_grey.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_grey.Text = "Line (grey)"
        '
        'tool_obj_mounting_powerl_blue
        '
        Me.tool_obj_mounting_powerl_blue.Image = CType(resources.GetObject("tool_obj_mounting_powerl_blue.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_blue.Name = "tool_obj_mounting_powerl_blue"
        Me.tool_obj_mounting_powerl_blue.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_blue.Text = "Neutral (blue)"
        '
        'tool_obj_mounting_powerl_green
        '
        Me.tool_obj_mounting_powerl_green.Image = CType(resources.GetObject("tool_obj_mounting_powerl_green.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_green.Name = "tool_obj_mounting_powerl_green"
        Me.tool_obj_mounting_powerl_green.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_green.Text = "Protective Earth (green)"
        '
        'tool_obj_mounting_powerl_red
        '
        Me.tool_obj_mounting_powerl_red.Image = CType(resources.GetObject("tool_obj_mounting_powerl_red.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_red.Name = "tool_obj_mounting_powerl_red"
        Me.tool_obj_mounting_powerl_red.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_red.Text = "Other (red)"
        '
        'tool_obj_mounting_powerl_orange
        '
        Me.tool_obj_mounting_powerl_orange.Image = CType(resources.GetObject("tool_obj_mounting_powerl_orange.Image"), System.Drawing.Image)
        Me.tool_obj_mounting_powerl_orange.Name = "tool_obj_mounting_powerl_orange"
        Me.tool_obj_mounting_powerl_orange.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_orange.Text = "Other (orange)"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(276, 6)
        '
        'tool_obj_mounting_powerl_outgoing1t
        '
        Me.tool_obj_mounting_powerl_outgoing1t.Image = My.Resources.Resources.tool_obj_mounting_line_outgoing1t
        Me.tool_obj_mounting_powerl_outgoing1t.Name = "tool_obj_mounting_powerl_outgoing1t"
        Me.tool_obj_mounting_powerl_outgoing1t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_outgoing1t.Text = "Outgoing Cross-Reference, 1 Terminals"
        '
        'tool_obj_mounting_powerl_outgoing2t
        '
        Me.tool_obj_mounting_powerl_outgoing2t.Image = My.Resources.Resources.tool_obj_mounting_line_outgoing2t
        Me.tool_obj_mounting_powerl_outgoing2t.Name = "tool_obj_mounting_powerl_outgoing2t"
        Me.tool_obj_mounting_powerl_outgoing2t.Size = New System.Drawing.Size(279, 22)
        Me.tool_obj_mounting_powerl_outgoing2t.Text = "Outgoing Cross-Reference, 2 Terminals"
        '
        'tool_obj_mounting_powerl_outgoing3t
        '
        Me.tool_obj_mounting_powerl_outgoing3t.Image = My.Resources.Resources.tool_obj_mounting_line_outgoing3t
    End Sub

End Class
