''' <summary>
''' Public Module, so its enums can be used anywhere in the ValleTro namespace without naming the
''' module.
''' </summary>
Public Module mdl_Object

#Region "Object Definition"

    ''' <summary>
    ''' Only the four quarter turns are named, and each member's value is the number in its name, so
    ''' CInt gives the angle directly with no lookup. Sums of these values stay on the set after Mod
    ''' 360: Rotate270 plus Rotate180 is 450, and 450 Mod 360 is 90, which is Rotate90. Casting any
    ''' other Integer, such as 45, to this enum raises no error but yields a value that matches no
    ''' member, so a Select Case over the members falls through to Case Else.
    ''' </summary>
    Public Enum Enum_ObjRotation As Integer
        ''' <summary>
        ''' Rotate0 is the zero value, so an Enum_ObjRotation field or variable that is never
        ''' assigned reads as no rotation.
        ''' </summary>
        Rotate0 = 0
        Rotate90 = 90
        Rotate180 = 180
        Rotate270 = 270
    End Enum

    ''' <summary>
    ''' Members carry no explicit values, so the first is 0 and each later one is one more than the
    ''' member before it: position in this list is the value. Inserting, removing or reordering a
    ''' member shifts the number of every member after it, which changes the meaning of any Integer
    ''' already stored or compared for those later members. Members sit in contiguous blocks by name
    ''' prefix (Shape_, Plan_, Wiring_, Mounting_, Mounting2D_), so each such prefix covers one
    ''' unbroken run of values; Obj_ is the exception, with Obj_Sheet at 0 ahead of the Shape_
    ''' block.
    ''' </summary>
    Public Enum Enum_ObjType As Integer
        ''' <summary>
        ''' Obj_Sheet is the zero value, so an Enum_ObjType field or variable that is never assigned
        ''' reads as Obj_Sheet rather than as a shape.
        ''' </summary>
        Obj_Sheet '0
        Shape_Line '1
        Shape_LineStrip '2
        Shape_LineLoop '3
        Shape_Square '4
        Shape_SquareRounded '5
        Shape_Rectangle '6
        Shape_RectangleRounded '7
        Shape_Circle '8
        Shape_Ellipse '9

        ''' <summary>
        ''' Obj_Text is 10 because it follows Obj_Sheet and the nine Shape_ members, which take 0
        ''' through 9.
        ''' </summary>
        Obj_Text '10
        Obj_Image '11

        ''' <summary>
        ''' The Plan_ block starts at 12, right after Obj_Image (11), and ends with Plan_LightWall
        ''' at 40.
        ''' </summary>
        Plan_PowerWh      ' Watthour meters '12
        Plan_PowerPanel   ' Electrical panels '13
        Plan_PowerGround  ' Grounding symbols '14
        Plan_JunctionBox  ' Junction box '15

        Plan_CableIdL     ' Cable identifier phases '16
        Plan_CableIdN     ' Cable identifier neutral '17
        Plan_CableIdPE    ' Cable identifier ground '18
        Plan_CableIdLNPE  ' Cable identifier phases+neutral+ground '19
        Plan_CableIdNode  ' Cable identifier electrical node '20

        ''' <summary>
        ''' The numbering comments stop at 20, so values from here on must be counted:
        ''' Plan_SwitchGeneric follows Plan_CableIdNode (20) and is 21, Plan_SwitchOnePole is 22,
        ''' and Plan_PushButtonGeneric, after the five switch members, is 26.
        ''' </summary>
        Plan_SwitchGeneric
        Plan_SwitchOnePole
        Plan_SwitchDoublePole
        Plan_SwitchChangeover
        Plan_SwitchIntermediate

        Plan_PushButtonGeneric
        Plan_PushButtonInterlocked
        Plan_PushButtonIlluminated

        Plan_RelaySp
        Plan_RelaySpDt
        Plan_RelayTime

        Plan_SocketGeneric    ' Plug and Socket and Generic electric flow outlet
        Plan_Socket10A        ' Plug and Socket Generic 10A
        Plan_Socket16A        ' Plug and Socket Generic 16A
        Plan_Socket1016A      ' Plug and Socket Generic 10-16A
        Plan_SocketSchuko     ' Plug and Socket Schuko
        Plan_SocketTV         ' TV 
        Plan_SocketPhone      ' Telephone

        Plan_LightGeneric    ' Generic Light
        Plan_LightWall       ' Bulb light               

        ''' <summary>
        ''' The Wiring_ block begins right after Plan_LightWall (40), so Wiring_SupplySystemL is 41
        ''' and Wiring_SupplySystemLLL, five members later, is 46.
        ''' </summary>
        Wiring_SupplySystemL     'Single Phase system
        Wiring_SupplySystemN     'Single Phase system
        Wiring_SupplySystemPE    'Single Phase system
        Wiring_SupplySystemLN    'Single Phase system
        Wiring_SupplySystemLNPE  'Single Phase system

        Wiring_SupplySystemLLL      '3P+N systems
        Wiring_SupplySystemLLLN
        Wiring_SupplySystemLLLPE
        Wiring_SupplySystemLLLNPE

        Wiring_EConvTrafoMono
        Wiring_PowerLineG
        Wiring_PowerLineL
        Wiring_PowerLineN
        Wiring_PowerLinePE
        ''' <summary>
        ''' The Outgoing and Incoming runs each go from 1T to 5T in order, so within a run the count
        ''' in the name rises by one with each value: Wiring_PowerLineOutgoing1T is 55,
        ''' Wiring_PowerLineOutgoing5T is 59, and Wiring_PowerLineIncoming1T is 60.
        ''' </summary>
        Wiring_PowerLineOutgoing1T
        Wiring_PowerLineOutgoing2T
        Wiring_PowerLineOutgoing3T
        Wiring_PowerLineOutgoing4T
        Wiring_PowerLineOutgoing5T
        Wiring_PowerLineIncoming1T
        Wiring_PowerLineIncoming2T
        Wiring_PowerLineIncoming3T
        Wiring_PowerLineIncoming4T
        Wiring_PowerLineIncoming5T

        Wiring_ConnectionEleOutlet

        Wiring_SwitchSPST     'Switch Single Pole/Single Througth
        Wiring_SwitchDPST     'Switch Double Pole/Single Througth
        Wiring_SwitchSPDT     'Switch Single Pole/Double Througth
        Wiring_SwitchDPDT     'Switch Double Pole/Double Througth
        Wiring_SwitchLimitSPSTNO
        Wiring_SwitchLimitSPSTNC
        Wiring_SwitchLimitSPDT

        Wiring_RotarySwitch0I
        Wiring_RotarySwitch0III
        Wiring_RotarySwitch0IIIIII
        Wiring_RotarySwitchIII
        Wiring_RotarySwitchI0II
        Wiring_RotarySwitchI0IIMaintained

        Wiring_PushButtonNO
        Wiring_PushButtonNC
        Wiring_PushButtonNCMushroomTwistLatch

        Wiring_CoilStandard
        Wiring_CoilLatchedMechanical
        Wiring_CoilLatchedMagnetic1
        Wiring_CoilLatchedMagnetic2
        Wiring_CoilOnDelay
        Wiring_CoilOffDelay
        Wiring_CoilOnOffDelay
        Wiring_CoilIntermittent

        Wiring_AuxContactNO
        Wiring_AuxContactNC
        Wiring_AuxContactChangeover
        Wiring_AuxContactNOOnDelay
        Wiring_AuxContactNCOnDelay
        Wiring_AuxContactChangeoverOnDelay
        Wiring_AuxContactNOOffDelay
        Wiring_AuxContactNCOffDelay
        Wiring_AuxContactChangeoverOffDelay
        Wiring_AuxContactNOOnOffDelay
        Wiring_AuxContactNCOnOffDelay
        Wiring_AuxContactChangeoverOnOffDelay
        Wiring_AuxContactNOThermal
        Wiring_AuxContactNCThermal

        Wiring_PowerContact2P
        Wiring_PowerContact3P
        Wiring_PowerContact4P

        Wiring_ManualSwitchDisc1P
        Wiring_ManualSwitchDisc2P
        Wiring_ManualSwitchDisc3P
        Wiring_ManualSwitchDisc4P
        Wiring_ManualSwitchDisc1PNT
        Wiring_ManualSwitchDisc3PNT

        Wiring_ManualSwitchDiscLoadBreaker1P
        Wiring_ManualSwitchDiscLoadBreaker2P
        Wiring_ManualSwitchDiscLoadBreaker3P
        Wiring_ManualSwitchDiscLoadBreaker4P
        Wiring_ManualSwitchDiscLoadBreaker1PNT
        Wiring_ManualSwitchDiscLoadBreaker3PNT

        Wiring_ManualSwitchDiscFuse1P
        Wiring_ManualSwitchDiscFuse1PN
        Wiring_ManualSwitchDiscFuse2P
        Wiring_ManualSwitchDiscFuse3P
        Wiring_ManualSwitchDiscFuse3PN
        Wiring_ManualSwitchDiscFuse4P

        Wiring_ManualSwitchDiscFuseLoadBreaker1P
        Wiring_ManualSwitchDiscFuseLoadBreaker1PN
        Wiring_ManualSwitchDiscFuseLoadBreaker2P
        Wiring_ManualSwitchDiscFuseLoadBreaker3P
        Wiring_ManualSwitchDiscFuseLoadBreaker3PN
        Wiring_ManualSwitchDiscFuseLoadBreaker4P

        Wiring_ResidualCurrentCircuitBreaker2P
        Wiring_ResidualCurrentCircuitBreaker4P

        Wiring_MiniatureCircuitBreaker1P
        Wiring_MiniatureCircuitBreaker1PN
        Wiring_MiniatureCircuitBreaker2P
        Wiring_MiniatureCircuitBreaker3P
        Wiring_MiniatureCircuitBreaker3PN
        Wiring_MiniatureCircuitBreaker4P

        Wiring_ProtectionFuse1P
        Wiring_ProtectionFuse1PN
        Wiring_ProtectionFuse2P
        Wiring_ProtectionFuse3P
        Wiring_ProtectionFuse3PN
        Wiring_ProtectionFuse4P

        Wiring_ProtectionThermalRelay3P

        Wiring_ActuatorMAT3T
        Wiring_ActuatorMAT6T

        Wiring_SignalingLampRed
        Wiring_SignalingLampYellow
        Wiring_SignalingLampGreen
        Wiring_SignalingLampBlue
        Wiring_SignalingLampWhite

        ''' <summary>
        ''' Wiring_MecInterlock is the last Wiring_ member, at 153; the Mounting_ block that follows
        ''' starts at 154 with Mounting_EnergyMetLN.
        ''' </summary>
        Wiring_MecInterlock

        'Mounting Plan '

        Mounting_EnergyMetLN
        Mounting_EnergyMetLLLN
        Mounting_GroundingCross
        Mounting_GroundingRCColumn
        Mounting_GroundingTerminal5
        Mounting_GroundingTerminal10
        ''' <summary>
        ''' Mounting_ and Mounting2D_ repeat many names, but each is a separate member with its own
        ''' value, so Mounting_PowerLineBlack and Mounting2D_PowerLineBlack never compare equal.
        ''' </summary>
        Mounting_PowerLineBlack             'Line conduction black 3T
        Mounting_PowerLineBrown             'Line conduction brown 3T
        Mounting_PowerLineGrey              'Line conduction grey 3T
        Mounting_PowerLineBlue
        Mounting_PowerLineGreen
        Mounting_PowerLineRed
        Mounting_PowerLineOrange
        Mounting_PowerLineOutgoing1T
        Mounting_PowerLineOutgoing2T
        Mounting_PowerLineOutgoing3T
        Mounting_PowerLineOutgoing4T
        Mounting_PowerLineOutgoing5T
        Mounting_PowerLineIncoming1T
        Mounting_PowerLineIncoming2T
        Mounting_PowerLineIncoming3T
        Mounting_PowerLineIncoming4T
        Mounting_PowerLineIncoming5T
        Mounting_WallDevSPST
        Mounting_WallDevDPST
        Mounting_WallDevSPDT
        Mounting_WallDevDPDT
        Mounting_WallDevPushButton
        Mounting_WallDevPushButtonInterlocked
        Mounting_WallDevFrontSwitch
        Mounting_WallDevFrontSwitchIO
        Mounting_WallDevFrontPushButton
        Mounting_WallDevFrontPushButtonInterlocked
        Mounting_WallDevRelay1P2St1          'Rectangle
        Mounting_WallDevRelay1P2St2          'Rectangle
        Mounting_WallDevRelay2P4St1          'Rectangle Interlocked
        Mounting_WallDevRelay2P4St2          'Rectangle Interlocked
        ''' <summary>
        ''' Mounting_WallDevRelay2P4St2inview has no Mounting2D_ counterpart, while
        ''' Mounting2D_WallDevBox504, Mounting2D_WallDevFrame4M and Mounting2D_WallDevCover4M have
        ''' none in the Mounting_ block. The gap in value between a Mounting_ member and its
        ''' same-named Mounting2D_ member therefore changes along the list, and adding one fixed
        ''' offset cannot map one block onto the other.
        ''' </summary>
        Mounting_WallDevRelay2P4St2inview    'Rectangle Interlocked
        Mounting_WallDevSocket1016A_L        'Rectangle
        Mounting_WallDevSocketSchuko_F       'Circle
        Mounting_WallDevFrontSocket1016A_L        'Rectangle
        Mounting_WallDevFrontSocketSchuko_F       'Circle
        Mounting_WallDevLightBulb

        Mounting_WallDevJBox1          'Square
        Mounting_WallDevBox503         'Rectangle

        Mounting_WallDevFrame3M               'Broken Rectangle with arcs
        Mounting_WallDevCover3M               'Square
        Mounting_WallDevBlankPlate 			 'Broken Rectangle with small square

        '''Switches
        Mounting_DINDevLever1M
        Mounting_DINDevLever1MCompact
        Mounting_DINDevLever2M
        Mounting_DINDevLever3M
        Mounting_DINDevLever3MCompact
        Mounting_DINDevLever4M
        ''' RCCB
        Mounting_DINDevRCCB1MCompact
        Mounting_DINDevRCCB2M
        Mounting_DINDevRCCB4M
        ''' Fuse switch Disconnector
        Mounting_DINDevFuseSDisc1M
        Mounting_DINDevFuseSDisc1MCompact
        Mounting_DINDevFuseSDisc2M
        Mounting_DINDevFuseSDisc3M
        Mounting_DINDevFuseSDisc3MCompact
        Mounting_DINDevFuseSDisc4M

        '''###Contactor
        ''' Mods
        Mounting_DINDevContactorMod2P2NO
        Mounting_DINDevContactorMod2P1NO1NC
        Mounting_DINDevContactorMod2P2NC
        Mounting_DINDevContactorMod4P4NO
        Mounting_DINDevContactorMod4P3NO1NC
        Mounting_DINDevContactorMod4P2NO2NC
        Mounting_DINDevContactorMod4P4NC
        ' Aux
        Mounting_DINDevContactorModAux2NO
        Mounting_DINDevContactorModAux1NO1NC
        Mounting_DINDevContactorModAux2NC
        ' Ind
        Mounting_DINDevContactorInd3P1NO1NC 'Ok
        Mounting_DINDevContactorIndMecInterlock 'Ok
        Mounting_DINDevContactorIndAux2NO   'Ok
        Mounting_DINDevContactorIndAux1NO1NC 'Ok
        Mounting_DINDevContactorIndAux2NC    'Ok
        Mounting_DINDevContactorIndAux2NO2NC
        Mounting_DINDevContactorInd3PTH1NO1NC

        '''###Relay
        Mounting_DINDevRelayPlug1Change ' Basic pluggable relay: 1 closing, no holding
        Mounting_DINDevRelayPlug2Change ' Basic pluggable relay: 2 changeover, no holding
        Mounting_DINDevRelayPlug1ChangeLatch 'Pluggable relay: 1 changeover with holding
        Mounting_DINDevRelayPlug2ChangeLatch 'Pluggable relay: 2 changeover with holding
        '''### Timer
        Mounting_DINDevTimerOnDelay1Mt1
        Mounting_DINDevTimerOnDelay1Mt2
        Mounting_DINDevTimerOffDelay1Mt1
        Mounting_DINDevTimerOnOffDelay1Mt1
        Mounting_DINDevTimerOnOffDelay1Mt2
        Mounting_DINDevTimerPulseOnRelay1Mt1
        Mounting_DINDevTimerStarDelta1Mt1
        Mounting_DINDevTimerFlasherOn1Mt1
        Mounting_DINDevTimerFlasherOff1Mt1

        Mounting_DINDevTrafoMono4M
        Mounting_DINDevAccessRail1
        Mounting_DINDevAccessRail2
        Mounting_DINDevAccessRail3
        Mounting_DINDevAccessNeutralLink
        ''' <summary>
        ''' The panel and field device members follow the DIN members with no gap, so wall, DIN,
        ''' panel and field devices all share one run of consecutive Mounting_ values.
        ''' </summary>
        Mounting_PanelDevPushButtonRed
        Mounting_PanelDevPushButtonYellow
        Mounting_PanelDevPushButtonGreen
        Mounting_PanelDevPushButtonBlue
        Mounting_PanelDevPushButtonWhite
        Mounting_PanelDevPushButtonGrey
        Mounting_PanelDevPushButtonBlack
        Mounting_PanelDevPushEmergency
        Mounting_PanelRotarySwitch0I1P
        Mounting_PanelRotarySwitch0I2P
        Mounting_PanelRotarySwitch0I3P
        Mounting_PanelRotarySwitch0III
        Mounting_PanelRotarySwitch0IIIIII
        Mounting_PanelRotarySwitchIII
        Mounting_PanelRotarySwitchIII2P
        Mounting_PanelRotarySwitchI0II
        Mounting_PanelRotarySwitchI0IIMaintained
        Mounting_PanelDevLampRed
        Mounting_PanelDevLampYellow
        Mounting_PanelDevLampGreen
        Mounting_PanelDevLampBlue
        Mounting_PanelDevLampWhite
        Mounting_FieldDevSwitchLimitSPDT

        Mounting_ActuatorMAT6T
        Mounting_ActuatorMATTerminalLink


        ''' <summary>
        ''' Mounting_AccWireNut closes the Mounting_ block, and its counterpart at the end of the
        ''' Mounting2D_ block is Mounting2D_AccWireConn, so matching the two blocks on identical
        ''' name suffixes does not pair these two.
        ''' </summary>
        Mounting_AccWireNut

        'Mounting 2D Plan '

        Mounting2D_EnergyMetLN
        Mounting2D_EnergyMetLLLN

        Mounting2D_GroundingEarthArtificial
        Mounting2D_GroundingEarthNatural
        Mounting2D_GroundingEarthTerminal5
        Mounting2D_GroundingEarthTerminal10

        Mounting2D_PowerLineBlack           'Line conduction black 3T
        Mounting2D_PowerLineBrown           'Line conduction brown 3T
        Mounting2D_PowerLineGrey            'Line conduction grey 3T
        Mounting2D_PowerLineBlue
        Mounting2D_PowerLineGreen
        Mounting2D_PowerLineRed
        Mounting2D_PowerLineOrange

        ''' <summary>
        ''' Mounting2D_ has only the 5T cross-reference pair here, where Mounting_ has full Outgoing
        ''' and Incoming runs from 1T to 5T.
        ''' </summary>
        Mounting2D_CrossRefOut5T
        Mounting2D_CrossRefInc5T

        Mounting2D_WallDevSPST
        Mounting2D_WallDevDPST
        Mounting2D_WallDevSPDT
        Mounting2D_WallDevDPDT
        Mounting2D_WallDevPushButton
        Mounting2D_WallDevPushButtonInterlocked
        Mounting2D_WallDevFrontSwitch
        Mounting2D_WallDevFrontSwitchIO
        Mounting2D_WallDevFrontPushButton
        Mounting2D_WallDevFrontPushButtonInterlocked
        Mounting2D_WallDevRelay1P2St1          'Rectangle
        Mounting2D_WallDevRelay1P2St2          'Rectangle
        Mounting2D_WallDevRelay2P4St1          'Rectangle Interlocked
        Mounting2D_WallDevRelay2P4St2          'Rectangle Interlocked
        Mounting2D_WallDevSocket1016A_L        'Rectangle
        Mounting2D_WallDevSocketSchuko_F       'Circle
        Mounting2D_WallDevFrontSocket1016A_L        'Rectangle
        Mounting2D_WallDevFrontSocketSchuko_F       'Circle
        Mounting2D_WallDevLightBulb

        Mounting2D_WallDevJBox1          'Square
        Mounting2D_WallDevBox503         'Rectangle 
        Mounting2D_WallDevBox504         'Rectangle

        Mounting2D_WallDevFrame3M               'Broken Rectangle with arcs
        Mounting2D_WallDevFrame4M               'Broken Rectangle with arcs
        Mounting2D_WallDevCover3M               'Square
        Mounting2D_WallDevCover4M               'Square
        Mounting2D_WallDevBlankPlate 			 'Broken Rectangle with small square

        ''' <summary>
        ''' The Mounting2D_DINDevMCB members have no same-named Mounting_ members; the Mounting_ DIN
        ''' devices begin with Mounting_DINDevLever members instead.
        ''' </summary>
        Mounting2D_DINDevMCB1M1P
        Mounting2D_DINDevMCB1M1PN
        Mounting2D_DINDevMCB1M2P
        Mounting2D_DINDevMCB2M1PN
        Mounting2D_DINDevMCB2M2P
        Mounting2D_DINDevMCB2M3PN
        Mounting2D_DINDevMCB2M4P
        Mounting2D_DINDevMCB3M3P
        Mounting2D_DINDevMCB3M3PN
        Mounting2D_DINDevMCB3M4P
        Mounting2D_DINDevMCB4M3PN
        Mounting2D_DINDevMCB4M4P

        Mounting2D_DINDevRCCB1M2P 'Ok
        Mounting2D_DINDevRCCB2M2P 'Ok
        Mounting2D_DINDevRCCB4M4P 'Ok

        Mounting2D_DINDevFUSELBSD1M1P 'Ok
        Mounting2D_DINDevFUSELBSD1M1PN
        Mounting2D_DINDevFUSELBSD2M2P
        Mounting2D_DINDevFUSELBSD3M3P
        Mounting2D_DINDevFUSELBSD3M3PN
        Mounting2D_DINDevFUSELBSD4M4P

        Mounting2D_DINDevIndContactor3P1NO1NC 'Ok
        Mounting2D_DINDevIndContactorMecInterlock 'Ok
        Mounting2D_DINDevIndContactorAux2NO   'Ok
        Mounting2D_DINDevIndContactorAux1NO1NC 'Ok
        Mounting2D_DINDevIndContactorAux2NC    'Ok
        Mounting2D_DINDevIndContactor3PTH1NO1NC

        ''' <summary>
        ''' The Mounting2D_ relays are 2Change and 4Change, whereas the Mounting_ relays are 1Change
        ''' and 2Change plus Latch forms, so relay names do not line up one to one between the
        ''' blocks.
        ''' </summary>
        Mounting2D_DINDevRelayPlug2Change 'Ok
        Mounting2D_DINDevRelayPlug4Change 'Ok

        Mounting2D_DINDevTimerOnDelay1Mt1 'Ok
        Mounting2D_DINDevTimerOnDelay1Mt2
        Mounting2D_DINDevTimerOffDelay1Mt1
        Mounting2D_DINDevTimerOnOffDelay1Mt1
        Mounting2D_DINDevTimerOnOffDelay1Mt2
        Mounting2D_DINDevTimerPulseOnRelay1Mt1
        Mounting2D_DINDevTimerStarDelta1Mt1
        Mounting2D_DINDevTimerFlasherOn1Mt1
        Mounting2D_DINDevTimerFlasherOff1Mt1

        Mounting2D_DINDevTrafoMonoACAC4M
        Mounting2D_DINDevAccessRail1
        Mounting2D_DINDevAccessRail2
        Mounting2D_DINDevAccessRail3
        Mounting2D_DINDevAccessNeutralLink

        Mounting2D_PanelDevLampRed
        Mounting2D_PanelDevLampYellow
        Mounting2D_PanelDevLampGreen
        Mounting2D_PanelDevLampBlue
        Mounting2D_PanelDevLampWhite
        Mounting2D_PanelDevPushButtonRed
        Mounting2D_PanelDevPushButtonYellow
        Mounting2D_PanelDevPushButtonGreen
        Mounting2D_PanelDevPushButtonBlue
        Mounting2D_PanelDevPushButtonWhite
        Mounting2D_PanelDevPushButtonGrey
        Mounting2D_PanelDevPushButtonBlack
        Mounting2D_PanelDevPushEmergency
        Mounting2D_FieldDevSwitchLimitSPDT

        Mounting2D_ActuatorMAT6T
        Mounting2D_ActuatorMATTerminalLink


        ''' <summary>
        ''' Mounting2D_AccWireConn is the final member and so holds the largest value; a member
        ''' added after it leaves every existing value unchanged, while one added anywhere above
        ''' shifts all members below it.
        ''' </summary>
        Mounting2D_AccWireConn
    End Enum

#End Region

End Module
