''' <summary>
''' Holds only the dispatch from an object's kind to its setup routine. The routines live in
''' mdl_DataDrawInfo_Plan, mdl_DataDrawInfo_Wiring, mdl_DataDrawInfo_Mounting and
''' mdl_DataDrawInfo_Mounting2D, and the prefix of the Enum_ObjType member decides which module is
''' called.
''' </summary>
Public Module mdl_DataDrawInfo

    ''' <summary>
    ''' Calls exactly one routine, the one for the first branch whose kind equals obj.Type, and
    ''' passes obj on as received. A kind with no branch below falls through to End If with no
    ''' routine called and no error raised. So every new Enum_ObjType member that should be drawn
    ''' needs its own ElseIf here as well as its own routine. Nothing is returned, and any failure
    ''' comes from the routine that was called.
    ''' </summary>
    Public Sub SetDrawInfo(ByVal obj As clsObject)

        ' No check for Nothing comes before obj.Type is read here. The chain is tested top to
        ' bottom, so a kind near the end is compared against every earlier kind first. If two
        ' members ever shared one underlying value, only the earlier branch could run.
        If obj.Type = Enum_ObjType.Plan_PowerWh Then
            ' Plan kinds all go to mdl_DataDrawInfo_Plan, with one routine per kind. Each routine
            ' name repeats the member name after SetDrawInfo_.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_PowerWh(obj)


        ElseIf obj.Type = Enum_ObjType.Plan_PowerPanel Then
            ' Plan_PowerWh, Plan_PowerPanel, Plan_PowerGround and Plan_JunctionBox open the chain,
            ' and none of their suffixes recurs under the Wiring, Mounting or Mounting2D prefixes.
            ' Each of these four kinds therefore has only this one routine to keep in step with.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_PowerPanel(obj)


        ElseIf obj.Type = Enum_ObjType.Plan_PowerGround Then
            ' The grounding kinds of the Mounting and Mounting2D groups, such as GroundingCross or
            ' GroundingEarthArtificial, are separate members that call routines in other modules.
            ' Editing this routine leaves their setup as it was.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_PowerGround(obj)


        ElseIf obj.Type = Enum_ObjType.Plan_JunctionBox Then
            ' Plan_JunctionBox, Mounting_WallDevJBox1 and Mounting2D_WallDevJBox1 are three
            ' distinct members that reach three routines in three modules. This dispatcher never
            ' sends one of them to another's routine.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_JunctionBox(obj)


        ElseIf obj.Type = Enum_ObjType.Plan_CableIdL Then
            ' The four cable id variants (L, N, PE, LNPE) and the node each have a separate
            ' routine, so changing one leaves the others as they are.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_CableIdL(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_CableIdN Then
            ' The CableId branches are tested in the order L, N, PE, LNPE, Node. Since each member
            ' matches only its own branch, that order changes nothing but how many comparisons run
            ' before a match. This holds only while obj.Type yields the same value on every read
            ' during this call.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_CableIdN(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_CableIdPE Then
            ' No later branch in any group names a CableId kind, so mdl_DataDrawInfo_Plan is the
            ' only module that sets up these five.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_CableIdPE(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_CableIdLNPE Then
            ' LNPE is a member of its own, not a combination of the L, N and PE branches. For an
            ' object of this kind the dispatcher calls SetDrawInfo_Plan_CableIdLNPE and none of
            ' the three single-conductor routines.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_CableIdLNPE(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_CableIdNode Then
            ' CableIdNode closes the cable id run. The switch branches that follow are the next
            ' tests for any Plan kind not matched yet.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_CableIdNode(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SwitchGeneric Then
            ' The Plan switches come in five forms: Generic, OnePole, DoublePole, Changeover and
            ' Intermediate. The Wiring and Mounting switch kinds further down use SPST, DPST, SPDT
            ' and DPDT instead, so the Plan set shares no switch name with the others.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SwitchGeneric(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SwitchOnePole Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SwitchOnePole(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SwitchDoublePole Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SwitchDoublePole(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SwitchChangeover Then
            ' Plan_SwitchChangeover has no tie by name to Wiring_AuxContactChangeover or its delay
            ' forms. Those are Wiring members with their own routines.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SwitchChangeover(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SwitchIntermediate Then
            ' SwitchIntermediate is the last Plan switch. The Plan group has no rotary or limit
            ' switch kinds; those appear only under the other prefixes.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SwitchIntermediate(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_PushButtonGeneric Then
            ' Plan push buttons are Generic, Interlocked and Illuminated. The wall device push
            ' buttons of the Mounting and Mounting2D groups have plain and Interlocked forms only,
            ' so Illuminated exists solely in this group.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_PushButtonGeneric(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_PushButtonInterlocked Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_PushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_PushButtonIlluminated Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_PushButtonIlluminated(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_RelaySp Then
            ' The Plan relays are RelaySp, RelaySpDt and RelayTime. The Mounting wall device
            ' relays, such as Relay1P2St1, and the DIN relay plugs are unrelated members
            ' dispatched to other modules.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_RelaySp(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_RelaySpDt Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_RelaySpDt(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_RelayTime Then
            ' Plan_RelayTime is dispatched only here. The delay coils of the Wiring group and the
            ' timers of the Mounting groups are other members with their own routines, so none of
            ' them reaches this one.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_RelayTime(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SocketGeneric Then
            ' Seven Plan socket kinds follow: Generic, 10A, 16A, 1016A, Schuko, TV and Phone. Only
            ' 1016A and Schuko reappear in the Mounting groups, as WallDevSocket1016A_L and
            ' WallDevSocketSchuko_F plus their Front forms.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SocketGeneric(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_Socket10A Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_Socket10A(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_Socket16A Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_Socket16A(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_Socket1016A Then
            ' Plan_Socket1016A is a member of its own, apart from Plan_Socket10A and
            ' Plan_Socket16A. An object of this kind never reaches either of those two routines.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_Socket1016A(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SocketSchuko Then
            ' The Mounting counterpart names carry an _F suffix, as in WallDevSocketSchuko_F, that
            ' this Plan member lacks. A search for the exact Plan name will not find them.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SocketSchuko(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SocketTV Then
            ' Plan_SocketTV and Plan_SocketPhone have no counterpart in any other group.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SocketTV(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_SocketPhone Then
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_SocketPhone(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_LightGeneric Then
            ' LightGeneric and LightWall are the only Plan lights. Each Mounting group has one
            ' light kind, WallDevLightBulb, and each of the two has its own routine.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_LightGeneric(obj)

        ElseIf obj.Type = Enum_ObjType.Plan_LightWall Then
            ' LightWall is the last Plan branch, and every branch after it carries the Wiring,
            ' Mounting or Mounting2D prefix. A new Plan member placed further down would still
            ' dispatch, but it would break the grouping by prefix that the rest of the chain
            ' keeps.
            mdl_DataDrawInfo_Plan.SetDrawInfo_Plan_LightWall(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemL Then
            ' Wiring kinds start here and all go to mdl_DataDrawInfo_Wiring. The supply system
            ' branches cover L, N, PE, LN, LNPE, LLL, LLLN, LLLPE and LLLNPE, each with its own
            ' routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemL(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemN Then
            ' SupplySystemN is distinct from SupplySystemLN and SupplySystemLLLN. Each supply
            ' system object reaches exactly one of the nine routines, never a mix of the
            ' single-conductor ones.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemPE Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemLN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLNPE Then
            ' SupplySystemLNPE differs from SupplySystemLN only by the PE in its name, yet it is a
            ' separate member with a separate routine. A change to the LN setup does not carry
            ' over to LNPE.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemLNPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLL Then
            ' The three-phase forms start here, in the order LLL, LLLN, LLLPE, LLLNPE.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemLLL(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLLN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemLLLN(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLLPE Then
            ' LLLPE has no single-phase twin, because there is no SupplySystemLPE branch above.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemLLLPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SupplySystemLLLNPE Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SupplySystemLLLNPE(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_EConvTrafoMono Then
            ' EConvTrafoMono is the only transformer kind with a branch in the Wiring group.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_EConvTrafoMono(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T Then
            ' Outgoing and incoming lines have one branch per terminal count from 1T to 5T. A line
            ' kind with any other count has no branch and gets no draw info.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineOutgoing1T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T Then
            ' The five outgoing branches differ only in the terminal count at the end of the name.
            ' The routine name carries the same count, so 3T calls
            ' SetDrawInfo_Wiring_PowerLineOutgoing3T and no other.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineOutgoing2T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineOutgoing3T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineOutgoing4T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T Then
            ' The Mounting2D group has only 5T cross references and no power line kinds. 5T is
            ' therefore the one count that the Wiring, Mounting and Mounting2D groups all offer in
            ' some form.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineOutgoing5T(obj)

            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming1T Then
            ' The incoming run repeats the outgoing one, 1T to 5T, in the same order. Outgoing and
            ' incoming members with the same count are still different values with different
            ' routines.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineIncoming1T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming2T Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineIncoming2T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming3T Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineIncoming3T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming4T Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineIncoming4T(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineIncoming5T Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerLineIncoming5T(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ConnectionEleOutlet Then
            ' ConnectionEleOutlet stands alone between the power lines and the switches, and no
            ' other group has a member with this suffix.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ConnectionEleOutlet(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchSPST Then
            ' The Wiring switches are SPST, DPST, SPDT and DPDT. The Mounting and Mounting2D wall
            ' devices use the same four suffixes after WallDev, but a Wiring_SwitchSPST object
            ' never reaches a Mounting routine, nor the reverse.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchSPST(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchDPST Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchDPST(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchSPDT Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchSPDT(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchDPDT Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchDPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchLimitSPSTNO Then
            ' Limit switches here come as SPSTNO, SPSTNC and SPDT. The Mounting and Mounting2D
            ' groups each have only the SPDT form, named FieldDevSwitchLimitSPDT.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchLimitSPSTNO(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchLimitSPSTNC Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchLimitSPSTNC(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_SwitchLimitSPDT Then
            ' SwitchLimitSPDT and SwitchSPDT above are two separate members whose names differ
            ' only by Limit, and each has its own routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SwitchLimitSPDT(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitch0I Then
            ' Each rotary switch position set has its own routine. The Wiring group has no
            ' pole-count variants of these, unlike the Mounting group further down.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_RotarySwitch0I(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitch0III Then
            ' Under the Mounting prefix, every 0I rotary form carries a pole count (1P, 2P, 3P),
            ' so the bare 0I branch above has no Mounting twin. The suffixes 0III, 0IIIIII, III,
            ' I0II and I0IIMaintained appear in both groups.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_RotarySwitch0III(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitch0IIIIII Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_RotarySwitch0IIIIII(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitchIII Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_RotarySwitchIII(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitchI0II Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_RotarySwitchI0II(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_RotarySwitchI0IIMaintained Then
            ' I0IIMaintained is separate from I0II, so the two can be set up differently. Which
            ' routine runs depends only on which of the two values obj.Type holds.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_RotarySwitchI0IIMaintained(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_PushButtonNO Then
            ' Wiring push buttons are NO, NC and NCMushroomTwistLatch. None of these suffixes is
            ' used by the Plan or Mounting push button kinds, which are named by colour or by
            ' WallDev form.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PushButtonNO(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PushButtonNC Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PushButtonNC(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch Then
            ' NCMushroomTwistLatch is its own member, not a flag on PushButtonNC, so an NC push
            ' button object never reaches this routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PushButtonNCMushroomTwistLatch(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_CoilStandard Then
            ' Coil kinds start here and run to MecInterlock, nine branches in all. Each calls a
            ' routine named after its member except the last, which is described at its own
            ' branch.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilStandard(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilLatchedMechanical Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilLatchedMechanical(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 Then
            ' LatchedMagnetic1 and LatchedMagnetic2 are two members with two routines, told apart
            ' here only by the trailing digit.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilLatchedMagnetic1(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilLatchedMagnetic2(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilOnDelay Then
            ' The delay coils (OnDelay, OffDelay, OnOffDelay) share their delay words with the
            ' Wiring aux contacts and the Mounting timers. Matching is by value alone, so a coil
            ' object never reaches a contact or timer routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilOnDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilOffDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilOnOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilOnOffDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_CoilIntermittent Then
            ' Intermittent has no aux contact of the same name; it exists only as a coil kind.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilIntermittent(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_MecInterlock Then
            ' The member is Wiring_MecInterlock, but the routine it calls is named
            ' SetDrawInfo_Wiring_CoilMecInterlock. A search on the member name alone will not find
            ' its routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_CoilMecInterlock(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNO Then
            ' Aux contacts come as NO, NC and changeover, each in plain, on delay, off delay and
            ' on/off delay form, plus NO and NC thermal. That makes fourteen kinds, each with its
            ' own routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNO(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNC Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNC(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeover Then
            ' Changeover is the third plain aux form. The same NO, NC, Changeover triple repeats
            ' for each delay form below, in that order.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactChangeover(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOOnDelay Then
            ' In the delay triples the delay word comes after the contact word, as in
            ' AuxContactNOOnDelay. A search on OnDelay alone therefore also finds the coil and
            ' timer kinds.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNOOnDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCOnDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNCOnDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactChangeoverOnDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNOOffDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNCOffDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactChangeoverOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOOnOffDelay Then
            ' OnOffDelay is a member of its own for each contact form, not the OnDelay and
            ' OffDelay branches run together. For an OnOffDelay object only this one routine runs.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNOOnOffDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCOnOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNCOnOffDelay(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactChangeoverOnOffDelay(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNOThermal Then
            ' Thermal aux contacts come in NO and NC only, with no changeover form, unlike the
            ' four triples above.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNOThermal(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_AuxContactNCThermal Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_AuxContactNCThermal(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerContact2P Then
            ' Power contacts have branches for 2P, 3P and 4P only.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerContact2P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerContact3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerContact3P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_PowerContact4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_PowerContact4P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc1P Then
            ' The disconnector kinds and their load breaker forms cover 1P to 4P plus 1PNT and
            ' 3PNT. That is a different pole set from the fuse forms below, which use 1PN and 3PN.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDisc1P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc2P Then
            ' The plain disconnector run is 1P, 2P, 3P, 4P, then 1PNT and 3PNT. The load breaker
            ' run below keeps exactly the same six suffixes in the same order.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDisc2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDisc3P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDisc4P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc1PNT Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDisc1PNT(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc3PNT Then
            ' 1PNT and 3PNT differ from the 1PN and 3PN suffixes used by the fuse, MCB and
            ' protection fuse kinds. The T is part of the member name, so the two sets never match
            ' each other.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDisc3PNT(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker1P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker3P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker4P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker1PNT(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker3PNT(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse1P Then
            ' The fuse disconnector kinds, their load breaker forms, the miniature circuit
            ' breakers and the protection fuses all share the pole set 1P, 1PN, 2P, 3P, 3PN and
            ' 4P. Each member still has its own routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuse1P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN Then
            ' Within the fuse forms, 1PN sits between 1P and 2P, and 3PN sits between 3P and 4P.
            ' The same order repeats in the fuse load breaker, MCB and protection fuse runs.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuse1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse2P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuse2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuse3P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuse3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuse4P(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P Then
            ' Each fuse load breaker member maps to a routine with FuseLoadBreaker in its name.
            ' That routine is separate from the plain fuse disconnector routine of the same pole
            ' form.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker1P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker3P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker4P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P Then
            ' Residual current breakers have branches for 2P and 4P only.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ResidualCurrentCircuitBreaker2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P Then
            ' The Mounting group has RCCB kinds at 1MCompact, 2M and 4M, and the Mounting2D group
            ' at 1M2P, 2M2P and 4M4P. None of these shares a name with the two Wiring residual
            ' current kinds.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ResidualCurrentCircuitBreaker4P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker1P Then
            ' These kinds are named MiniatureCircuitBreaker here but DINDevMCB under Mounting2D.
            ' The Mounting group has no MCB branch at all; its DIN lever kinds are a different set
            ' of members.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_MiniatureCircuitBreaker1P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_MiniatureCircuitBreaker1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker2P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_MiniatureCircuitBreaker2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_MiniatureCircuitBreaker3P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_MiniatureCircuitBreaker3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_MiniatureCircuitBreaker4P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse1P Then
            ' The protection fuse run has the same six pole forms as the MCB run above but calls
            ' ProtectionFuse routines. An object of one kind never runs the other kind's routine.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionFuse1P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse1PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionFuse1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse2P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionFuse2P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse3P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionFuse3P(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse3PN Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionFuse3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionFuse4P Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionFuse4P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ProtectionThermalRelay3P Then
            ' The thermal relay has a branch for 3P only.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ProtectionThermalRelay3P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_ActuatorMAT3T Then
            ' ActuatorMAT3T exists only in the Wiring group. Mounting and Mounting2D have
            ' ActuatorMAT6T and ActuatorMATTerminalLink, with no 3T form.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ActuatorMAT3T(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_ActuatorMAT6T Then
            ' Wiring_ActuatorMAT6T, Mounting_ActuatorMAT6T and Mounting2D_ActuatorMAT6T are three
            ' values that reach three modules.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_ActuatorMAT6T(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampRed Then
            ' Signaling lamps come in five colours: red, yellow, green, blue and white. The
            ' Mounting and Mounting2D panel lamps use the same five in the same order, and grey
            ' and black, which the panel push buttons have, are absent here.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SignalingLampRed(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampYellow Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SignalingLampYellow(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampGreen Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SignalingLampGreen(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampBlue Then
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SignalingLampBlue(obj)

        ElseIf obj.Type = Enum_ObjType.Wiring_SignalingLampWhite Then
            ' White is the last Wiring branch. From the next ElseIf on, every member carries the
            ' Mounting or Mounting2D prefix.
            mdl_DataDrawInfo_Wiring.SetDrawInfo_Wiring_SignalingLampWhite(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_EnergyMetLN Then
            ' Mounting kinds go to mdl_DataDrawInfo_Mounting from here down to the '=====
            ' separator.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_EnergyMetLN(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_EnergyMetLLLN Then
            ' Energy meters exist as LN and LLLN in both Mounting groups, with matching suffixes
            ' but separate members. Editing one module's meter routine leaves the other module's
            ' unchanged.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_EnergyMetLLLN(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingCross Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_GroundingCross(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingRCColumn Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_GroundingRCColumn(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingTerminal5 Then
            ' GroundingTerminal5 and GroundingTerminal10 match by number GroundingEarthTerminal5
            ' and GroundingEarthTerminal10 under Mounting2D, but the word Earth appears only in
            ' the Mounting2D names.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_GroundingTerminal5(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_GroundingTerminal10 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_GroundingTerminal10(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T Then
            ' These mirror the Wiring power lines from 1T to 5T, but they are separate members
            ' with separate routines. Changing the wiring setup for a count does not change the
            ' mounting one.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineOutgoing1T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineOutgoing2T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineOutgoing3T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineOutgoing4T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineOutgoing5T(obj)
            '--
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming1T Then
            ' Incoming lines follow the outgoing ones in the same 1T to 5T order as in the Wiring
            ' group.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineIncoming1T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming2T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineIncoming2T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming3T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineIncoming3T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming4T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineIncoming4T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PowerLineIncoming5T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PowerLineIncoming5T(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSPST Then
            ' The wall device run starts with the four switch suffixes shared with the Wiring
            ' switches. The Mounting2D group has a member for each wall device suffix in this run
            ' except Relay2P4St2inview.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevSPST(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevDPST Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevDPST(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSPDT Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevSPDT(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevDPDT Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevDPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevPushButton Then
            ' Wall push buttons have plain and Interlocked forms, and the Front variants further
            ' down repeat that pair.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevPushButton(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevPushButtonInterlocked Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSwitch Then
            ' FrontSwitch and FrontSwitchIO are two members. There is no Front form of the SPST to
            ' DPDT switches.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrontSwitch(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSwitchIO Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrontSwitchIO(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontPushButton Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrontPushButton(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontPushButtonInterlocked Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrontPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay1P2St1 Then
            ' The relay wall devices are 1P2St and 2P4St, each with St1 and St2 forms. The digit
            ' after St is the only difference between paired members.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevRelay1P2St1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay1P2St2 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevRelay1P2St2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St1 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevRelay2P4St1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St2 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevRelay2P4St2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St2inview Then
            ' Relay2P4St2inview is its own member with its own routine, apart from Relay2P4St2.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevRelay2P4St2inview(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSocket1016A_L Then
            ' The sockets here are 1016A_L and Schuko_F, each in a plain and a Front form, four
            ' members in all.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevSocketSchuko_F Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSocket1016A_L Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrontSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrontSocketSchuko_F Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrontSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevLightBulb Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevLightBulb(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevJBox1 Then
            ' This group has JBox1 and Box503 only. Box504 has a branch only under Mounting2D.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevJBox1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevBox503 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevBox503(obj)

            '--
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevFrame3M Then
            ' Frame and cover come in 3M only here. The 4M forms have branches only under
            ' Mounting2D.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevFrame3M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevCover3M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevCover3M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_WallDevBlankPlate Then
            ' WallDevBlankPlate carries no M count, unlike the frame and cover kinds beside it,
            ' and exists in both Mounting groups.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_WallDevBlankPlate(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever1M Then
            ' DIN lever kinds come at 1M, 2M, 3M and 4M, with Compact forms at 1M and 3M only. The
            ' Mounting2D group has no Lever members; its DIN kinds are named by MCB instead.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevLever1M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever1MCompact Then
            ' A Compact form is a member of its own, so Lever1M and Lever1MCompact never share a
            ' routine.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevLever1MCompact(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever2M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevLever2M(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever3M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevLever3M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever3MCompact Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevLever3MCompact(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevLever4M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevLever4M(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRCCB1MCompact Then
            ' RCCB1MCompact has no plain 1M partner in this group, while 2M and 4M have no Compact
            ' partner.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRCCB1MCompact(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRCCB2M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRCCB2M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRCCB4M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRCCB4M(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc1M Then
            ' FuseSDisc follows the Lever pattern exactly: 1M, 1MCompact, 2M, 3M, 3MCompact, 4M,
            ' in the same order.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevFuseSDisc1M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevFuseSDisc1MCompact(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc2M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevFuseSDisc2M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc3M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevFuseSDisc3M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevFuseSDisc3MCompact(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc4M Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevFuseSDisc4M(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P2NO Then
            ' Modular contactors come in 2P and 4P with each listed NO/NC mix. The aux blocks that
            ' follow are separate kinds with their own routines.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod2P2NO(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC Then
            ' The 2P contactors cover 2NO, 1NO1NC and 2NC, and the 4P ones cover 4NO, 3NO1NC,
            ' 2NO2NC and 4NC. In each of these seven names the NO and NC counts add up to the pole
            ' count.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod2P1NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P2NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod2P2NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P4NO Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod4P4NO(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod4P3NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod4P2NO2NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P4NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorMod4P4NC(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux2NO Then
            ' The three modular aux kinds use the same 2NO, 1NO1NC, 2NC mix as the 2P contactors
            ' but are separate members. The Mounting2D group has no modular contactor kinds at
            ' all.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorModAux2NO(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorModAux1NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux2NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorModAux2NC(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC Then
            ' Each individual contactor aux kind, including Aux2NO2NC, has its own routine here.
            ' Under Mounting2D three of them share one routine, and Aux2NO2NC has no branch there.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorInd3P1NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC Then
            ' Member names in this run read DINDevContactorInd..., while the Mounting2D ones read
            ' DINDevIndContactor.... A search has to try both word orders to find all individual
            ' contactor branches.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorInd3PTH1NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndMecInterlock Then
            ' IndMecInterlock here and Wiring_MecInterlock are different members. Only the Wiring
            ' one goes to a routine with Coil in its name.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorIndMecInterlock(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NO Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorIndAux2NO(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorIndAux1NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NC Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorIndAux2NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC Then
            ' Aux2NO2NC is the only individual aux kind with four contacts in its name.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevContactorIndAux2NO2NC(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug1Change Then
            ' Relay plugs here are 1Change and 2Change, each with a latch form. Under Mounting2D
            ' they are 2Change and 4Change without latch. Mounting_DINDevRelayPlug2Change and
            ' Mounting2D_DINDevRelayPlug2Change are distinct members reaching different modules.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRelayPlug1Change(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug2Change Then
            ' The latch forms below are separate members from 1Change and 2Change, and in this
            ' group each latch form has its own routine.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRelayPlug2Change(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRelayPlug1ChangeLatch(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevRelayPlug2ChangeLatch(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1 Then
            ' On delay and on/off delay timers have Mt1 and Mt2 forms, while the other timers have
            ' Mt1 only. Mounting2D repeats the same set under its own members.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerOnDelay1Mt1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2 Then
            ' Mt1 and Mt2 are matched as distinct values, so an OnDelay1Mt2 object never runs the
            ' Mt1 routine.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerOnDelay1Mt2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerOffDelay1Mt1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerOnOffDelay1Mt1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerOnOffDelay1Mt2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerPulseOnRelay1Mt1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerStarDelta1Mt1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerFlasherOn1Mt1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1 Then
            ' FlasherOff1Mt1 ends the timer run. The transformer branch that follows holds the
            ' only trafo kind in this group.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTimerFlasherOff1Mt1(obj)


            '--
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevTrafoMono4M Then
            ' The Mounting2D counterpart is named DINDevTrafoMonoACAC4M, not DINDevTrafoMono4M, so
            ' the two do not line up by name.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevTrafoMono4M(obj)

            '--
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevAccessRail1 Then
            ' Access rails 1, 2 and 3 and the neutral link appear with the same suffixes under
            ' Mounting2D, each with its own Mounting2D routine.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevAccessRail1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevAccessRail2 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevAccessRail2(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevAccessRail3 Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevAccessRail3(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_DINDevAccessNeutralLink Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_DINDevAccessNeutralLink(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonRed Then
            ' Push buttons come in seven colours plus the emergency kind, and lamps further down
            ' in five colours. A colour without a branch gets no draw info.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonRed(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonYellow Then
            ' The colour order red, yellow, green, blue, white, grey, black holds in both Mounting
            ' groups, with the emergency kind after black.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonYellow(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonGreen Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonGreen(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonBlue Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonBlue(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonWhite Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonWhite(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonGrey Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonGrey(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonBlack Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushButtonBlack(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevPushEmergency Then
            ' PushEmergency lacks the Button word that the seven coloured members carry, so a
            ' search on PanelDevPushButton does not reach it.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevPushEmergency(obj)

            '--
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I1P Then
            ' Only this group has pole-count forms of the rotary switches (0I in 1P, 2P and 3P,
            ' and III in 2P). Mounting2D has no rotary switch branches at all.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitch0I1P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I2P Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitch0I2P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I3P Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitch0I3P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0III Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitch0III(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitch0IIIIII(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchIII Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitchIII(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchIII2P Then
            ' III2P is the only pole-count form of III. Objects of the plain III kind go to the
            ' branch above.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitchIII2P(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchI0II Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitchI0II(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelRotarySwitchI0IIMaintained(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevLampRed Then
            ' Panel lamps have no grey or black form, even though the panel push buttons above do.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevLampRed(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevLampYellow Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevLampYellow(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevLampGreen Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevLampGreen(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevLampBlue Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevLampBlue(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_PanelDevLampWhite Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_PanelDevLampWhite(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT Then
            ' FieldDevSwitchLimitSPDT is the only field device kind in either Mounting group.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_FieldDevSwitchLimitSPDT(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_ActuatorMAT6T Then
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_ActuatorMAT6T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink Then
            ' ActuatorMATTerminalLink has no Wiring counterpart, only a Mounting2D one.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_ActuatorMATTerminalLink(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting_AccWireNut Then
            ' This group uses AccWireNut, while Mounting2D uses AccWireConn. They are different
            ' members with different routines.
            mdl_DataDrawInfo_Mounting.SetDrawInfo_Mounting_AccWireNut(obj)
            '--
            '======================================================================================================================

        ElseIf obj.Type = Enum_ObjType.Mounting2D_EnergyMetLN Then
            ' Mounting2D kinds run from here to End If and go to mdl_DataDrawInfo_Mounting2D. A
            ' member with the same suffix as a Mounting member is still a distinct value and never
            ' reaches the Mounting module.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_EnergyMetLN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_EnergyMetLLLN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_EnergyMetLLLN(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthArtificial Then
            ' Grounding here is EarthArtificial, EarthNatural and EarthTerminal5/10. The Mounting
            ' group instead has GroundingCross, GroundingRCColumn and GroundingTerminal5/10.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_GroundingEarthArtificial(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthNatural Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_GroundingEarthNatural(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthTerminal5 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_GroundingEarthTerminal5(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_GroundingEarthTerminal10 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_GroundingEarthTerminal10(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_CrossRefOut5T Then
            ' Cross references exist only in a 5T form. They take the place that power lines from
            ' 1T to 5T hold in the Mounting group.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_CrossRefOut5T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_CrossRefInc5T(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSPST Then
            ' The Mounting2D wall device run keeps the Mounting order. The differences are that
            ' Box504 and the 4M frame and cover forms are slotted in and there is no inview relay.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevSPST(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevDPST Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevDPST(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSPDT Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevSPDT(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevDPDT Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevDPDT(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevPushButton Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevPushButton(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevPushButtonInterlocked(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSwitch Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrontSwitch(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSwitchIO Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrontSwitchIO(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontPushButton Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrontPushButton(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontPushButtonInterlocked Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrontPushButtonInterlocked(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay1P2St1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevRelay1P2St1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay1P2St2 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevRelay1P2St2(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay2P4St1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevRelay2P4St1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevRelay2P4St2 Then
            ' No Mounting2D member matches Mounting_WallDevRelay2P4St2inview. An object of that
            ' kind is handled in the Mounting group and never reaches this module.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevRelay2P4St2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSocket1016A_L Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevSocketSchuko_F Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSocket1016A_L Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrontSocket1016A_L(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrontSocketSchuko_F Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrontSocketSchuko_F(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevLightBulb Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevLightBulb(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevJBox1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevJBox1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevBox503 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevBox503(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevBox504 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevBox504(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrame3M Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrame3M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevFrame4M Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevFrame4M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevCover3M Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevCover3M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevCover4M Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevCover4M(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_WallDevBlankPlate Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_WallDevBlankPlate(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M1P Then
            ' Each MCB name carries an xM count followed by a pole form. The same pole form
            ' appears at more than one count: 1PN at 1M and 2M, 2P at 1M and 2M, 3PN at 2M, 3M and
            ' 4M, and 4P at 2M, 3M and 4M. Each pair has its own routine.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB1M1P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M1PN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB1M1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M2P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB1M2P(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M1PN Then
            ' At 2M the forms are 1PN, 2P, 3PN and 4P; at 3M they are 3P, 3PN and 4P; at 4M only
            ' 3PN and 4P. Plain 1P appears only at 1M.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB2M1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M2P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB2M2P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M3PN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB2M3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M4P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB2M4P(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M3P Then
            ' 3P without N appears only at 3M. The other 3P forms in this run all carry N.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB3M3P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M3PN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB3M3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M4P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB3M4P(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB4M3PN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB4M3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevMCB4M4P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevMCB4M4P(obj)
            '--


        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB1M2P Then
            ' RCCB branches are 1M2P, 2M2P and 4M4P only.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevRCCB1M2P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB2M2P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevRCCB2M2P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB4M4P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevRCCB4M4P(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P Then
            ' FUSELBSD kinds pair each pole form with a fixed M count (1P and 1PN at 1M, 2P at 2M,
            ' 3P and 3PN at 3M, 4P at 4M).
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevFUSELBSD1M1P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevFUSELBSD1M1PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevFUSELBSD2M2P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevFUSELBSD3M3P(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevFUSELBSD3M3PN(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevFUSELBSD4M4P(obj)
            '--


        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC Then
            ' 3P1NO1NC and 3PTH1NO1NC are the only main contactor kinds in this group, since it
            ' has no modular contactors.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevIndContactor3P1NO1NC(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock Then
            ' IndContactorMecInterlock keeps its own routine here, unlike the three aux kinds
            ' below, which share one.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevIndContactorMecInterlock(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO _
            Or obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC _
            Or obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC Then
            ' Three aux kinds share the single routine DINDevIndContactorAux2P. If they are to
            ' look different, that routine has to read obj.Type itself. Or evaluates all three
            ' comparisons even after one matches, unlike OrElse, and the branch taken is the same.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevIndContactorAux2P(obj)


        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC Then
            ' Here 3PTH1NO1NC is tested after the shared aux branch, while in the Mounting group
            ' it sits next to 3P1NO1NC. With distinct values the position changes only how many
            ' comparisons run first.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevIndContactor3PTH1NO1NC(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRelayPlug2Change Then
            ' Only 2Change and 4Change relay plugs have branches in this group.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevRelayPlug2Change(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevRelayPlug4Change Then
            ' 4Change exists only in this group; there is no Mounting_DINDevRelayPlug4Change
            ' branch.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevRelayPlug4Change(obj)

            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerOnDelay1Mt2(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerOffDelay1Mt1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerOnOffDelay1Mt1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerOnOffDelay1Mt2(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerPulseOnRelay1Mt1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerStarDelta1Mt1(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerFlasherOn1Mt1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTimerFlasherOff1Mt1(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M Then
            ' TrafoMonoACAC4M is the only transformer kind in this group.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevTrafoMonoACAC4M(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevAccessRail1 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevAccessRail1(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevAccessRail2 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevAccessRail2(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevAccessRail3 Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevAccessRail3(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_DINDevAccessNeutralLink Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_DINDevAccessNeutralLink(obj)
            '--


        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonRed Then
            ' Unlike the Mounting group, no rotary switch run separates the push buttons from the
            ' lamps here, so the lamp branches follow the emergency branch directly.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonRed(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonYellow Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonYellow(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonGreen Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonGreen(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonBlue Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonBlue(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonWhite Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonWhite(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonGrey Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonGrey(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonBlack Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushButtonBlack(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevPushEmergency Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevPushEmergency(obj)

        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevLampRed Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevLampRed(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevLampYellow Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevLampYellow(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevLampGreen Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevLampGreen(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevLampBlue Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevLampBlue(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_PanelDevLampWhite Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_PanelDevLampWhite(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_FieldDevSwitchLimitSPDT(obj)
            '--
        ElseIf obj.Type = Enum_ObjType.Mounting2D_ActuatorMAT6T Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_ActuatorMAT6T(obj)
        ElseIf obj.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink Then
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_ActuatorMATTerminalLink(obj)
            '--

        ElseIf obj.Type = Enum_ObjType.Mounting2D_AccWireConn Then
            ' This is the last branch. Any kind not matched above, in any group, leaves this
            ' method without a routine being called.
            mdl_DataDrawInfo_Mounting2D.SetDrawInfo_Mounting2D_AccWireConn(obj)
            '--
        End If
    End Sub


End Module
