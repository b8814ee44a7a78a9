Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler in this file only forwards one fixed Enum_ObjType member to SetNewObject. None
    ''' of them reads sender or e, so the result is the same however the Click event is raised.
    ''' Handles requires the named control to be a WithEvents field of this partial class. Removing
    ''' or renaming a menu item in the designer therefore breaks the matching clause here at compile
    ''' time. A new menu entry needs its own handler, or its Click event added to an existing
    ''' Handles list if it should place the same type. The control suffix and the enum suffix have
    ''' to describe the same variant, because nothing checks that they agree.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdisc_3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdisc_3p.Click
        ' Clicking the 3p item raises its Click event, the Handles clause routes it here, and
        ' SetNewObject receives Wiring_ManualSwitchDisc3P. In the enum, the control prefix
        ' switchdisc becomes ManualSwitchDisc, and the lowercase pole suffix p becomes uppercase
        ' P.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc3P)
    End Sub

    ''' <summary>
    ''' Differs from the 3p handler only in the pole count. Choosing the 4p item reaches this Sub,
    ''' which passes the 4P member of the same ManualSwitchDisc family. Because the Sub is Private,
    ''' only code inside frm_main, including its other partial files, can call it by name.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdisc_4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdisc_4p.Click
        ' Call is optional in Visual Basic here: a bare SetNewObject(...) statement behaves the
        ' same, so removing or keeping the keyword changes nothing.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc4P)
    End Sub

    ''' <summary>
    ''' The method name ends in 1pt, but the Handles clause binds it to the 1pnt item and it places
    ''' the 1PNT type. Only the Handles clause decides which item raises this handler; the method
    ''' name plays no part.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdisc_1pt_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdisc_1pnt.Click
        ' The enum writes the suffix as PNT, so searching the enum for the method's 1pt spelling
        ' finds nothing. Search for 1PNT, which matches the control name.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc1PNT)
    End Sub

    ''' <summary>
    ''' Bound through Handles to the 3pnt item despite the 3pt method name. If the control is
    ''' renamed in the designer, this clause must be edited to match or the project stops compiling.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdisc_3pt_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdisc_3pnt.Click
        ' As with the 1PNT handler, the member passed here follows the pnt spelling of the
        ' control. No member spelled 3PT appears anywhere in this file.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc3PNT)
    End Sub

    ''' <summary>
    ''' The load-breaker block starts here. The control prefix switchdiscloadb becomes
    ''' ManualSwitchDiscLoadBreaker in the enum, so loadb is the short form of LoadBreaker. The
    ''' suffixes run 1p, 2p, 3p and 4p, then the two pnt variants.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscloadb_1p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscloadb_1p.Click
        ' Trace: the 1p load-breaker item raises Click, and SetNewObject gets
        ' Wiring_ManualSwitchDiscLoadBreaker1P. This member is distinct from any plain
        ' ManualSwitchDisc member, because the prefix alone decides the family.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscloadb_2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscloadb_2p.Click
        ' The 2p item passes the 2P member of the LoadBreaker family. The pole suffix is copied
        ' into the enum name unchanged apart from its case.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P)
    End Sub

    ''' <summary>
    ''' The plain 3p disconnector handler near the top passes Wiring_ManualSwitchDisc3P. This
    ''' handler passes the LoadBreaker3P member instead, so two items with the same pole suffix
    ''' place different types because their prefixes differ.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscloadb_3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscloadb_3p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P)
    End Sub

    ''' <summary>
    ''' Each pole count has its own Sub, and none of them inspects sender. Merging these handlers
    ''' into one would therefore need some other way to tell the items apart, such as comparing
    ''' sender against each menu field.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscloadb_4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscloadb_4p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P)
    End Sub

    ''' <summary>
    ''' Handles the 1pnt load-breaker item although the method name says 1pt. The placed type
    ''' follows the control in the Handles clause, not the name of the method.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscloadb_1pt_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscloadb_1pnt.Click
        ' Trace: the 1pnt load-breaker item raises Click, and SetNewObject gets
        ' Wiring_ManualSwitchDiscLoadBreaker1PNT. That is the LoadBreaker counterpart of the 1PNT
        ' disconnector placed earlier in this file.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT)
    End Sub

    ''' <summary>
    ''' Handles the 3pnt load-breaker item although the method name says 3pt. The placed type is the
    ''' 3PNT member.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscloadb_3pt_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscloadb_3pnt.Click
        ' Pairs with the 3PNT disconnector handler above. Both follow the same pattern of family
        ' prefix plus pole suffix, which makes the two families line up member for member at 1PNT
        ' and 3PNT.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT)
    End Sub

    ''' <summary>
    ''' The fuse-disconnector block starts here, and its prefix switchdiscfuse maps to
    ''' ManualSwitchDiscFuse. Unlike the load breakers, this block uses pn suffixes (1pn, 3pn)
    ''' rather than pnt, and pn becomes PN in the enum.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscfuse_1p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuse_1p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse1P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuse_1pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuse_1pn.Click
        ' The 1pn item passes Fuse1PN, a different member from Fuse1P just above. The trailing n
        ' is the only difference between the two, so both controls must keep their exact suffixes
        ' for the right type to be placed.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN)
    End Sub

    ''' <summary>
    ''' This block has six handlers, in the order 1P, 1PN, 2P, 3P, 3PN, 4P. That order is only
    ''' layout: each Sub is bound on its own through its Handles clause, so reordering them changes
    ''' no behaviour.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscfuse_2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuse_2p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse2P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuse_3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuse_3p.Click
        ' Trace: the 3p fuse item passes Wiring_ManualSwitchDiscFuse3P. The plain 3P disconnector
        ' and the 3P load breaker share this pole suffix but belong to other families.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse3P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuse_3pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuse_3pn.Click
        ' The 3pn item mirrors 1pn and passes its own Fuse3PN member, kept separate from Fuse3P.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuse_4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuse_4p.Click
        ' Closes the fuse-disconnector block with 4P. The next handler starts a family whose
        ' prefix adds loadb to switchdiscfuse.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse4P)
    End Sub

    ''' <summary>
    ''' The fuse load-breaker block starts here. switchdiscfuseloadb maps to
    ''' ManualSwitchDiscFuseLoadBreaker, which combines the fuse and loadb shortenings used above.
    ''' It uses the same six pole suffixes as the fuse-disconnector block.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuseloadb_1p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuseloadb_1pn.Click
        ' Trace: the 1pn fuse load-breaker item raises Click, and SetNewObject gets
        ' Wiring_ManualSwitchDiscFuseLoadBreaker1PN. This is a different member from
        ' Wiring_ManualSwitchDiscFuse1PN, although the two control names differ only by loadb.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuseloadb_2p.Click
        ' The 2p item passes FuseLoadBreaker2P. As everywhere in this block, the pole suffix is
        ' copied across in uppercase.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuseloadb_3p.Click
        ' 3p here gives FuseLoadBreaker3P. Four families in this file end in 3P: ManualSwitchDisc,
        ' LoadBreaker, Fuse and FuseLoadBreaker. Only the prefix tells them apart.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuseloadb_3pn.Click
        ' The 3pn variant gives FuseLoadBreaker3PN, the pn counterpart of the 3p handler just
        ' above.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdiscfuseloadb_4p.Click
        ' This is the last manual-switch handler. From the next Sub on, control names use the
        ' circuitb and protections segments instead of manualswitches.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P)
    End Sub

    ''' <summary>
    ''' From here to the thermal relay, the control names shorten the enum names. Here rescurr maps
    ''' to ResidualCurrentCircuitBreaker, and below miniature maps to MiniatureCircuitBreaker and
    ''' fuse to ProtectionFuse. The pole suffixes p, pn and pnt become P, PN and PNT.
    ''' </summary>
    Private Sub tool_obj_wiring_circuitb_rescurr2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_rescurr2p.Click
        ' Trace: the rescurr2p item passes Wiring_ResidualCurrentCircuitBreaker2P. Here the pole
        ' suffix follows the word directly (rescurr2p), with no underscore as in the _3p style of
        ' the manual switches, so the Handles clause must match that exact designer spelling.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P)
    End Sub

    Private Sub tool_obj_wiring_circuitb_rescurr4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_rescurr4p.Click
        ' The 4p residual-current item gives the 4P member. These two handlers, 2P and 4P, are the
        ' only residual-current ones in this file.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P)
    End Sub

    ''' <summary>
    ''' The circuitb segment of the control name has no counterpart in the enum: miniature1p becomes
    ''' MiniatureCircuitBreaker1P, with CircuitBreaker written after the expanded word instead.
    ''' </summary>
    Private Sub tool_obj_wiring_circuitb_miniature1p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_miniature1p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker1P)
    End Sub

    Private Sub tool_obj_wiring_circuitb_miniature1pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_miniature1pn.Click
        ' The 1pn item gives MiniatureCircuitBreaker1PN. As with the fuses, pn and p select
        ' separate members.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN)
    End Sub

    Private Sub tool_obj_wiring_circuitb_miniature2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_miniature2p.Click
        ' The 2p miniature breaker passes the 2P member. The six miniature handlers use the same
        ' 1P, 1PN, 2P, 3P, 3PN, 4P set as the fuse disconnectors.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker2P)
    End Sub

    Private Sub tool_obj_wiring_circuitb_miniature3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_miniature3p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker3P)
    End Sub

    Private Sub tool_obj_wiring_circuitb_miniature3pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_miniature3pn.Click
        ' Trace: the miniature3pn item raises Click, and SetNewObject gets
        ' Wiring_MiniatureCircuitBreaker3PN.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN)
    End Sub

    Private Sub tool_obj_wiring_circuitb_miniature4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_circuitb_miniature4p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker4P)
    End Sub

    ''' <summary>
    ''' In the protections group, the enum keeps Protection as a prefix (fuse1p becomes
    ''' ProtectionFuse1P). The circuitb group above drops its group word entirely.
    ''' </summary>
    Private Sub tool_obj_wiring_protections_fuse1p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_fuse1p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionFuse1P)
    End Sub

    Private Sub tool_obj_wiring_protections_fuse1pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_fuse1pn.Click
        ' The fuse1pn item passes ProtectionFuse1PN. This is a different member from the
        ' ManualSwitchDiscFuse1PN placed by the manual-switch menu.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionFuse1PN)
    End Sub

    Private Sub tool_obj_wiring_protections_fuse2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_fuse2p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionFuse2P)
    End Sub

    Private Sub tool_obj_wiring_protections_fuse3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_fuse3p.Click
        ' Trace: fuse3p gives Wiring_ProtectionFuse3P.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionFuse3P)
    End Sub

    Private Sub tool_obj_wiring_protections_fuse3pn_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_fuse3pn.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionFuse3PN)
    End Sub

    Private Sub tool_obj_wiring_protections_fuse4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_fuse4p.Click
        ' The 4p protection fuse is the last of six protection-fuse handlers, which use the same
        ' pole set as the miniature breakers.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionFuse4P)
    End Sub

    ''' <summary>
    ''' thermalrelay3p becomes ProtectionThermalRelay3P. It is the only thermal-relay handler in
    ''' this file, and it closes the range of shortened names described before the rescurr handler.
    ''' </summary>
    Private Sub tool_obj_wiring_protections_thermalrelay3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_protections_thermalrelay3p.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ProtectionThermalRelay3P)
    End Sub

    ''' <summary>
    ''' Actuators: mat3t and mat6t become MAT3T and MAT6T. The whole token is uppercased rather than
    ''' expanded, and the t suffix becomes T.
    ''' </summary>
    Private Sub tool_obj_wiring_actuators_mat3t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_actuators_mat3t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ActuatorMAT3T)
    End Sub

    Private Sub tool_obj_wiring_actuators_mat6t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_actuators_mat6t.Click
        ' The 6t item gives ActuatorMAT6T. The number in the control name is carried into the enum
        ' unchanged.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_ActuatorMAT6T)
    End Sub

    ''' <summary>
    ''' The signaling lamps follow one rule: the colour word in the control name is capitalised and
    ''' appended to SignalingLamp. There are five handlers, one per colour: red, yellow, green, blue
    ''' and white.
    ''' </summary>
    Private Sub tool_obj_wiring_signaling_lamp_red_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_signaling_lamp_red.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_SignalingLampRed)
    End Sub

    Private Sub tool_obj_wiring_signaling_lamp_yellow_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_signaling_lamp_yellow.Click
        ' Trace: lamp_yellow raises Click, and SetNewObject gets Wiring_SignalingLampYellow.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_SignalingLampYellow)
    End Sub

    Private Sub tool_obj_wiring_signaling_lamp_green_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_signaling_lamp_green.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_SignalingLampGreen)
    End Sub

    Private Sub tool_obj_wiring_signaling_lamp_blue_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_signaling_lamp_blue.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_SignalingLampBlue)
    End Sub

    Private Sub tool_obj_wiring_signaling_lamp_white_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_signaling_lamp_white.Click
        ' White is the last lamp colour. The underscore between lamp and the colour is dropped in
        ' the enum name.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_SignalingLampWhite)
    End Sub

    ''' <summary>
    ''' This wiring-diagram interlock uses Wiring_MecInterlock. It is a separate member from the
    ''' DIN-rail contactor interlock placed by tool_obj_mounting_dinraild_indcont_mecinterlock.
    ''' </summary>
    Private Sub tool_obj_wiring_accmecinterlock_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_accmecinterlock.Click
        ' The wiring group ends here. From the next handler on, the enum members carry the
        ' Mounting_ prefix and the control names carry tool_obj_mounting_.
        Call SetNewObject(mdl_Object.Enum_ObjType.Wiring_MecInterlock)
    End Sub

    ''' <summary>
    ''' Energy meters: ln and llln become LN and LLLN. The two items differ only in that suffix, so
    ''' swapping their Handles clauses would swap the placed types without any compile error.
    ''' </summary>
    Private Sub tool_obj_mounting_energymet_ln_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_energymet_ln.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_EnergyMetLN)
    End Sub

    Private Sub tool_obj_mounting_energymet_llln_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_energymet_llln.Click
        ' Trace: energymet_llln raises Click, and SetNewObject gets Mounting_EnergyMetLLLN. The
        ' underscore after energymet is dropped.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_EnergyMetLLLN)
    End Sub

    ''' <summary>
    ''' groundcross expands to GroundingCross. In all four grounding handlers here, ground is
    ''' written out as Grounding in the enum.
    ''' </summary>
    Private Sub tool_obj_mounting_groundcross_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_groundcross.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_GroundingCross)
    End Sub

    Private Sub tool_obj_mounting_groundrccolumn_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_groundrccolumn.Click
        ' groundrccolumn becomes GroundingRCColumn, with rc uppercased to RC and column
        ' capitalised.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_GroundingRCColumn)
    End Sub

    Private Sub tool_obj_mounting_ground_terminal5_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_ground_terminal5.Click
        ' ground_terminal5 keeps its number, giving GroundingTerminal5. The underscore after
        ' ground is dropped, and the 10 variant below follows the same rule.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_GroundingTerminal5)
    End Sub

    Private Sub tool_obj_mounting_ground_terminal10_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_ground_terminal10.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_GroundingTerminal10)
    End Sub

    ''' <summary>
    ''' Power lines: powerl becomes PowerLine, and the colour word is capitalised. Seven colour
    ''' handlers follow in this order: black, brown, grey, blue, green, red, orange.
    ''' </summary>
    Private Sub tool_obj_mounting_powerl_black_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_black.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineBlack)
    End Sub

    Private Sub tool_obj_mounting_powerl_brown_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_brown.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineBrown)
    End Sub

    Private Sub tool_obj_mounting_powerl_grey_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_grey.Click
        ' The enum keeps the grey spelling in PowerLineGrey, so a search for Gray finds no member.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineGrey)
    End Sub

    Private Sub tool_obj_mounting_powerl_blue_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_blue.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineBlue)
    End Sub

    Private Sub tool_obj_mounting_powerl_green_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_green.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineGreen)
    End Sub

    Private Sub tool_obj_mounting_powerl_red_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_red.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineRed)
    End Sub

    Private Sub tool_obj_mounting_powerl_orange_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_orange.Click
        ' Orange is the last colour handler. The next handlers switch from colours to numbered
        ' outgoing lines.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineOrange)
    End Sub

    Private Sub tool_obj_mounting_powerl_outgoing1t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_outgoing1t.Click
        ' Outgoing lines run from 1t to 5t and map to Outgoing1T through Outgoing5T. The number
        ' passes through unchanged and t becomes T.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineOutgoing1T)
    End Sub

    Private Sub tool_obj_mounting_powerl_outgoing2t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_outgoing2t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineOutgoing2T)
    End Sub

    Private Sub tool_obj_mounting_powerl_outgoing3t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_outgoing3t.Click
        ' Trace: outgoing3t raises Click, and SetNewObject gets Mounting_PowerLineOutgoing3T.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineOutgoing3T)
    End Sub

    Private Sub tool_obj_mounting_powerl_outgoing4t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_outgoing4t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineOutgoing4T)
    End Sub

    Private Sub tool_obj_mounting_powerl_outgoing5t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_outgoing5t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineOutgoing5T)
    End Sub

    ''' <summary>
    ''' The method name reads incomin while the control reads incoming. The Handles clause carries
    ''' the exact control name, so only that spelling has to match the designer declaration. The
    ''' same applies to the four handlers below.
    ''' </summary>
    Private Sub tool_obj_mounting_powerl_incomin1t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_incoming1t.Click
        ' The incoming set mirrors the outgoing set from 1T to 5T, so each outgoing number here
        ' has an incoming counterpart with the same number.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineIncoming1T)
    End Sub

    Private Sub tool_obj_mounting_powerl_incomin2t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_incoming2t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineIncoming2T)
    End Sub

    Private Sub tool_obj_mounting_powerl_incomin3t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_incoming3t.Click
        ' Trace: the incoming3t control raises Click, this incomin3t Sub runs, and SetNewObject
        ' gets Mounting_PowerLineIncoming3T.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineIncoming3T)
    End Sub

    Private Sub tool_obj_mounting_powerl_incomin4t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_incoming4t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineIncoming4T)
    End Sub

    Private Sub tool_obj_mounting_powerl_incomin5t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_powerl_incoming5t.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PowerLineIncoming5T)
    End Sub

    ''' <summary>
    ''' Wall devices: walld becomes WallDev. The switch codes spst, dpst, spdt and dpdt are simply
    ''' uppercased to SPST, DPST, SPDT and DPDT.
    ''' </summary>
    Private Sub tool_obj_mounting_walld_spst_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_spst.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevSPST)
    End Sub

    Private Sub tool_obj_mounting_walld_dpst_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_dpst.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevDPST)
    End Sub

    Private Sub tool_obj_mounting_walld_spdt_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_spdt.Click
        ' The spdt item gives WallDevSPDT. It is kept apart from SPST only by its third letter, so
        ' a typo in the Handles clause would bind the wrong item or fail to compile.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevSPDT)
    End Sub

    Private Sub tool_obj_mounting_walld_dpdt_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_dpdt.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevDPDT)
    End Sub

    Private Sub tool_obj_mounting_walld_pushbutton_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_pushbutton.Click
        ' pushbutton becomes PushButton. The capital B marks a word break that the lowercase
        ' control name lacks.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevPushButton)
    End Sub

    Private Sub tool_obj_mounting_walld_pushbuttoninterlocked_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_pushbuttoninterlocked.Click
        ' The interlocked variant appends Interlocked to PushButton and places its own member,
        ' separate from the plain push button.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevPushButtonInterlocked)
    End Sub

    Private Sub tool_obj_mounting_walld_frontswitch_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_frontswitch.Click
        ' Front variants insert Front after WallDev: frontswitch gives WallDevFrontSwitch.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrontSwitch)
    End Sub

    Private Sub tool_obj_mounting_walld_frontswitchIO_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_frontswitchIO.Click
        ' frontswitchIO keeps the uppercase IO of the control name, giving WallDevFrontSwitchIO.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrontSwitchIO)
    End Sub

    Private Sub tool_obj_mounting_walld_frontpushbutton_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_frontpushbutton.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrontPushButton)
    End Sub

    Private Sub tool_obj_mounting_walld_frontpushbuttoninterlocked_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_frontpushbuttoninterlocked.Click
        ' The front interlocked push button combines both modifiers in the order Front,
        ' PushButton, Interlocked.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrontPushButtonInterlocked)
    End Sub

    Private Sub tool_obj_mounting_walld_rel1p2s_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_rel1p2s_t1.Click
        ' Relays: rel becomes Relay, and 1p2s is uppercased to 1P2S. The _t1 or _t2 suffix is
        ' appended in lowercase as t1 or t2, as in WallDevRelay1P2St1.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevRelay1P2St1)
    End Sub

    Private Sub tool_obj_mounting_walld_rel1p2s_t2_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_rel1p2s_t2.Click
        ' Trace: rel1p2s_t2 raises Click, and SetNewObject gets Mounting_WallDevRelay1P2St2.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevRelay1P2St2)
    End Sub

    Private Sub tool_obj_mounting_walld_rel2p4s_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_rel2p4s_t1.Click
        ' The 2p4s relays repeat the 1p2s pattern, with separate t1 and t2 members.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St1)
    End Sub

    Private Sub tool_obj_mounting_walld_rel2p4s_t2_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_rel2p4s_t2.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St2)
    End Sub

    ''' <summary>
    ''' The inview item places its own enum member, separate from Mounting_WallDevRelay2P4St2 above,
    ''' even though both items share the rel2p4s_t2 prefix.
    ''' </summary>
    Private Sub tool_obj_mounting_walld_rel2p4s_t2inview_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_rel2p4s_t2inview.Click
        ' Trace: the t2inview item raises Click, and SetNewObject gets
        ' Mounting_WallDevRelay2P4St2inview. The inview part keeps its lowercase spelling in the
        ' enum.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St2inview)
    End Sub

    Private Sub tool_obj_mounting_walld_1016a_L_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_1016a_L.Click
        ' Sockets: the enum inserts Socket, which the control name omits, so walld_1016a_L becomes
        ' WallDevSocket1016A_L. The a is uppercased, while the trailing _L keeps its underscore
        ' and case.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevSocket1016A_L)
    End Sub

    Private Sub tool_obj_mounting_walld_schuko_F_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_schuko_F.Click
        ' schuko_F follows the same rule and gives WallDevSocketSchuko_F, with the _F suffix
        ' unchanged.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevSocketSchuko_F)
    End Sub

    ''' <summary>
    ''' The front variants are separate enum members from the plain socket items above. Each of the
    ''' two socket kinds has one plain member and one front member.
    ''' </summary>
    Private Sub tool_obj_mounting_walld_front1016a_L_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_front1016a_L.Click
        ' Front sockets put Front before Socket (WallDevFrontSocket1016A_L), whereas the control
        ' name puts front directly before 1016a.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrontSocket1016A_L)
    End Sub

    Private Sub tool_obj_mounting_walld_frontschuko_F_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_frontschuko_F.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrontSocketSchuko_F)
    End Sub

    Private Sub tool_obj_mounting_walld_lightbulb_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_lightbulb.Click
        ' lightbulb becomes LightBulb. In the items below, jbox1, box503, frame3m and cover3m
        ' become JBox1, Box503, Frame3M and Cover3M.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevLightBulb)
    End Sub

    Private Sub tool_obj_mounting_walld_jbox1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_jbox1.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevJBox1)
    End Sub

    Private Sub tool_obj_mounting_walld_box503_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_box503.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevBox503)
    End Sub

    Private Sub tool_obj_mounting_walld_frame3m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_frame3m.Click
        ' The 3m in frame3m becomes 3M, the same uppercasing used for module counts in the
        ' DIN-rail group.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevFrame3M)
    End Sub

    Private Sub tool_obj_mounting_walld_cover3m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_cover3m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevCover3M)
    End Sub

    Private Sub tool_obj_mounting_walld_blankplate_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_walld_blankplate.Click
        ' blankplate becomes BlankPlate. It is the last wall-device handler before the DIN-rail
        ' group.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_WallDevBlankPlate)
    End Sub

    ''' <summary>
    ''' In the DIN-rail group, a trailing c in the control name (1mc, 3mc) maps to the Compact enum
    ''' members. Without the c, the full-width member is placed.
    ''' </summary>
    Private Sub tool_obj_mounting_dinraild_lever_1m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_lever_1m.Click
        ' dinraild becomes DINDev. lever_1m gives DINDevLever1M: the underscore is dropped and m
        ' becomes M.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevLever1M)
    End Sub

    ''' <summary>
    ''' The method name does not follow the tool_obj pattern, but the Handles clause ties it to the
    ''' 1mc lever item, which places the 1M compact type. Searching by method name will not find
    ''' this handler.
    ''' </summary>
    Private Sub ModuleCompactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_lever_1mc.Click
        ' Trace: the lever_1mc item raises Click, this Sub runs under its unrelated name, and
        ' SetNewObject gets Mounting_DINDevLever1MCompact.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevLever1MCompact)
    End Sub

    Private Sub tool_obj_mounting_dinraild_lever_2m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_lever_2m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevLever2M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_lever_3m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_lever_3m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevLever3M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_lever_3mc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_lever_3mc.Click
        ' Compact variants in this file exist for lever at 1m and 3m, for rccb at 1m, and for
        ' fusesdisc at 1m and 3m.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevLever3MCompact)
    End Sub

    Private Sub tool_obj_mounting_dinraild_lever_4m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_lever_4m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevLever4M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_rccb_1mc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_rccb_1mc.Click
        ' rccb is uppercased to RCCB. This group starts with the 1mc compact item, followed by the
        ' full-width 2m and 4m items.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRCCB1MCompact)
    End Sub

    Private Sub tool_obj_mounting_dinraild_rccb_2m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_rccb_2m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRCCB2M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_rccb_4m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_rccb_4m.Click
        ' Trace: rccb_4m raises Click, and SetNewObject gets Mounting_DINDevRCCB4M.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRCCB4M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_fusesdisc_1m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_fusesdisc_1m.Click
        ' fusesdisc becomes FuseSDisc, with F, S and D capitalised. The 1m, 2m, 3m and 4m items
        ' and the two compact items follow.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc1M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_fusesdisc_1mc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_fusesdisc_1mc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact)
    End Sub

    Private Sub tool_obj_mounting_dinraild_fusesdisc_2m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_fusesdisc_2m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc2M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_fusesdisc_3m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_fusesdisc_3m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc3M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_fusesdisc_3mc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_fusesdisc_3mc.Click
        ' The 3mc item gives FuseSDisc3MCompact. Dropping the c from the control name would place
        ' the full-width FuseSDisc3M instead.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact)
    End Sub

    Private Sub tool_obj_mounting_dinraild_fusesdisc_4m_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_fusesdisc_4m.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc4M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_2p2no_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_2p2no.Click
        ' Modular contactors: modcont becomes ContactorMod, so the two parts appear in reverse
        ' order. Contact codes such as 2p2no are uppercased to 2P2NO.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NO)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_2p1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_2p1no1nc.Click
        ' 2p1no1nc gives 2P1NO1NC. Seven pole-and-contact handlers follow the same rule: 2p2no,
        ' 2p1no1nc, 2p2nc, 4p4no, 4p3no1nc, 4p2no2nc and 4p4nc.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_2p2nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_2p2nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_4p4no_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_4p4no.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NO)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_4p3no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_4p3no1nc.Click
        ' Trace: modcont_4p3no1nc raises Click, and SetNewObject gets
        ' Mounting_DINDevContactorMod4P3NO1NC.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_4p2no2nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_4p2no2nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_4p4nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_4p4nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_aux2no_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_aux2no.Click
        ' The aux items have no pole part: aux2no gives ContactorModAux2NO, with aux capitalised
        ' to Aux.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NO)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_aux1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_aux1no1nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_modcont_aux2nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_modcont_aux2nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_indcont_3p1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_3p1no1nc.Click
        ' indcont becomes ContactorInd, the same reversal as modcont, and 3p1no1nc is uppercased
        ' to 3P1NO1NC.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC)
    End Sub

    ''' <summary>
    ''' This uses Mounting_DINDevContactorIndMecInterlock, not the Wiring_MecInterlock type placed
    ''' from the wiring menu.
    ''' </summary>
    Private Sub tool_obj_mounting_dinraild_indcont_mecinterlock_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_mecinterlock.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndMecInterlock)
    End Sub

    Private Sub tool_obj_mounting_dinraild_indcont_aux2no_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_aux2no.Click
        ' The Ind aux items use the same Aux naming as the Mod aux items, but they are separate
        ' members. For example, aux2no here gives ContactorIndAux2NO, not ContactorModAux2NO.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NO)
    End Sub

    Private Sub tool_obj_mounting_dinraild_indcont_aux1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_aux1no1nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_indcont_aux2nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_aux2nc.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_indcont_aux2no2nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_aux2no2nc.Click
        ' aux2no2nc gives ContactorIndAux2NO2NC, which combines both contact counts in one member.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_indcont_3pth1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_indcont_3pth1no1nc.Click
        ' 3pth1no1nc becomes 3PTH1NO1NC. Every letter of the code is uppercased, including th.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC)
    End Sub

    Private Sub tool_obj_mounting_dinraild_relayplug_1change_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_relayplug_1change.Click
        ' Plug relays: relayplug becomes RelayPlug, and 1change becomes 1Change.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug1Change)
    End Sub

    Private Sub tool_obj_mounting_dinraild_relayplug_2change_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_relayplug_2change.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug2Change)
    End Sub

    Private Sub tool_obj_mounting_dinraild_relayplug_1changelatch_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_relayplug_1changelatch.Click
        ' The latch variants append Latch after Change, so 1changelatch gives
        ' RelayPlug1ChangeLatch.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch)
    End Sub

    Private Sub tool_obj_mounting_dinraild_relayplug_2changelatch_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_relayplug_2changelatch.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch)
    End Sub

    ''' <summary>
    ''' For the timers, the suffixes t1 and t2 select different enum members (for example
    ''' OnDelay1Mt1 and OnDelay1Mt2), so the two items of a pair are not interchangeable.
    ''' </summary>
    Private Sub tool_obj_mounting_dinraild_timer_1mondelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1mondelay_t1.Click
        ' Trace: timer_1mondelay_t1 raises Click, and SetNewObject gets
        ' Mounting_DINDevTimerOnDelay1Mt1. The module count 1m moves from before the function word
        ' to after it, and t1 stays lowercase.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1mondelay_t2_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1mondelay_t2.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1moffdelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1moffdelay_t1.Click
        ' The off-delay timer has only a t1 handler in this file, so this single Sub passes
        ' OffDelay1Mt1.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1monoffdelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1monoffdelay_t1.Click
        ' onoffdelay becomes OnOffDelay. Like the on-delay timer, it has both t1 and t2 handlers.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1monoffdelay_t2_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1monoffdelay_t2.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1mpulseonrelay_t1.Click
        ' pulseonrelay becomes PulseOnRelay, placed after the module count as 1Mt1.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1mstardelta_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1mstardelta_t1.Click
        ' stardelta becomes StarDelta, and below, flasheron and flasheroff become FlasherOn and
        ' FlasherOff. Each of these has only a t1 handler here.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1mflasheron_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1mflasheron_t1.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_timer_1mflasheroff_t1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_timer_1mflasheroff_t1.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1)
    End Sub

    ''' <summary>
    ''' The control name puts the module count first (4mtrafomono), while the enum member puts it
    ''' last (TrafoMono4M). Both refer to the same four-module item.
    ''' </summary>
    Private Sub tool_obj_mounting_dinraild_4mtrafomono_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_4mtrafomono.Click
        ' Trace: the 4mtrafomono item raises Click, and SetNewObject gets
        ' Mounting_DINDevTrafoMono4M.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevTrafoMono4M)
    End Sub

    Private Sub tool_obj_mounting_dinraild_access_rail1_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_access_rail1.Click
        ' Accessories: access_rail1 to access_rail3 become AccessRail1 to AccessRail3. The number
        ' is copied unchanged and the underscore is dropped.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevAccessRail1)
    End Sub

    Private Sub tool_obj_mounting_dinraild_access_rail2_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_access_rail2.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevAccessRail2)
    End Sub

    Private Sub tool_obj_mounting_dinraild_access_rail3_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_access_rail3.Click
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevAccessRail3)
    End Sub

    Private Sub tool_obj_mounting_dinraild_access_neutrallink_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_dinraild_access_neutrallink.Click
        ' neutrallink becomes NeutralLink, still under the DINDevAccess prefix.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_DINDevAccessNeutralLink)
    End Sub

    Private Sub tool_obj_mounting_paneld_pushbred_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbred.Click
        ' Panel devices: paneld becomes PanelDev, and pushb becomes PushButton with the colour
        ' word appended, so pushbred gives PushButtonRed.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonRed)
    End Sub

    Private Sub tool_obj_mounting_paneld_pushbyellow_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbyellow.Click
        ' Trace: pushbyellow raises Click, and SetNewObject gets
        ' Mounting_PanelDevPushButtonYellow. This is the last handler in the file.
        Call SetNewObject(mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonYellow)
    End Sub

End Class
