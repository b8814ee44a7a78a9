''' <summary>
''' Gives each drawing object its draw ID by handing it to a handler chosen by its object type.
''' SetDrawID reads obj.Type and walks one long If/ElseIf chain, grouped by category: wiring
''' symbols, mounting devices, then 2D mounting devices. The first condition that matches calls
''' exactly one SetDrawID_* routine with the same obj, and the sub returns after that call. Some
''' related types share one handler, joined with OrElse. Types with no branch fall through and leave
''' obj untouched.
''' </summary>
Module mdl_DataDrawID

    ''' <summary>
    ''' Precondition: obj must not be Nothing, because the first If reads obj.Type at once and would
    ''' throw a NullReferenceException. VB evaluates the conditions from the top and stops at the
    ''' first that is True, so cost grows with a type's position in the chain. A type near the end
    ''' is compared against nearly every earlier condition first. There is no Else, so an
    ''' Enum_ObjType member without a branch gets no handler call and raises no error. A new type
    ''' therefore needs its own branch here, or must be added to an existing OrElse group.
    ''' </summary>
    Public Sub SetDrawID(ByVal obj As clsObject)

        ' 2D Objects ===================================================================================================================================
        ' 1 Wiring -------------------------------------------------------------------------------------------------------------------------------------
        '   Supply Systems ..............................................................................................................................
        If obj.Type = Enum_ObjType.Wiring_SupplySystemL Then
            ' Worked case: an object of type Wiring_SupplySystemL matches the very first
            ' comparison. Only this handler runs, and control goes straight to End If. The matched
            ' handler is the last thing the sub does, so no later branch can run or overwrite its
            ' work.
            SetDrawID_Wiring_SupplySystemL(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemN Then
            ' Each supply-system type from L up to LLLNPE has its own handler, and no two of them
            ' share one. A change for one conductor layout stays inside that one routine.
            SetDrawID_Wiring_SupplySystemN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemPE Then
            SetDrawID_Wiring_SupplySystemPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLN Then
            SetDrawID_Wiring_SupplySystemLN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLNPE Then
            SetDrawID_Wiring_SupplySystemLNPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLL Then
            SetDrawID_Wiring_SupplySystemLLL(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLLN Then
            SetDrawID_Wiring_SupplySystemLLLN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLLPE Then
            SetDrawID_Wiring_SupplySystemLLLPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLLNPE Then
            SetDrawID_Wiring_SupplySystemLLLNPE(obj)

            ' Energy conversions
        ElseIf obj.Type = Enum_ObjType.Wiring_EConvTrafoMono Then
            ' This is the only energy-conversion type in the wiring part of the chain. The DIN
            ' transformer types further down go to their own Mounting and Mounting2D handlers, not
            ' to this one.
            SetDrawID_Wiring_EConvTrafoMono(obj)

            ' Power Lines
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T Then
            ' The wiring power-line types have the same suffixes as the Mounting_PowerLine members
            ' further down. They are still separate enum members with separate handlers, so a
            ' Wiring_PowerLineOutgoing1T object never reaches
            ' SetDrawID_Mounting_PowerLineOutgoing1T.
            SetDrawID_Wiring_PowerLineOutgoing1T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T Then
            SetDrawID_Wiring_PowerLineOutgoing2T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T Then
            SetDrawID_Wiring_PowerLineOutgoing3T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T Then
            SetDrawID_Wiring_PowerLineOutgoing4T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T Then
            SetDrawID_Wiring_PowerLineOutgoing5T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming1T Then
            ' Incoming lines are dispatched apart from outgoing lines that have the same terminal
            ' count. Changing one direction does not affect the other.
            SetDrawID_Wiring_PowerLineIncoming1T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming2T Then
            SetDrawID_Wiring_PowerLineIncoming2T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming3T Then
            SetDrawID_Wiring_PowerLineIncoming3T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming4T Then
            SetDrawID_Wiring_PowerLineIncoming4T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming5T Then
            SetDrawID_Wiring_PowerLineIncoming5T(obj)

            ' Basic Elements
        ElseIf obj.Type = Enum_ObjType.Wiring_ConnectionEleOutlet Then
            ' Basic elements begin here. Each switch, rotary switch and push-button type below has
            ' its own branch and its own handler.
            SetDrawID_Wiring_ConnectionEleOutlet(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchSPST Then
            SetDrawID_Wiring_SwitchSPST(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchDPST Then
            SetDrawID_Wiring_SwitchDPST(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchSPDT Then
            SetDrawID_Wiring_SwitchSPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchDPDT Then
            SetDrawID_Wiring_SwitchDPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchLimitSPSTNO Then
            SetDrawID_Wiring_SwitchLimitSPSTNO(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchLimitSPSTNC Then
            SetDrawID_Wiring_SwitchLimitSPSTNC(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchLimitSPDT Then
            SetDrawID_Wiring_SwitchLimitSPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitch0I Then
            ' Each rotary-switch type in the wiring part has its own handler. The panel-mounted
            ' rotary switches further down instead share SetDrawID_Mounting_PanelRotarySwitch, so
            ' a change there affects every panel variant together.
            SetDrawID_Wiring_RotarySwitch0I(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitch0III Then
            SetDrawID_Wiring_RotarySwitch0III(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitch0IIIIII Then
            SetDrawID_Wiring_RotarySwitch0IIIIII(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitchIII Then
            SetDrawID_Wiring_RotarySwitchIII(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitchI0II Then
            SetDrawID_Wiring_RotarySwitchI0II(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitchI0IIMaintained Then
            SetDrawID_Wiring_RotarySwitchI0IIMaintained(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PushButtonNO Then
            SetDrawID_Wiring_PushButtonNO(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PushButtonNC Then
            SetDrawID_Wiring_PushButtonNC(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch Then
            SetDrawID_Wiring_PushButtonNCMushroomTwistLatch(obj)

            ' Relays and Contact ..........................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilStandard Then
            ' Each coil type, from standard through intermittent, calls a handler whose name
            ' matches the enum member, one to one.
            SetDrawID_Wiring_CoilStandard(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilLatchedMechanical Then
            SetDrawID_Wiring_CoilLatchedMechanical(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 Then
            SetDrawID_Wiring_CoilLatchedMagnetic1(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 Then
            SetDrawID_Wiring_CoilLatchedMagnetic2(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilOnDelay Then
            SetDrawID_Wiring_CoilOnDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilOffDelay Then
            SetDrawID_Wiring_CoilOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilOnOffDelay Then
            SetDrawID_Wiring_CoilOnOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilIntermittent Then
            SetDrawID_Wiring_CoilIntermittent(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MecInterlock Then
            ' This is the one place in the coil group where the enum name and the handler name
            ' differ. Wiring_MecInterlock calls SetDrawID_Wiring_CoilMecInterlock. If either name
            ' is renamed, this pairing must be kept by hand.
            SetDrawID_Wiring_CoilMecInterlock(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNO Then
            ' Auxiliary contacts come in NO, NC and changeover forms, each plain, on-delay,
            ' off-delay or on-off-delay, plus thermal NO and NC. Every combination below has its
            ' own branch, so adding a new timing mode means adding a branch for each contact form.
            SetDrawID_Wiring_AuxContactNO(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNC Then
            SetDrawID_Wiring_AuxContactNC(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeover Then
            SetDrawID_Wiring_AuxContactChangeover(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOOnDelay Then
            SetDrawID_Wiring_AuxContactNOOnDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCOnDelay Then
            SetDrawID_Wiring_AuxContactNCOnDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnDelay Then
            SetDrawID_Wiring_AuxContactChangeoverOnDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOOffDelay Then
            SetDrawID_Wiring_AuxContactNOOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCOffDelay Then
            SetDrawID_Wiring_AuxContactNCOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOffDelay Then
            SetDrawID_Wiring_AuxContactChangeoverOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOOnOffDelay Then
            SetDrawID_Wiring_AuxContactNOOnOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCOnOffDelay Then
            SetDrawID_Wiring_AuxContactNCOnOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay Then
            SetDrawID_Wiring_AuxContactChangeoverOnOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOThermal Then
            SetDrawID_Wiring_AuxContactNOThermal(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCThermal Then
            SetDrawID_Wiring_AuxContactNCThermal(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerContact2P Then
            ' Power contacts are told apart only by pole count, 2P, 3P or 4P, and each count has
            ' its own handler.
            SetDrawID_Wiring_PowerContact2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerContact3P Then
            SetDrawID_Wiring_PowerContact3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerContact4P Then
            SetDrawID_Wiring_PowerContact4P(obj)

            ' Protection Devices ..........................................................................................................................
            ' https://en.wikipedia.org/wiki/Circuit_breaker
            ' IEC 60263
            ' IEC 68070
            ' IEC 68080
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc1P Then
            ' The manual disconnect types below come as plain, load-breaker, fuse and
            ' fuse-load-breaker families. Each family has its own pole variants, and every variant
            ' has its own handler.
            SetDrawID_Wiring_ManualSwitchDisc1P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc2P Then
            SetDrawID_Wiring_ManualSwitchDisc2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc3P Then
            SetDrawID_Wiring_ManualSwitchDisc3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc4P Then
            SetDrawID_Wiring_ManualSwitchDisc4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc1PNT Then
            SetDrawID_Wiring_ManualSwitchDisc1PNT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc3PNT Then
            SetDrawID_Wiring_ManualSwitchDisc3PNT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P Then
            SetDrawID_Wiring_ManualSwitchDiscLoadBreaker1P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P Then
            SetDrawID_Wiring_ManualSwitchDiscLoadBreaker2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P Then
            SetDrawID_Wiring_ManualSwitchDiscLoadBreaker3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P Then
            SetDrawID_Wiring_ManualSwitchDiscLoadBreaker4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT Then
            SetDrawID_Wiring_ManualSwitchDiscLoadBreaker1PNT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT Then
            SetDrawID_Wiring_ManualSwitchDiscLoadBreaker3PNT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse1P Then
            SetDrawID_Wiring_ManualSwitchDiscFuse1P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN Then
            SetDrawID_Wiring_ManualSwitchDiscFuse1PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse2P Then
            SetDrawID_Wiring_ManualSwitchDiscFuse2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse3P Then
            SetDrawID_Wiring_ManualSwitchDiscFuse3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN Then
            SetDrawID_Wiring_ManualSwitchDiscFuse3PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse4P Then
            SetDrawID_Wiring_ManualSwitchDiscFuse4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P Then
            SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker1P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN Then
            SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker1PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P Then
            SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P Then
            SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN Then
            SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker3PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P Then
            SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P Then
            ' Residual-current breakers appear only as 2P and 4P here. A 1P or 3P type would find
            ' no branch and fall through.
            SetDrawID_Wiring_ResidualCurrentCircuitBreaker2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P Then
            SetDrawID_Wiring_ResidualCurrentCircuitBreaker4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker1P Then
            ' The miniature circuit breaker types each have their own wiring handler. On the 2D
            ' mounting side, all their DIN counterparts share a single handler further down.
            SetDrawID_Wiring_MiniatureCircuitBreaker1P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN Then
            SetDrawID_Wiring_MiniatureCircuitBreaker1PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker2P Then
            SetDrawID_Wiring_MiniatureCircuitBreaker2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker3P Then
            SetDrawID_Wiring_MiniatureCircuitBreaker3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN Then
            SetDrawID_Wiring_MiniatureCircuitBreaker3PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker4P Then
            SetDrawID_Wiring_MiniatureCircuitBreaker4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse1P Then
            ' The protection fuse pole variants mirror the miniature breaker variants, each with
            ' its own handler.
            SetDrawID_Wiring_ProtectionFuse1P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse1PN Then
            SetDrawID_Wiring_ProtectionFuse1PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse2P Then
            SetDrawID_Wiring_ProtectionFuse2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse3P Then
            SetDrawID_Wiring_ProtectionFuse3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse3PN Then
            SetDrawID_Wiring_ProtectionFuse3PN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse4P Then
            SetDrawID_Wiring_ProtectionFuse4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionThermalRelay3P Then
            ' Only a 3P thermal relay has a branch, so other pole counts of this device are not
            ' dispatched.
            SetDrawID_Wiring_ProtectionThermalRelay3P(obj)

            ' Actuators ...................................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Wiring_ActuatorMAT3T Then
            ' The 3T and 6T actuators have separate wiring handlers. Only the 6T form has Mounting
            ' and Mounting2D branches further down.
            SetDrawID_Wiring_ActuatorMAT3T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ActuatorMAT6T Then
            SetDrawID_Wiring_ActuatorMAT6T(obj)

            ' accessories ..................................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampRed Then
            ' Each signalling-lamp colour calls its own wiring handler. The panel lamp colours
            ' below are instead grouped under one handler, which gets only obj and so can tell the
            ' colours apart only from data on obj.
            SetDrawID_Wiring_SignalingLampRed(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampYellow Then
            SetDrawID_Wiring_SignalingLampYellow(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampGreen Then
            SetDrawID_Wiring_SignalingLampGreen(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampBlue Then
            SetDrawID_Wiring_SignalingLampBlue(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampWhite Then
            SetDrawID_Wiring_SignalingLampWhite(obj)

            ' 1 Mounting -----------------------------------------------------------------------------------------------------------------------------
            '   Energy Meter ................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_EnergyMetLN Then
            ' The Mounting (non-2D) section starts here. Its energy meters are split by conductor
            ' layout, LN or LLLN, matching the Mounting2D meters further down.
            SetDrawID_Mounting_EnergyMetLN(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_EnergyMetLLLN Then
            SetDrawID_Mounting_EnergyMetLLLN(obj)

            '   Grounding ...................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingCross Then
            ' The Mounting grounding types are cross, RC column and two terminal sizes. The
            ' Mounting2D grounding set differs (artificial and natural earth plus the two terminal
            ' sizes), and each set has its own handlers.
            SetDrawID_Mounting_GroundingCross(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingRCColumn Then
            SetDrawID_Mounting_GroundingRCColumn(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingTerminal5 Then
            SetDrawID_Mounting_GroundingTerminal5(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingTerminal10 Then
            SetDrawID_Mounting_GroundingTerminal10(obj)

            '   Power Lines .................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T Then
            ' These Mounting power lines repeat the wiring power-line split, outgoing and
            ' incoming, one to five terminals. The 2D section instead has only the two 5T
            ' cross-reference types.
            SetDrawID_Mounting_PowerLineOutgoing1T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T Then
            SetDrawID_Mounting_PowerLineOutgoing2T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T Then
            SetDrawID_Mounting_PowerLineOutgoing3T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T Then
            SetDrawID_Mounting_PowerLineOutgoing4T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T Then
            SetDrawID_Mounting_PowerLineOutgoing5T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming1T Then
            SetDrawID_Mounting_PowerLineIncoming1T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming2T Then
            SetDrawID_Mounting_PowerLineIncoming2T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming3T Then
            SetDrawID_Mounting_PowerLineIncoming3T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming4T Then
            SetDrawID_Mounting_PowerLineIncoming4T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming5T Then
            SetDrawID_Mounting_PowerLineIncoming5T(obj)

            '   Accessories (Wall mounted) ..................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSPST Then
            ' Each wall device type (switches, push buttons, front variants, sockets and relays)
            ' is dispatched one to one up to the relay branch below.
            SetDrawID_Mounting_WallDevSPST(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevDPST Then
            SetDrawID_Mounting_WallDevDPST(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSPDT Then
            SetDrawID_Mounting_WallDevSPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevDPDT Then
            SetDrawID_Mounting_WallDevDPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevPushButton Then
            SetDrawID_Mounting_WallDevPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevPushButtonInterlocked Then
            SetDrawID_Mounting_WallDevPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSwitch Then
            SetDrawID_Mounting_WallDevFrontSwitch(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSwitchIO Then
            SetDrawID_Mounting_WallDevFrontSwitchIO(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontPushButton Then
            SetDrawID_Mounting_WallDevFrontPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontPushButtonInterlocked Then
            SetDrawID_Mounting_WallDevFrontPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSocket1016A_L Then
            SetDrawID_Mounting_WallDevSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSocketSchuko_F Then
            SetDrawID_Mounting_WallDevSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSocket1016A_L Then
            SetDrawID_Mounting_WallDevFrontSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSocketSchuko_F Then
            SetDrawID_Mounting_WallDevFrontSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay1P2St1 Then
            SetDrawID_Mounting_WallDevRelay1P2St1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay1P2St2 Then
            SetDrawID_Mounting_WallDevRelay1P2St2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St1 Then
            SetDrawID_Mounting_WallDevRelay2P4St1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St2 OrElse obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St2inview Then
            ' Two enum members share this handler: Mounting_WallDevRelay2P4St2 and its inview
            ' variant. OrElse stops as soon as the first of them matches. The handler gets only
            ' obj, so any difference between the two forms must come from obj itself.
            SetDrawID_Mounting_WallDevRelay2P4St2(obj)


            '   DIN Devices (Mounted over DIN rail) .........................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever1M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevLever1MCompact OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevLever2M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevLever3M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevLever3MCompact OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevLever4M Then
            ' Six lever types (1M, 1M compact, 2M, 3M, 3M compact, 4M) share one handler. Worked
            ' case: a Mounting_DINDevLever3M object fails every earlier branch, then fails the
            ' first three comparisons here and matches the fourth. OrElse skips the last two, and
            ' SetDrawID_Mounting_DINDevLever is called.
            SetDrawID_Mounting_DINDevLever(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRCCB1MCompact OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevRCCB2M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevRCCB4M Then
            ' Three RCCB widths share this handler: 1M compact, 2M and 4M.
            SetDrawID_Mounting_DINDevRCCB(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc1M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc2M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc3M OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc4M Then
            ' The fuse-disconnector group lists the same six width variants as the lever group,
            ' but it calls its own shared handler.
            SetDrawID_Mounting_DINDevFuseSDisc(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P2NO OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P2NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P4NO OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P4NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux2NO OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux2NC Then
            ' Ten modular-contactor types share one handler. Seven are main contactors with
            ' different pole counts and NO/NC mixes, and three are auxiliary blocks. Adding a new
            ' contact combination to this family only needs another OrElse term here.
            SetDrawID_Mounting_DINDevContactorMod(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NO OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NC Then
            ' Four industrial-contactor types share this handler: the 3P 1NO1NC main unit and
            ' three two-contact auxiliary blocks.
            SetDrawID_Mounting_DINDevContactorInd(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC Then
            ' The four-contact auxiliary block Aux2NO2NC is not in the shared industrial group
            ' above. It goes to its own SetDrawID_Mounting_DINDevContactorIndAuxMiddle handler.
            SetDrawID_Mounting_DINDevContactorIndAuxMiddle(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC Then
            ' The thermal variant 3PTH1NO1NC is also kept out of the shared industrial group and
            ' has its own handler.
            SetDrawID_Mounting_DINDevContactorIndTH(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndMecInterlock Then
            SetDrawID_Mounting_DINDevContactorIndMecInterlock(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug1Change OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug2Change Then
            ' Plug-in relays are split by latching. The one- and two-changeover plain types come
            ' here, and their latching counterparts go to the next branch.
            SetDrawID_Mounting_DINDevRelayPlug(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch Then
            ' This is the latching pair of the plug relay group above, with the same one- and
            ' two-changeover split but a separate handler.
            SetDrawID_Mounting_DINDevRelayLatchPlug(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1 Then
            ' Nine timer types share one handler: on-delay, off-delay, on-off-delay, pulse,
            ' star-delta and two flasher forms. The Mounting2D timer branch further down lists the
            ' same nine suffixes.
            SetDrawID_Mounting_DINDevTimer(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTrafoMono4M Then
            ' The 4M mono transformer is the only DIN transformer type in the Mounting section.
            SetDrawID_Mounting_DINDevTrafoMono4M(obj)

            '   Accessories (Panel mounted) .................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonRed OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonYellow OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonGreen OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonBlue OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonWhite OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonGrey OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonBlack Then
            ' Seven push-button colours share one handler. The emergency push button is a separate
            ' type with its own branch just below.
            SetDrawID_Mounting_PanelDevPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushEmergency Then
            SetDrawID_Mounting_PanelDevPushEmergency(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I1P OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I2P OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I3P OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0III OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchIII OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchIII2P OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchI0II OrElse
            obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained Then
            ' Nine panel rotary-switch types share this handler, covering different position sets
            ' and pole counts. The 2D panel section further down has no rotary-switch branch, so a
            ' Mounting2D rotary-switch type, if one exists, would fall through.
            SetDrawID_Mounting_PanelRotarySwitch(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevLampRed OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevLampYellow OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevLampGreen OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevLampBlue OrElse
            obj.Type = Enum_ObjType.Mounting_PanelDevLampWhite Then
            ' Five panel lamp colours share this handler, the same colour set as the wiring
            ' signalling lamps, which each have separate handlers.
            SetDrawID_Mounting_PanelDevLamp(obj)

            '   Field Devices (Field Mounted) ...............................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT Then
            ' Only the SPDT limit switch has a field-device branch here.
            SetDrawID_Mounting_FieldDevSwitchLimitSPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_ActuatorMAT6T Then
            ' The Mounting actuator has only the 6T form, and it is separate from the wiring 3T/6T
            ' handlers.
            SetDrawID_Mounting_ActuatorMAT6T(obj)

            '   Accessories (Grounding) .....................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting_AccWireNut Then
            ' Mounting_AccWireNut is the last non-2D branch. Every Mounting2D type below must fail
            ' all conditions above before it is compared.
            SetDrawID_Mounting_AccWireNut(obj)

            ' 2D Mounting Objects ----------------------------------------------------------------------------------------------------------------
            ' 1 Mounting -----------------------------------------------------------------------------------------------------------------------------
            '   Energy Meter ................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_EnergyMetLN Then
            ' The Mounting2D section starts here. Its energy meters mirror the Mounting ones, but
            ' these are distinct enum members that call distinct handlers.
            SetDrawID_Mounting2D_EnergyMetLN(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_EnergyMetLLLN Then
            SetDrawID_Mounting2D_EnergyMetLLLN(obj)

            '   Grounding ...................................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthArtificial Then
            ' The 2D grounding types are artificial earth, natural earth and two earth-terminal
            ' sizes, each with its own handler.
            SetDrawID_Mounting2D_GroundingEarthArtificial(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthNatural Then
            SetDrawID_Mounting2D_GroundingEarthNatural(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthTerminal5 Then
            SetDrawID_Mounting2D_GroundingEarthTerminal5(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthTerminal10 Then
            SetDrawID_Mounting2D_GroundingEarthTerminal10(obj)

            '   Cross References ............................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_CrossRefOut5T Then
            ' The 2D cross references come only as 5T outgoing and 5T incoming. Other terminal
            ' counts have no branch.
            SetDrawID_Mounting2D_CrossRefOut5T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then
            SetDrawID_Mounting2D_CrossRefInc5T(obj)

            '   Accessories (Wall mounted) ..................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSPST Then
            ' The 2D wall devices mostly mirror the Mounting wall devices. One difference:
            ' Mounting2D_WallDevRelay2P4St2 is matched alone, with no inview member grouped with
            ' it.
            SetDrawID_Mounting2D_WallDevSPST(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevDPST Then
            SetDrawID_Mounting2D_WallDevDPST(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSPDT Then
            SetDrawID_Mounting2D_WallDevSPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevDPDT Then
            SetDrawID_Mounting2D_WallDevDPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevPushButton Then
            SetDrawID_Mounting2D_WallDevPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked Then
            SetDrawID_Mounting2D_WallDevPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSwitch Then
            SetDrawID_Mounting2D_WallDevFrontSwitch(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSwitchIO Then
            SetDrawID_Mounting2D_WallDevFrontSwitchIO(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontPushButton Then
            SetDrawID_Mounting2D_WallDevFrontPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontPushButtonInterlocked Then
            SetDrawID_Mounting2D_WallDevFrontPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay1P2St1 Then
            SetDrawID_Mounting2D_WallDevRelay1P2St1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay1P2St2 Then
            SetDrawID_Mounting2D_WallDevRelay1P2St2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay2P4St1 Then
            SetDrawID_Mounting2D_WallDevRelay2P4St1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay2P4St2 Then
            SetDrawID_Mounting2D_WallDevRelay2P4St2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSocket1016A_L Then
            SetDrawID_Mounting2D_WallDevSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSocketSchuko_F Then
            SetDrawID_Mounting2D_WallDevSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSocket1016A_L Then
            SetDrawID_Mounting2D_WallDevFrontSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSocketSchuko_F Then
            SetDrawID_Mounting2D_WallDevFrontSocketSchuko_F(obj)

            '   DIN Devices (Mounted over DIN rail) .........................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M1P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M1PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M2P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M1PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M2P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M3PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M4P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M3P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M3PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M4P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB4M3PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevMCB4M4P Then
            ' Twelve 2D MCB types share one handler, named by module width (1M to 4M) and pole
            ' layout. Width and poles are not tied one to one: for example, 3PN occurs at 2M, 3M
            ' and 4M.
            SetDrawID_Mounting2D_DINDevMCB(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB1M2P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB2M2P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB4M4P Then
            ' Three 2D RCCB types share this handler: 1M 2P, 2M 2P and 4M 4P.
            SetDrawID_Mounting2D_DINDevRCCB(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P Then
            ' Six 2D fuse load-break switch-disconnector types share this handler. They are named
            ' by width and poles in the same way as the MCB group.
            SetDrawID_Mounting2D_DINDevFUSELBSD(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC Then
            ' Four 2D industrial-contactor types share this handler. Unlike the Mounting section,
            ' there is no separate branch for a four-contact Aux2NO2NC block.
            SetDrawID_Mounting2D_DINDevIndContactor(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock Then
            ' The 2D mechanical interlock for industrial contactors has its own handler.
            SetDrawID_Mounting2D_DINDevIndContactorMecInterlock(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC Then
            ' The 2D thermal contactor variant is kept out of the shared industrial group, as in
            ' the Mounting section.
            SetDrawID_Mounting2D_DINDevIndContactor3PTH1NO1NC(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRelayPlug2Change OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevRelayPlug4Change Then
            ' The 2D plug relays come as two-changeover and four-changeover, and both share one
            ' handler. There is no latching branch in the 2D section.
            SetDrawID_Mounting2D_DINDevRelayPlug(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1 OrElse
            obj.Type = Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1 Then
            ' The same nine timer suffixes as the Mounting timer group share this 2D handler.
            SetDrawID_Mounting2D_DINDevTimer(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M Then
            ' The 2D transformer member is named TrafoMonoACAC4M and calls a handler with the same
            ' suffix.
            SetDrawID_Mounting2D_DINDevTrafoMonoACAC4M(obj)

            '   Accessories (Panel mounted) .................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonRed OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonYellow OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonGreen OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonBlue OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonWhite OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonGrey OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonBlack Then
            ' Seven 2D push-button colours share one handler, as in the Mounting section.
            SetDrawID_Mounting2D_PanelDevPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushEmergency Then
            ' The 2D emergency push button is dispatched apart from the coloured push buttons.
            SetDrawID_Mounting2D_PanelDevPushEmergency(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevLampRed OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevLampYellow OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevLampGreen OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevLampBlue OrElse
            obj.Type = Enum_ObjType.Mounting2D_PanelDevLampWhite Then
            ' Five 2D panel lamp colours share this handler.
            SetDrawID_Mounting2D_PanelDevLamp(obj)

            '   Field Devices (Field Mounted) ...............................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT Then
            ' The 2D field limit switch has its own handler.
            SetDrawID_Mounting2D_FieldDevSwitchLimitSPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_ActuatorMAT6T Then
            ' The 2D 6T actuator has its own handler.
            SetDrawID_Mounting2D_ActuatorMAT6T(obj)

            '   Accessories (Grounding) .....................................................................................................
        ElseIf obj.Type = Enum_ObjType.Mounting2D_AccWireConn Then
            ' This is the last branch, so a Mounting2D_AccWireConn object is compared against
            ' every earlier condition before it matches here. Its enum name says WireConn but it
            ' calls SetDrawID_Mounting2D_AccWireNut. Any later type falls past End If without a
            ' handler call.
            SetDrawID_Mounting2D_AccWireNut(obj)

        End If

    End Sub

End Module
