''' <summary>
''' Picks the one routine that builds the drawing geometry for obj, based only on obj.Type, and
''' returns as soon as a branch matches.
''' </summary>
Friend Module mdl_DataDrawNode

    ''' <summary>
    ''' nastavit drawnode pro jeden objekt
    ''' </summary>
    Public Sub SetDrawNode(obj As clsObject)

        '3-fázová 5-žilová přípojnice L (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemL Then _
            SetDrawNode_Wiring_SupplySystemL(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemN Then _
            SetDrawNode_Wiring_SupplySystemN(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice PE (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemPE Then _
            SetDrawNode_Wiring_SupplySystemPE(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice LN (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemLN Then _
            SetDrawNode_Wiring_SupplySystemLN(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice LNPE (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemLNPE Then _
            SetDrawNode_Wiring_SupplySystemLNPE(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice LLL (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemLLL Then _
            SetDrawNode_Wiring_SupplySystemLLL(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice LLLN (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemLLLN Then _
            SetDrawNode_Wiring_SupplySystemLLLN(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice LLLPE (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemLLLPE Then _
            SetDrawNode_Wiring_SupplySystemLLLPE(obj) : Exit Sub

        '3-fázová 5-žilová přípojnice LLLNPE (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SupplySystemLLLNPE Then _
            SetDrawNode_Wiring_SupplySystemLLLNPE(obj) : Exit Sub

        'Transformátor elektrické energie - jednofázový (Wiring)
        If obj.Type = Enum_ObjType.Wiring_EConvTrafoMono Then _
            SetDrawNode_Wiring_EConvTrafoMono(obj) : Exit Sub

        'Napájecí vedení - 1 vodič (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T Then _
            SetDrawNode_Wiring_PowerLineOutgoing1T(obj) : Exit Sub

        'Napájecí vedení - 2 vodiče (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T Then _
            SetDrawNode_Wiring_PowerLineOutgoing2T(obj) : Exit Sub

        'Napájecí vedení - 3 vodiče (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T Then _
            SetDrawNode_Wiring_PowerLineOutgoing3T(obj) : Exit Sub

        'Napájecí vedení - 4 vodiče (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T Then _
            SetDrawNode_Wiring_PowerLineOutgoing4T(obj) : Exit Sub

        'Napájecí vedení - 5 vodičů (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T Then _
            SetDrawNode_Wiring_PowerLineOutgoing5T(obj) : Exit Sub

        'Přívodní napájecí vedení - 1 vodič (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineIncoming1T Then _
            SetDrawNode_Wiring_PowerLineIncoming1T(obj) : Exit Sub

        'Přívodní napájecí vedení - 2 vodiče (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineIncoming2T Then _
            SetDrawNode_Wiring_PowerLineIncoming2T(obj) : Exit Sub

        'Přívodní napájecí vedení - 3 vodiče (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineIncoming3T Then _
            SetDrawNode_Wiring_PowerLineIncoming3T(obj) : Exit Sub

        'Přívodní napájecí vedení - 4 vodiče (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineIncoming4T Then _
            SetDrawNode_Wiring_PowerLineIncoming4T(obj) : Exit Sub

        'Přívodní napájecí vedení - 5 vodičů (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerLineIncoming5T Then _
            SetDrawNode_Wiring_PowerLineIncoming5T(obj) : Exit Sub

        '3-fázová přípojná zásuvka (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ConnectionEleOutlet Then _
            SetDrawNode_Wiring_ConnectionEleOutlet(obj) : Exit Sub

        'SPST/1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchSPST Then _
            SetDrawNode_Wiring_SwitchSPST(obj) : Exit Sub

        'DPST/2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchDPST Then _
            SetDrawNode_Wiring_SwitchDPST(obj) : Exit Sub

        'SPDT/1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchSPDT Then _
            SetDrawNode_Wiring_SwitchSPDT(obj) : Exit Sub

        'DPDT/2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchDPDT Then _
            SetDrawNode_Wiring_SwitchDPDT(obj) : Exit Sub

        'Dorazový spínač s pojistkou SPST-NO/1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchLimitSPSTNO Then _
            SetDrawNode_Wiring_SwitchLimitSPSTNO(obj) : Exit Sub

        'Dorazový spínač s pojistkou SPST-NC/1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchLimitSPSTNC Then _
            SetDrawNode_Wiring_SwitchLimitSPSTNC(obj) : Exit Sub

        'Dorazový spínač s pojistkou SPDT/1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SwitchLimitSPDT Then _
            SetDrawNode_Wiring_SwitchLimitSPDT(obj) : Exit Sub

        'Paketový spínač se 2 polohami 0-I s areteřem a samočinným návratem do polohy 0 (Wiring)
        If obj.Type = Enum_ObjType.Wiring_RotarySwitch0I Then _
            SetDrawNode_Wiring_RotarySwitch0I(obj) : Exit Sub

        'Paketový spínač se 4 polohami 0-III s areteřem a samočinným návratem do polohy 0 (Wiring)
        If obj.Type = Enum_ObjType.Wiring_RotarySwitch0III Then _
            SetDrawNode_Wiring_RotarySwitch0III(obj) : Exit Sub

        'Paketový spínač 3 krát se 4 polohami 0-III s areteřem a samočinným návratem do polohy 0 (Wiring)
        If obj.Type = Enum_ObjType.Wiring_RotarySwitch0IIIIII Then _
            SetDrawNode_Wiring_RotarySwitch0IIIIII(obj) : Exit Sub

        'Paketový spínač se 3 polohami "////0\\\\\" (Wiring)
        If obj.Type = Enum_ObjType.Wiring_RotarySwitchIII Then _
            SetDrawNode_Wiring_RotarySwitchIII(obj) : Exit Sub

        'Paketový spínač se 3 polohami I-0-II s areteřem a samočinným návratem do polohy 0 (Wiring)
        If obj.Type = Enum_ObjType.Wiring_RotarySwitchI0II Then _
            SetDrawNode_Wiring_RotarySwitchI0II(obj) : Exit Sub

        'Paketový spínač se 3 polohami I-0-II s areteřem (Wiring)
        If obj.Type = Enum_ObjType.Wiring_RotarySwitchI0IIMaintained Then _
            SetDrawNode_Wiring_RotarySwitchI0IIMaintained(obj) : Exit Sub

        'Tlačítko bez aretace - spínací "normally open" (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PushButtonNO Then _
            SetDrawNode_Wiring_PushButtonNO(obj) : Exit Sub

        'Tlačítko bez aretace - rozpínací "normally closed" (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PushButtonNC Then _
            SetDrawNode_Wiring_PushButtonNC(obj) : Exit Sub

        'Houbové tlačítko s aretací - rozpínací "normally closed" (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch Then _
            SetDrawNode_Wiring_PushButtonNCMushroomTwistLatch(obj) : Exit Sub

        'Pomocné cívky relé - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilStandard Then _
            SetDrawNode_Wiring_CoilStandard(obj) : Exit Sub

        'Mechanicky zpožděná (aretovaná) cívka relé - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilLatchedMechanical Then _
            SetDrawNode_Wiring_CoilLatchedMechanical(obj) : Exit Sub

        'Magneticky zpožděná (aretovaná) cívka relé - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 Then _
            SetDrawNode_Wiring_CoilLatchedMagnetic1(obj) : Exit Sub

        'Magneticky zpožděná (aretovaná) cívka relé - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 Then _
            SetDrawNode_Wiring_CoilLatchedMagnetic2(obj) : Exit Sub

        'Cívka s nastavitelnou prodlevou při sepnutí - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilOnDelay Then _
            SetDrawNode_Wiring_CoilOnDelay(obj) : Exit Sub

        'Cívka s nastavitelnou prodlevou při rozepnutí - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilOffDelay Then _
            SetDrawNode_Wiring_CoilOffDelay(obj) : Exit Sub

        'Cívka s nastavitelnou prodlevou při sepnutí i rozepnutí - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilOnOffDelay Then _
            SetDrawNode_Wiring_CoilOnOffDelay(obj) : Exit Sub

        'Cívka časovaného relé - intermittent - stykačový tvar (Wiring)
        If obj.Type = Enum_ObjType.Wiring_CoilIntermittent Then _
            SetDrawNode_Wiring_CoilIntermittent(obj) : Exit Sub

        'Primární pomocný kontakt spínací "normally open" plně mechanický (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNO Then _
            SetDrawNode_Wiring_AuxContactNO(obj) : Exit Sub

        'Primární pomocný kontakt rozpínací "normally closed" plně mechanický (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNC Then _
            SetDrawNode_Wiring_AuxContactNC(obj) : Exit Sub

        'Primární pomocný kontakt přepínací plně mechanický (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactChangeover Then _
            SetDrawNode_Wiring_AuxContactChangeover(obj) : Exit Sub

        'Primární pomocný kontakt spínací "normally open" s nastavitelnou prodlevou sepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNOOnDelay Then _
            SetDrawNode_Wiring_AuxContactNOOnDelay(obj) : Exit Sub

        'Primární pomocný kontakt rozpínací "normally closed" s nastavitelnou prodlevou rozepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNCOnDelay Then _
            SetDrawNode_Wiring_AuxContactNCOnDelay(obj) : Exit Sub

        'Primární pomocný kontakt přepínací s nastavitelnou prodlevou sepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnDelay Then _
            SetDrawNode_Wiring_AuxContactChangeoverOnDelay(obj) : Exit Sub

        'Primární pomocný kontakt spínací "normally open" s nastavitelnou prodlevou rozepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNOOffDelay Then _
            SetDrawNode_Wiring_AuxContactNOOffDelay(obj) : Exit Sub

        'Primární pomocný kontakt rozpínací "normally closed" s nastavitelnou prodlevou sepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNCOffDelay Then _
            SetDrawNode_Wiring_AuxContactNCOffDelay(obj) : Exit Sub

        'Primární pomocný kontakt přepínací s nastavitelnou prodlevou rozepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOffDelay Then _
            SetDrawNode_Wiring_AuxContactChangeoverOffDelay(obj) : Exit Sub

        'Primární pomocný kontakt spínací "normally open" s nastavitelnou prodlevou sepnutí i rozepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNOOnOffDelay Then _
            SetDrawNode_Wiring_AuxContactNOOnOffDelay(obj) : Exit Sub

        'Primární pomocný kontakt rozpínací "normally closed" s nastavitelnou prodlevou sepnutí i rozepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNCOnOffDelay Then _
            SetDrawNode_Wiring_AuxContactNCOnOffDelay(obj) : Exit Sub

        'Primární pomocný kontakt přepínací s nastavitelnou prodlevou sepnutí i rozepnutí (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay Then _
            SetDrawNode_Wiring_AuxContactChangeoverOnOffDelay(obj) : Exit Sub

        'Primární pomocný kontakt spínací "normally open" teplotní relé (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNOThermal Then _
            SetDrawNode_Wiring_AuxContactNOThermal(obj) : Exit Sub

        'Primární pomocný kontakt rozpínací "normally closed" teplotní relé (Wiring)
        If obj.Type = Enum_ObjType.Wiring_AuxContactNCThermal Then _
            SetDrawNode_Wiring_AuxContactNCThermal(obj) : Exit Sub

        'Hlavní kontakt stykače silové 2-pólový (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerContact2P Then _
            SetDrawNode_Wiring_PowerContact2P(obj) : Exit Sub

        'Hlavní kontakt stykače silové 3-pólový (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerContact3P Then _
            SetDrawNode_Wiring_PowerContact3P(obj) : Exit Sub

        'Hlavní kontakt stykače silové 4-pólový (Wiring)
        If obj.Type = Enum_ObjType.Wiring_PowerContact4P Then _
            SetDrawNode_Wiring_PowerContact4P(obj) : Exit Sub

        'Ruční odpojovač 1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc1P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDisc1P(obj) : Exit Sub

        'Ruční odpojovač 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc2P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDisc2P(obj) : Exit Sub

        'Ruční odpojovač 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc3P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDisc3P(obj) : Exit Sub

        'Ruční odpojovač 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc4P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDisc4P(obj) : Exit Sub

        'Ruční odpojovač 1P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc1PNT Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDisc1PNT(obj) : Exit Sub

        'Ruční odpojovač 3P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDisc3PNT Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDisc3PNT(obj) : Exit Sub

        'Odpínatelný zatěžovací odpojovač 1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker1P(obj) : Exit Sub

        'Odpínatelný zatěžovací odpojovač 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker2P(obj) : Exit Sub

        'Odpínatelný zatěžovací odpojovač 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker3P(obj) : Exit Sub

        'Odpínatelný zatěžovací odpojovač 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker4P(obj) : Exit Sub

        'Odpínatelný zatěžovací odpojovač 1P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker1PNT(obj) : Exit Sub

        'Odpínatelný zatěžovací odpojovač 3P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker3PNT(obj) : Exit Sub

        'Odpínatelný pojistkový odpojovač 1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse1P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse1P(obj) : Exit Sub

        'Odpínatelný pojistkový odpojovač 1P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse1PN(obj) : Exit Sub

        'Odpínatelný pojistkový odpojovač 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse2P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse2P(obj) : Exit Sub

        'Odpínatelný pojistkový odpojovač 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse3P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse3P(obj) : Exit Sub

        'Odpínatelný pojistkový odpojovač 3P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse3PN(obj) : Exit Sub

        'Odpínatelný pojistkový odpojovač 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuse4P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse4P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker1P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 1P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker1PN(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker2P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker3P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 3P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker3PN(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P Then _
            SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker4P(obj) : Exit Sub

        'proudový chránič 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P Then _
            SetDrawNode_Wiring_ResidualCurrentCircuitBreaker2P(obj) : Exit Sub

        'proudový chránič 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P Then _
            SetDrawNode_Wiring_ResidualCurrentCircuitBreaker4P(obj) : Exit Sub

        'jistič modulární MCB 1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker1P Then _
            SetDrawNode_Wiring_MiniatureCircuitBreaker1P(obj) : Exit Sub

        'jistič modulární MCB 1P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN Then _
            SetDrawNode_Wiring_MiniatureCircuitBreaker1PN(obj) : Exit Sub

        'jistič modulární MCB 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker2P Then _
            SetDrawNode_Wiring_MiniatureCircuitBreaker2P(obj) : Exit Sub

        'jistič modulární MCB 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker3P Then _
            SetDrawNode_Wiring_MiniatureCircuitBreaker3P(obj) : Exit Sub

        'jistič modulární MCB 3P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN Then _
            SetDrawNode_Wiring_MiniatureCircuitBreaker3PN(obj) : Exit Sub

        'jistič modulární MCB 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_MiniatureCircuitBreaker4P Then _
            SetDrawNode_Wiring_MiniatureCircuitBreaker4P(obj) : Exit Sub

        'Ochranná pojistka 1P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionFuse1P Then _
            SetDrawNode_Wiring_ProtectionFuse1P(obj) : Exit Sub

        'Ochranná pojistka 1P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionFuse1PN Then _
            SetDrawNode_Wiring_ProtectionFuse1PN(obj) : Exit Sub

        'Ochranná pojistka 2P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionFuse2P Then _
            SetDrawNode_Wiring_ProtectionFuse2P(obj) : Exit Sub

        'Ochranná pojistka 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionFuse3P Then _
            SetDrawNode_Wiring_ProtectionFuse3P(obj) : Exit Sub

        'Ochranná pojistka 3P+N (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionFuse3PN Then _
            SetDrawNode_Wiring_ProtectionFuse3PN(obj) : Exit Sub

        'Ochranná pojistka 4P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionFuse4P Then _
            SetDrawNode_Wiring_ProtectionFuse4P(obj) : Exit Sub

        'Tepelné relé přetížení 3P (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ProtectionThermalRelay3P Then _
            SetDrawNode_Wiring_ProtectionThermalRelay3P(obj) : Exit Sub

        'Elektromotorický pohon třícestný (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ActuatorMAT3T Then _
            SetDrawNode_Wiring_ActuatorMAT3T(obj) : Exit Sub

        'Elektromotorický pohon šestřičestný (Wiring)
        If obj.Type = Enum_ObjType.Wiring_ActuatorMAT6T Then _
            SetDrawNode_Wiring_ActuatorMAT6T(obj) : Exit Sub

        'Pilotní svítidlo (Wiring)
        If obj.Type = Enum_ObjType.Wiring_SignalingLampRed OrElse
           obj.Type = Enum_ObjType.Wiring_SignalingLampYellow OrElse
           obj.Type = Enum_ObjType.Wiring_SignalingLampGreen OrElse
           obj.Type = Enum_ObjType.Wiring_SignalingLampBlue OrElse
           obj.Type = Enum_ObjType.Wiring_SignalingLampWhite Then _
           SetDrawNode_Wiring_SignalingLamp(obj) : Exit Sub


        'Jednofázový elektroměr učitý pro přímé a nepřímé měření (Mounting)
        If obj.Type = Enum_ObjType.Mounting_EnergyMetLN Then _
            SetDrawNode_Mounting_EnergyMetLN(obj) : Exit Sub

        'Třífázový elektroměr um2ístěný pro přímé měření, pevný vodi6 (Mounting)
        If obj.Type = Enum_ObjType.Mounting_EnergyMetLLLN Then _
            SetDrawNode_Mounting_EnergyMetLLLN(obj) : Exit Sub

        'Vnější zemnícícross, mrížka nebo Hdrátko (Mounting)
        If obj.Type = Enum_ObjType.Mounting_GroundingCross Then _
            SetDrawNode_Mounting_GroundingCross(obj) : Exit Sub

        'zemnící tyč RC20 (Mounting)
        If obj.Type = Enum_ObjType.Mounting_GroundingRCColumn Then _
            SetDrawNode_Mounting_GroundingRCColumn(obj) : Exit Sub

        'Vnější zemnící svorka 5-8mm (Mounting)
        If obj.Type = Enum_ObjType.Mounting_GroundingTerminal5 Then _
            SetDrawNode_Mounting_GroundingTerminal5(obj) : Exit Sub

        'Vnější zemnící svorka 9-16mm (Mounting)
        If obj.Type = Enum_ObjType.Mounting_GroundingTerminal10 Then _
            SetDrawNode_Mounting_GroundingTerminal10(obj) : Exit Sub

        'Napájecí vedení - 1 vodič (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T Then _
            SetDrawNode_Mounting_PowerLineOutgoing1T(obj) : Exit Sub

        'Napájecí vedení - 2 vodiče (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T Then _
            SetDrawNode_Mounting_PowerLineOutgoing2T(obj) : Exit Sub

        'Napájecí vedení - 3 vodiče (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T Then _
            SetDrawNode_Mounting_PowerLineOutgoing3T(obj) : Exit Sub

        'Napájecí vedení - 4 vodiče (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T Then _
            SetDrawNode_Mounting_PowerLineOutgoing4T(obj) : Exit Sub

        'Napájecí vedení - 5 vodičů (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T Then _
            SetDrawNode_Mounting_PowerLineOutgoing5T(obj) : Exit Sub

        'Přívodní napájecí vedení - 1 vodič (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineIncoming1T Then _
            SetDrawNode_Mounting_PowerLineIncoming1T(obj) : Exit Sub

        'Přívodní napájecí vedení - 2 vodiče (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineIncoming2T Then _
            SetDrawNode_Mounting_PowerLineIncoming2T(obj) : Exit Sub

        'Přívodní napájecí vedení - 3 vodiče (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineIncoming3T Then _
            SetDrawNode_Mounting_PowerLineIncoming3T(obj) : Exit Sub

        'Přívodní napájecí vedení - 4 vodiče (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineIncoming4T Then _
            SetDrawNode_Mounting_PowerLineIncoming4T(obj) : Exit Sub

        'Přívodní napájecí vedení - 5 vodičů (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PowerLineIncoming5T Then _
            SetDrawNode_Mounting_PowerLineIncoming5T(obj) : Exit Sub

        'Vestavné přepínače SPST/1P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevSPST Then _
            SetDrawNode_Mounting_WallDevSPST(obj) : Exit Sub

        'Vestavné přepínače DPST/2P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevDPST Then _
            SetDrawNode_Mounting_WallDevDPST(obj) : Exit Sub

        'Vestavné přepínače SPDT/1P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevSPDT Then _
            SetDrawNode_Mounting_WallDevSPDT(obj) : Exit Sub

        'Vestavné přepínače DPDT/2P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevDPDT Then _
            SetDrawNode_Mounting_WallDevDPDT(obj) : Exit Sub

        'Vestavné tlačítko "normally open" (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevPushButton Then _
            SetDrawNode_Mounting_WallDevPushButton(obj) : Exit Sub

        'Vestavné dvojčinné tlačítko "normally open/closed", oba kontakty spřaženy proti sobě (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevPushButtonInterlocked Then _
            SetDrawNode_Mounting_WallDevPushButtonInterlocked(obj) : Exit Sub

        'Vestavné relé 1-pólové dvoupolohové 1 prohozené ovládání (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevRelay1P2St1 Then _
            SetDrawNode_Mounting_WallDevRelay1P2St1(obj) : Exit Sub

        'Vestavné relé 1-pólové dvoupolohové 2 prohozené ovládání (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevRelay1P2St2 Then _
            SetDrawNode_Mounting_WallDevRelay1P2St2(obj) : Exit Sub

        'Vestavné relé 2-pólové dvoupolohové 1 prohozené ovládání (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St1 Then _
            SetDrawNode_Mounting_WallDevRelay2P4St1(obj) : Exit Sub

        ' Two enum members, Mounting_WallDevRelay2P4St2 and Mounting_WallDevRelay2P4St2inview, go
        ' to the same builder, so any change to SetDrawNode_Mounting_WallDevRelay2P4St2 affects
        ' both.
        If obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St2 OrElse
            obj.Type = Enum_ObjType.Mounting_WallDevRelay2P4St2inview Then _
            SetDrawNode_Mounting_WallDevRelay2P4St2(obj) : Exit Sub

        'Vestavná zásuvka 10/16A typu 'L' (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevSocket1016A_L Then _
            SetDrawNode_Mounting_WallDevSocket1016A_L(obj) : Exit Sub

        'Vestavná zásuvka typu 'Schuko CEE7/4 s bavoraky F' (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevSocketSchuko_F Then _
            SetDrawNode_Mounting_WallDevSocketSchuko_F(obj) : Exit Sub

        'Vestavné žárovky - zásuvkové (Mounting)
        If obj.Type = Enum_ObjType.Mounting_WallDevLightBulb Then _
            SetDrawNode_Mounting_WallDevLightBulb(obj) : Exit Sub

        'Páčkové přepínače SPST/1P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevLever1M Then _
            SetDrawNode_Mounting_DINDevLever1M(obj) : Exit Sub

        'Páčkové přepínače SPST/1P-Z (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevLever1MCompact Then _
            SetDrawNode_Mounting_DINDevLever1MCompact(obj) : Exit Sub

        'Páčkové přepínače DPST/2P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevLever2M Then _
            SetDrawNode_Mounting_DINDevLever2M(obj) : Exit Sub

        'Páčkové přepínače SPDT/3P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevLever3M Then _
            SetDrawNode_Mounting_DINDevLever3M(obj) : Exit Sub

        'Páčkové přepínače SPDT/3P-Z (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevLever3MCompact Then _
            SetDrawNode_Mounting_DINDevLever3MCompact(obj) : Exit Sub

        'Páčkové přepínače DPDT/4P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevLever4M Then _
            SetDrawNode_Mounting_DINDevLever4M(obj) : Exit Sub

        'proudový chránič 1P+N (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRCCB1MCompact Then _
            SetDrawNode_Mounting_DINDevRCCB1MCompact(obj) : Exit Sub

        'proudový chránič 2P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRCCB2M Then _
            SetDrawNode_Mounting_DINDevRCCB2M(obj) : Exit Sub

        'proudový chránič 4P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRCCB4M Then _
            SetDrawNode_Mounting_DINDevRCCB4M(obj) : Exit Sub

        'odpínatelná pojistková patice Pg9 1P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc1M Then _
            SetDrawNode_Mounting_DINDevFuseSDisc1M(obj) : Exit Sub

        'Odpínatelná pojistková patice 10.3x38mm 1P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact Then _
            SetDrawNode_Mounting_DINDevFuseSDisc1MCompact(obj) : Exit Sub

        'odpínatelná pojistková patice Pg9 2P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc2M Then _
            SetDrawNode_Mounting_DINDevFuseSDisc2M(obj) : Exit Sub

        'odpínatelná pojistková patice Pg9 3P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc3M Then _
            SetDrawNode_Mounting_DINDevFuseSDisc3M(obj) : Exit Sub

        'Odpínatelná pojistková patice 10.3x38mm 3P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact Then _
            SetDrawNode_Mounting_DINDevFuseSDisc3MCompact(obj) : Exit Sub

        'odpínatelná pojistková patice Pg9 4P (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevFuseSDisc4M Then _
            SetDrawNode_Mounting_DINDevFuseSDisc4M(obj) : Exit Sub

        'instalační stykač modulární 2 make 0 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P2NO Then _
            SetDrawNode_Mounting_DINDevContactorMod2P2NO(obj) : Exit Sub

        'instalační stykač modulární 1 make 1 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC Then _
            SetDrawNode_Mounting_DINDevContactorMod2P1NO1NC(obj) : Exit Sub

        'instalační stykač modulární 0 make 2 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod2P2NC Then _
            SetDrawNode_Mounting_DINDevContactorMod2P2NC(obj) : Exit Sub

        'instalační stykač modulární 4 make 0 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P4NO Then _
            SetDrawNode_Mounting_DINDevContactorMod4P4NO(obj) : Exit Sub

        'instalační stykač modulární 3 make 1 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC Then _
            SetDrawNode_Mounting_DINDevContactorMod4P3NO1NC(obj) : Exit Sub

        'instalační stykač modulární 2 make 2 breaks (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC Then _
            SetDrawNode_Mounting_DINDevContactorMod4P2NO2NC(obj) : Exit Sub

        'instalační stykač modulární 0 make 4 breaks (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorMod4P4NC Then _
            SetDrawNode_Mounting_DINDevContactorMod4P4NC(obj) : Exit Sub

        'instalační stykač modulární pomocný 2 make 0 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux2NO Then _
            SetDrawNode_Mounting_DINDevContactorModAux2NO(obj) : Exit Sub

        'instalační stykač modulární pomocný 1 make 1 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC Then _
            SetDrawNode_Mounting_DINDevContactorModAux1NO1NC(obj) : Exit Sub

        'instalační stykač modulární pomocný 0 make 2 break (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorModAux2NC Then _
            SetDrawNode_Mounting_DINDevContactorModAux2NC(obj) : Exit Sub

        'Průmyslový stykač 3P+1NO+1NC (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC Then _
            SetDrawNode_Mounting_DINDevContactorInd3P1NO1NC(obj) : Exit Sub

        'Průmyslový stykač 3P+1NO+1NC (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC Then _
            SetDrawNode_Mounting_DINDevContactorInd3PTH1NO1NC(obj) : Exit Sub

        'Průmyslový stykač pomocný 2NO (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NO Then _
            SetDrawNode_Mounting_DINDevContactorIndAux2NO(obj) : Exit Sub

        'Průmyslový stykač pomocný 1NO+1NC (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC Then _
            SetDrawNode_Mounting_DINDevContactorIndAux1NO1NC(obj) : Exit Sub

        'Průmyslový stykač pomocný 2NC (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NC Then _
            SetDrawNode_Mounting_DINDevContactorIndAux2NC(obj) : Exit Sub

        'Průmyslový stykač pomocný 2NO2NC (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC Then _
            SetDrawNode_Mounting_DINDevContactorIndAux2NO2NC(obj) : Exit Sub

        'Průmyslové relé plug-in 1 prohozený kontakt (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug1Change Then _
            SetDrawNode_Mounting_DINDevRelayPlug1Change(obj) : Exit Sub

        'Průmyslové relé plug-in 2 prohozené kontakty (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug2Change Then _
            SetDrawNode_Mounting_DINDevRelayPlug2Change(obj) : Exit Sub

        'Průmyslové relé plug-in 1 prohozený kontakt (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch Then _
            SetDrawNode_Mounting_DINDevRelayPlug1ChangeLatch(obj) : Exit Sub

        'Průmyslové relé plug-in 2 prohozené kontakty (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch Then _
            SetDrawNode_Mounting_DINDevRelayPlug2ChangeLatch(obj) : Exit Sub

        'Časové relé plug-in SPST -- zpoždění při sepnutí (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerOnDelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in -- zpoždění při sepnutí (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2 Then _
            SetDrawNode_Mounting_DINDevTimerOnDelay1Mt2(obj) : Exit Sub

        'Časové relé plug-in SPST -- zpoždění při rozepnutí (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerOffDelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in SPST -- zpoždění při sepnutí i rozepnutí (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerOnOffDelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in -- zpoždění při sepnutí i rozepnutí (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2 Then _
            SetDrawNode_Mounting_DINDevTimerOnOffDelay1Mt2(obj) : Exit Sub

        'Časové relé plug-in SPST -- Sepne puls (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerPulseOnRelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in DPST -- Hvězda-trojúhelník (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerStarDelta1Mt1(obj) : Exit Sub

        'Časové relé plug-in SPST -- Nastavitelné blikání - Začíná v 0N (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerFlasherOn1Mt1(obj) : Exit Sub

        'Časové relé plug-in SPST -- Nastavitelné blikání - Začíná v 0F (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1 Then _
            SetDrawNode_Mounting_DINDevTimerFlasherOff1Mt1(obj) : Exit Sub

        'transformátor monofázový instalační 4M přísuvný (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevTrafoMono4M Then _
            SetDrawNode_Mounting_DINDevTrafoMono4M(obj) : Exit Sub

        'Nulový vodič - můstek instalační modulární (Mounting)
        If obj.Type = Enum_ObjType.Mounting_DINDevAccessNeutralLink Then _
            SetDrawNode_Mounting_DINDevAccessNeutralLink(obj) : Exit Sub

        'Rozvaděčové tlačítko - průřez normálně otevřené různých barev (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonRed OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonYellow OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonGreen OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonBlue OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonWhite OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonGrey OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevPushButtonBlack Then _
           SetDrawNode_Mounting_PanelDevPushButton(obj) : Exit Sub

        'Rozvaděčové tlačítko - Houbové (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelDevPushEmergency Then _
            SetDrawNode_Mounting_PanelDevPushEmergency(obj) : Exit Sub

        'Rozvaděčový paketový areteřový spínač 0 - Ι (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I1P Then _
            SetDrawNode_Mounting_PanelRotarySwitch0I1P(obj) : Exit Sub

        'Rozvaděčový paketový spínač se 2 polohami 0-I (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I2P Then _
            SetDrawNode_Mounting_PanelRotarySwitch0I2P(obj) : Exit Sub

        ' The 3P form of the 0-I panel rotary switch has its own enum member and builder, separate
        ' from the 1P and 2P branches just above. The pole count is chosen by the type, not passed
        ' as a parameter.
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0I3P Then _
            SetDrawNode_Mounting_PanelRotarySwitch0I3P(obj) : Exit Sub

        ' The 0-III panel rotary switch is matched only by its Mounting member.
        ' Wiring_RotarySwitch0III is a separate member handled much earlier with its own builder,
        ' so a schematic object never reaches this mounting routine.
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0III Then _
            SetDrawNode_Mounting_PanelRotarySwitch0III(obj) : Exit Sub

        ' The 0IIIIII panel rotary switch is paired with its own builder, just as
        ' Wiring_RotarySwitch0IIIIII is in the Wiring group. The two view builders are separate
        ' routines, so changing one does not change the other.
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII Then _
            SetDrawNode_Mounting_PanelRotarySwitch0IIIIII(obj) : Exit Sub

        ' The III and III2P panel rotary switches are two distinct members with two distinct
        ' builders. The plain III branch does not cover the 2P form.
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchIII Then _
            SetDrawNode_Mounting_PanelRotarySwitchIII(obj) : Exit Sub

        ' III2P has a branch of its own. If it were removed, that type would fall through to the
        ' end and get no drawnode, instead of falling back to the III builder.
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchIII2P Then _
            SetDrawNode_Mounting_PanelRotarySwitchIII2P(obj) : Exit Sub

        'Rozvaděčový paketový spínač se 3 polohami I-0-II (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchI0II Then _
            SetDrawNode_Mounting_PanelRotarySwitchI0II(obj) : Exit Sub

        'Rozvaděčový paketový spínač se 3 polohami I-0-II s aretací (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained Then _
            SetDrawNode_Mounting_PanelRotarySwitchI0IIMaintained(obj) : Exit Sub

        'Rozvaděčové svítidlo - průřez čočkou různých barev (Mounting)
        If obj.Type = Enum_ObjType.Mounting_PanelDevLampRed OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevLampYellow OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevLampGreen OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevLampBlue OrElse
           obj.Type = Enum_ObjType.Mounting_PanelDevLampWhite Then _
           SetDrawNode_Mounting_PanelDevLamp(obj) : Exit Sub

        'Koncové spínače s jistící pojistkou spínací "changeover" (Mounting)
        If obj.Type = Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT Then _
            SetDrawNode_Mounting_FieldDevSwitchLimitSPDT(obj) : Exit Sub

        'motoricky provozovaný pohon - šestičestný (Mounting)
        If obj.Type = Enum_ObjType.Mounting_ActuatorMAT6T Then _
            SetDrawNode_Mounting_ActuatorMAT6T(obj) : Exit Sub

        'Zkušební spojka pro motoricky poháněný pohon 3PST (Mounting)
        If obj.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink Then _
            SetDrawNode_Mounting_ActuatorMATTerminalLink(obj) : Exit Sub

        'Specifický dodatek: Odizolovací svorka (Mounting)
        If obj.Type = Enum_ObjType.Mounting_AccWireNut Then _
            SetDrawNode_Mounting_AccWireNut(obj) : Exit Sub

        'Jednofázový elektroměr učitý pro přímé a nepřímé měření (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_EnergyMetLN Then _
            SetDrawNode_Mounting2D_EnergyMetLN(obj) : Exit Sub

        'Třífázový elektroměr um2ístěný pro přímé měření, pevný vodi6 (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_EnergyMetLLLN Then _
            SetDrawNode_Mounting2D_EnergyMetLLLN(obj) : Exit Sub

        'Zemnící elektroda plošná nebo hloubková (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_GroundingEarthArtificial Then _
            SetDrawNode_Mounting2D_GroundingEarthArtificial(obj) : Exit Sub

        'Zemnič tvaru K (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_GroundingEarthNatural Then _
            SetDrawNode_Mounting2D_GroundingEarthNatural(obj) : Exit Sub

        'Vnější zemnící svorka 5-8mm (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_GroundingEarthTerminal5 Then _
            SetDrawNode_Mounting2D_GroundingEarthTerminal5(obj) : Exit Sub

        'Vnější zemnící svorka 9-16mm (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_GroundingEarthTerminal10 Then _
            SetDrawNode_Mounting2D_GroundingEarthTerminal10(obj) : Exit Sub


        'Odkaz - kabely, isoláty 5T (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_CrossRefOut5T Then _
            SetDrawNode_Mounting2D_CrossRefOut5T(obj) : Exit Sub

        'Odkaz kabelu vstupujícího (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then _
            SetDrawNode_Mounting2D_CrossRefInc5T(obj) : Exit Sub

        'Vestavné přepínače SPST/1P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevSPST Then _
            SetDrawNode_Mounting2D_WallDevSPST(obj) : Exit Sub

        'Vestavné přepínače DPST/2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevDPST Then _
            SetDrawNode_Mounting2D_WallDevDPST(obj) : Exit Sub

        'Vestavné přepínače SPDT/1P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevSPDT Then _
            SetDrawNode_Mounting2D_WallDevSPDT(obj) : Exit Sub

        'Vestavné přepínače DPDT/2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevDPDT Then _
            SetDrawNode_Mounting2D_WallDevDPDT(obj) : Exit Sub

        'Vestavné tlačítko "normally open" (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevPushButton Then _
            SetDrawNode_Mounting2D_WallDevPushButton(obj) : Exit Sub

        'Vestavné dvojčinné tlačítko "normally open/closed", oba kontakty spřaženy proti sobě (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked Then _
            SetDrawNode_Mounting2D_WallDevPushButtonInterlocked(obj) : Exit Sub

        'Vestavné relé 1-pólové dvoupolohové 1 (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevRelay1P2St1 Then _
            SetDrawNode_Mounting2D_WallDevRelay1P2St1(obj) : Exit Sub

        'Vestavné relé 1-pólové dvoupolohové 2 (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevRelay1P2St2 Then _
            SetDrawNode_Mounting2D_WallDevRelay1P2St2(obj) : Exit Sub

        'Vestavné relé 2-pólové dvoupolohové 1 (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevRelay2P4St1 Then _
            SetDrawNode_Mounting2D_WallDevRelay2P4St1(obj) : Exit Sub

        'Vestavné relé 2-pólové dvoupolohové 2 (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevRelay2P4St2 Then _
            SetDrawNode_Mounting2D_WallDevRelay2P4St2(obj) : Exit Sub

        'Vestavná zásuvka 10/16A typu 'L' (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevSocket1016A_L Then _
            SetDrawNode_Mounting2D_WallDevSocket1016A_L(obj) : Exit Sub

        'Vestavná zásuvka typu 'Schuko CEE7/4 s bavoraky F' (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevSocketSchuko_F Then _
            SetDrawNode_Mounting2D_WallDevSocketSchuko_F(obj) : Exit Sub

        'Vestavné žárovky - zásuvkové (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_WallDevLightBulb Then _
            SetDrawNode_Mounting2D_WallDevLightBulb(obj) : Exit Sub

        'jistič modulární MCB 1P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M1P Then _
            SetDrawNode_Mounting2D_DINDevMCB1M1P(obj) : Exit Sub

        'jistič modulární MCB 1P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M1PN Then _
            SetDrawNode_Mounting2D_DINDevMCB1M1PN(obj) : Exit Sub

        'jistič modulární MCB 2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB1M2P Then _
            SetDrawNode_Mounting2D_DINDevMCB1M2P(obj) : Exit Sub

        'jistič modulární MCB 1P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M1PN Then _
            SetDrawNode_Mounting2D_DINDevMCB2M1PN(obj) : Exit Sub

        'jistič modulární MCB 2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M2P Then _
            SetDrawNode_Mounting2D_DINDevMCB2M2P(obj) : Exit Sub

        'jistič modulární MCB 3P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M3PN Then _
            SetDrawNode_Mounting2D_DINDevMCB2M3PN(obj) : Exit Sub

        'jistič modulární MCB 4P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB2M4P Then _
            SetDrawNode_Mounting2D_DINDevMCB2M4P(obj) : Exit Sub

        'jistič modulární MCB 3P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M3P Then _
            SetDrawNode_Mounting2D_DINDevMCB3M3P(obj) : Exit Sub

        'jistič modulární MCB 3P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M3PN Then _
            SetDrawNode_Mounting2D_DINDevMCB3M3PN(obj) : Exit Sub

        'jistič modulární MCB 4P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB3M4P Then _
            SetDrawNode_Mounting2D_DINDevMCB3M4P(obj) : Exit Sub

        'jistič modulární MCB 3P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB4M3PN Then _
            SetDrawNode_Mounting2D_DINDevMCB4M3PN(obj) : Exit Sub

        'jistič modulární MCB 4P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevMCB4M4P Then _
            SetDrawNode_Mounting2D_DINDevMCB4M4P(obj) : Exit Sub

        'proudový chránič 2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB1M2P Then _
            SetDrawNode_Mounting2D_DINDevRCCB1M2P(obj) : Exit Sub

        'proudový chránič 2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB2M2P Then _
            SetDrawNode_Mounting2D_DINDevRCCB2M2P(obj) : Exit Sub

        'proudový chránič 4P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevRCCB4M4P Then _
            SetDrawNode_Mounting2D_DINDevRCCB4M4P(obj) : Exit Sub


        'Odpínatelný pojistkový zatěžovací odpojovač 1P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P Then _
            SetDrawNode_Mounting2D_DINDevFUSELBSD1M1P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 1P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN Then _
            SetDrawNode_Mounting2D_DINDevFUSELBSD1M1PN(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 2P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P Then _
            SetDrawNode_Mounting2D_DINDevFUSELBSD2M2P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 3P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P Then _
            SetDrawNode_Mounting2D_DINDevFUSELBSD3M3P(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 3P+N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN Then _
            SetDrawNode_Mounting2D_DINDevFUSELBSD3M3PN(obj) : Exit Sub

        'Odpínatelný pojistkový zatěžovací odpojovač 4P (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P Then _
            SetDrawNode_Mounting2D_DINDevFUSELBSD4M4P(obj) : Exit Sub

        'Průmyslový stykač 3P+1NO+1NC (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC Then _
            SetDrawNode_Mounting2D_DINDevIndContactor3P1NO1NC(obj) : Exit Sub

        'Průmyslový stykač pomocný 2NO (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO Then _
            SetDrawNode_Mounting2D_DINDevIndContactorAux2NO(obj) : Exit Sub

        'Průmyslový stykač pomocný 1NO+1NC (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC Then _
            SetDrawNode_Mounting2D_DINDevIndContactorAux1NO1NC(obj) : Exit Sub

        'Průmyslový stykač pomocný 2NC (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC Then _
            SetDrawNode_Mounting2D_DINDevIndContactorAux2NC(obj) : Exit Sub

        'Průmyslový stykač 3P+1NO+1NC (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC Then _
            SetDrawNode_Mounting2D_DINDevIndContactor3PTH1NO1NC(obj) : Exit Sub

        'Průmyslové relé plug-in 2 prohozené kontakty (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevRelayPlug2Change Then _
            SetDrawNode_Mounting2D_DINDevRelayPlug2Change(obj) : Exit Sub

        'Průmyslové relé plug-in 4 prohozené kontakty (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevRelayPlug4Change Then _
            SetDrawNode_Mounting2D_DINDevRelayPlug4Change(obj) : Exit Sub

        'Časové relé plug-in SPST -- zpoždění při sepnutí (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in -- zpoždění při sepnutí (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2 Then _
            SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt2(obj) : Exit Sub

        'Časové relé plug-in SPST -- zpoždění při rozepnutí (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerOffDelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in SPST -- zpoždění při sepnutí i rozepnutí (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerOnOffDelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in -- zpoždění při sepnutí i rozepnutí (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2 Then _
            SetDrawNode_Mounting2D_DINDevTimerOnOffDelay1Mt2(obj) : Exit Sub

        'Časové relé plug-in SPST -- Sepne puls (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerPulseOnRelay1Mt1(obj) : Exit Sub

        'Časové relé plug-in DPST -- Hvězda-trojúhelník (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerStarDelta1Mt1(obj) : Exit Sub

        'Časové relé plug-in SPST -- Nastavitelné blikání - Začíná v 0N (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerFlasherOn1Mt1(obj) : Exit Sub

        'Časové relé plug-in SPST -- Nastavitelné blikání - Začíná v 0F (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1 Then _
            SetDrawNode_Mounting2D_DINDevTimerFlasherOff1Mt1(obj) : Exit Sub

        'transformátor monofázový instalační 4M přísuvný (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M Then _
            SetDrawNode_Mounting2D_DINDevTrafoMonoACAC4M(obj) : Exit Sub

        'Nulový vodič - můstek instalační modulární (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_DINDevAccessNeutralLink Then _
            SetDrawNode_Mounting2D_DINDevAccessNeutralLink(obj) : Exit Sub


        'Rozvaděčové tlačítko - průřez normálně otevřené různých barev (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonRed OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonYellow OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonGreen OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonBlue OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonWhite OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonGrey OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevPushButtonBlack Then _
           SetDrawNode_Mounting2D_PanelDevPushButton(obj) : Exit Sub

        'Rozvaděčové tlačítko - Houbové (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_PanelDevPushEmergency Then _
            SetDrawNode_Mounting2D_PanelDevPushEmergency(obj) : Exit Sub


        'Rozvaděčové svítidlo - průřez čočkou různých barev (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_PanelDevLampRed OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevLampYellow OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevLampGreen OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevLampBlue OrElse
           obj.Type = Enum_ObjType.Mounting2D_PanelDevLampWhite Then _
           SetDrawNode_Mounting2D_PanelDevLamp(obj) : Exit Sub

        'Koncové spínače s jistící pojistkou spínací "changeover" (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT Then _
            SetDrawNode_Mounting2D_FieldDevSwitchLimitSPDT(obj) : Exit Sub

        'motoricky provozovaný pohon - šestičestný (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_ActuatorMAT6T Then _
            SetDrawNode_Mounting2D_ActuatorMAT6T(obj) : Exit Sub

        'Zkušební spojka pro motoricky poháněný pohon 3PST (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink Then _
            SetDrawNode_Mounting2D_ActuatorMATTerminalLink(obj) : Exit Sub


        'Specifický dodatek: Odizolovací svorka (Mounting2D)
        If obj.Type = Enum_ObjType.Mounting2D_AccWireConn Then _
            SetDrawNode_Mounting2D_AccWireConn(obj) : Exit Sub

    End Sub

End Module
