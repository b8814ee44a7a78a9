' Runs the per-object electrical checks of a simulation pass over each object in the project's
' Objects collection. For each object it first calls Simu_Check_MultiplePowerSources, which can
' skip that object, then the PE checks, then dispatches on the object's Type. Within a type
' branch, the object's current DrawInfoState picks which numbered terminal pairs go to
' Simu_Check_ShortCircuit and Simu_Check_GroundFault, always in that order for a given pair.
' Latched coils and relays get Simu_Check_SetResetSimultaneously instead, and types not listed get
' no pair checks. The routine returns nothing itself; any result comes from the check methods it
' calls.
Imports System.Windows
Imports OpenTK

Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class clsProject

    ''' <summary>
    ''' Drives all checks by calling the Simu_Check_* helpers. It only decides which helper runs and
    ''' with which terminal numbers, based on the object's Type and DrawInfoState.
    ''' </summary>
    Private Sub Simu_Checks()


        ' Objects are handled one at a time, in collection order. No branch looks at earlier or
        ' later objects, except through what the called helpers do themselves.
        For Each myObj As clsObject In Me.Objects
            ' A True result skips every remaining check for this object, including the PE checks
            ' and the type dispatch below.
            If Simu_Check_MultiplePowerSources(myObj) Then Continue For
            Dim bInvalidPE As Boolean
            ' The If/Else means Simu_Check_InvalidPE is called only when Simu_Check_DisconnectedPE
            ' returns False. An object reported as disconnected is never also tested for an
            ' invalid PE.
            If Simu_Check_DisconnectedPE(myObj) Then
                bInvalidPE = True
            Else
                bInvalidPE = Simu_Check_InvalidPE(myObj)
            End If

            ' Each Case lists both the wiring symbol and its mounting or 2D mounting variants, so
            ' they share one rule. Continue For inside a branch only skips the checks that come
            ' after it, because nothing follows the Select in the loop body.
            Select Case myObj.Type
                ' The neutral link branch has no DrawInfoState test. Its pair 1,2 is checked in
                ' every state.
                Case Enum_ObjType.Mounting_DINDevAccessNeutralLink, Enum_ObjType.Mounting2D_DINDevAccessNeutralLink
                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)

                ' Latched coils and latching relay plugs get only the set/reset test. No
                ' short-circuit or ground-fault pair is checked for them here.
                Case Enum_ObjType.Wiring_CoilLatchedMagnetic1, Enum_ObjType.Wiring_CoilLatchedMagnetic2, Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch, Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch
                    Simu_Check_SetResetSimultaneously(myObj)

                Case Enum_ObjType.Wiring_SwitchSPST, Enum_ObjType.Wiring_SwitchLimitSPSTNO, Enum_ObjType.Wiring_RotarySwitch0I, Enum_ObjType.Wiring_PushButtonNO,
                    Enum_ObjType.Wiring_AuxContactNO, Enum_ObjType.Wiring_AuxContactNOOnDelay, Enum_ObjType.Wiring_AuxContactNOOffDelay, Enum_ObjType.Wiring_AuxContactNOOnOffDelay, Enum_ObjType.Wiring_AuxContactNOThermal,
                    Enum_ObjType.Wiring_ManualSwitchDisc1P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P, Enum_ObjType.Wiring_ManualSwitchDiscFuse1P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P,
                    Enum_ObjType.Wiring_MiniatureCircuitBreaker1P,
                    Enum_ObjType.Mounting_WallDevSPST, Enum_ObjType.Mounting_WallDevPushButton, Enum_ObjType.Mounting_DINDevLever1M, Enum_ObjType.Mounting_DINDevFuseSDisc1M,
                    Enum_ObjType.Mounting_PanelRotarySwitch0I1P,
                    Enum_ObjType.Mounting2D_WallDevSPST, Enum_ObjType.Mounting2D_WallDevPushButton, Enum_ObjType.Mounting2D_DINDevMCB1M1P, Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P
                    ' In this group pair 1,2 is checked only in State1. In every other state,
                    ' including State0, the object is skipped.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 Then Continue For

                    ' For a given pair the short-circuit check always runs before the ground-fault
                    ' check. This holds for every branch in the method.
                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)

                Case Enum_ObjType.Wiring_SwitchLimitSPSTNC, Enum_ObjType.Wiring_PushButtonNC, Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch,
                    Enum_ObjType.Wiring_AuxContactNC, Enum_ObjType.Wiring_AuxContactNCOnDelay, Enum_ObjType.Wiring_AuxContactNCOffDelay, Enum_ObjType.Wiring_AuxContactNCOnOffDelay, Enum_ObjType.Wiring_AuxContactNCThermal,
                    Enum_ObjType.Wiring_ProtectionFuse1P,
                    Enum_ObjType.Mounting_PanelDevPushEmergency,
                    Enum_ObjType.Mounting2D_PanelDevPushEmergency
                    ' This group mirrors the one above but triggers on State0. For example, an NC
                    ' push button in State1 gets no pair checks, while in State0 pair 1,2 is
                    ' checked.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)

                Case Enum_ObjType.Wiring_SwitchDPST, Enum_ObjType.Wiring_PowerContact2P, Enum_ObjType.Wiring_ManualSwitchDisc2P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P, Enum_ObjType.Wiring_ManualSwitchDiscFuse2P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P,
                Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P, Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN, Enum_ObjType.Wiring_MiniatureCircuitBreaker2P,
                Enum_ObjType.Mounting_WallDevDPST, Enum_ObjType.Mounting_DINDevLever1MCompact, Enum_ObjType.Mounting_DINDevLever2M, Enum_ObjType.Mounting_DINDevRCCB1MCompact, Enum_ObjType.Mounting_DINDevRCCB2M, Enum_ObjType.Mounting_DINDevFuseSDisc2M, Enum_ObjType.Mounting_DINDevContactorModAux2NO, Enum_ObjType.Mounting_DINDevContactorIndAux2NO,
                Enum_ObjType.Mounting_PanelRotarySwitch0I2P,
                Enum_ObjType.Mounting2D_WallDevDPST, Enum_ObjType.Mounting2D_DINDevMCB1M1PN, Enum_ObjType.Mounting2D_DINDevMCB1M2P, Enum_ObjType.Mounting2D_DINDevMCB2M1PN, Enum_ObjType.Mounting2D_DINDevMCB2M2P, Enum_ObjType.Mounting2D_DINDevRCCB1M2P, Enum_ObjType.Mounting2D_DINDevRCCB2M2P,
                Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P, Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO
                    ' Two-pole devices checked only in State1, with each pole as its own pair: 1,2
                    ' then 3,4.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)

                Case Enum_ObjType.Wiring_ProtectionFuse2P,
                    Enum_ObjType.Mounting_DINDevContactorModAux2NC, Enum_ObjType.Mounting_DINDevContactorIndAux2NC,
                    Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC
                    ' Two-pole fuses and NC auxiliaries, checked only in State0, on pairs 1,2 and
                    ' 3,4.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)


                    ' Special: n.c. + n.o.
                Case Enum_ObjType.Wiring_ManualSwitchDisc1PNT, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT
                    ' Pair 1,2 depends on State1, but pair 3,4 has no state test. In State0 only
                    ' 3,4 is checked, and in State1 both pairs are checked.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                    End If
                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)

                ' Inverse of the branch above: pair 1,2 is checked only in State0, while pair 3,4
                ' is checked in every state.
                Case Enum_ObjType.Wiring_ProtectionFuse1PN
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                    End If
                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)

                Case Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN, Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact, Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN
                    ' Here State1 checks both pairs, State0 checks neither, and any other state
                    ' checks only 3,4. For example, in State2 the If is false and the Continue For
                    ' is not taken, so only 3,4 is checked.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                    End If
                    ' This skip comes after the State1 block. It can therefore only stop pair 3,4,
                    ' and only when the state is State0.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)

                    ' Special: 2 switches
                Case Enum_ObjType.Mounting_WallDevPushButtonInterlocked, Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked
                    ' The two buttons are exclusive by state: State1 checks 1,2 and State2 checks
                    ' 3,4. State0 and any other state check nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)

                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)

                    End If


                    ' ========
                    ' 6 terminals
                Case Enum_ObjType.Wiring_PowerContact3P, Enum_ObjType.Wiring_ManualSwitchDisc3P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P, Enum_ObjType.Wiring_ManualSwitchDiscFuse3P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P, Enum_ObjType.Wiring_MiniatureCircuitBreaker3P,
                Enum_ObjType.Mounting_DINDevLever3M, Enum_ObjType.Mounting_DINDevFuseSDisc3M,
                Enum_ObjType.Mounting_PanelRotarySwitch0I3P,
                Enum_ObjType.Mounting2D_DINDevMCB3M3P, Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P
                    ' Three-pole devices, checked only in State1, on the consecutive pairs 1,2,
                    ' 3,4 and 5,6.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)
                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)

                Case Enum_ObjType.Wiring_ProtectionFuse3P, Enum_ObjType.Wiring_ProtectionThermalRelay3P
                    ' Three-pole fuses and the thermal relay, checked only in State0, on the same
                    ' three pairs.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)
                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)

                    ' ========
                    ' 8 terminals
                Case Enum_ObjType.Wiring_PowerContact4P, Enum_ObjType.Wiring_ManualSwitchDisc4P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P, Enum_ObjType.Wiring_ManualSwitchDiscFuse4P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P,
                    Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P, Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN, Enum_ObjType.Wiring_MiniatureCircuitBreaker4P,
                    Enum_ObjType.Mounting_DINDevLever3MCompact, Enum_ObjType.Mounting_DINDevLever4M, Enum_ObjType.Mounting_DINDevRCCB4M, Enum_ObjType.Mounting_DINDevFuseSDisc4M,
                    Enum_ObjType.Mounting2D_DINDevMCB2M3PN, Enum_ObjType.Mounting2D_DINDevMCB2M4P, Enum_ObjType.Mounting2D_DINDevMCB3M3PN, Enum_ObjType.Mounting2D_DINDevMCB3M4P, Enum_ObjType.Mounting2D_DINDevMCB4M3PN, Enum_ObjType.Mounting2D_DINDevMCB4M4P, Enum_ObjType.Mounting2D_DINDevRCCB4M4P, Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P
                    ' Four-pole devices, checked only in State1, on the pairs 1,2 through 7,8.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)
                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)
                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)

                Case Enum_ObjType.Wiring_ProtectionFuse4P
                    ' Four-pole fuse, checked only in State0, on all four pairs.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)
                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)
                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)

                    ' Special: n.c. + n.o.
                Case Enum_ObjType.Wiring_ManualSwitchDisc3PNT, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT
                    ' The three main poles (1 to 6) depend on State1, while pair 7,8 is checked in
                    ' every state, as in the single-pole NT branch above.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                    End If
                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)

                Case Enum_ObjType.Wiring_ProtectionFuse3PN
                    ' The three main pairs are checked only in State0, while 7,8 is checked
                    ' regardless of state.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                    End If
                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)

                Case Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN, Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact, Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN
                    ' Same layout as the single-pole fuse switch branch. State1 checks all four
                    ' pairs, State0 none, and any other state only 7,8.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                    End If
                    ' Placed after the State1 block, so it only keeps State0 from reaching pair
                    ' 7,8.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)


                    ' ========
                Case Enum_ObjType.Wiring_SwitchSPDT, Enum_ObjType.Wiring_SwitchLimitSPDT, Enum_ObjType.Wiring_RotarySwitchIII, Enum_ObjType.Wiring_AuxContactChangeover, Enum_ObjType.Wiring_AuxContactChangeoverOnDelay, Enum_ObjType.Wiring_AuxContactChangeoverOffDelay, Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay,
                    Enum_ObjType.Mounting_WallDevSPDT, Enum_ObjType.Mounting_PanelRotarySwitchIII, Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT,
                    Enum_ObjType.Mounting2D_WallDevSPDT, Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT
                    ' Terminal 3 appears in both pairs, so it is the shared side. State0 pairs it
                    ' with 1 and State1 with 2. Other states check nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 1, 3)
                        Simu_Check_GroundFault(myObj, 1, 3)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                    End If

                Case Enum_ObjType.Mounting_PanelRotarySwitchIII2P
                    ' Two poles of the same changeover pattern: 3 and 6 are the shared terminals.
                    ' State0 checks 1,3 and 4,6, and State1 checks 2,3 and 5,6.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 1, 3)
                        Simu_Check_GroundFault(myObj, 1, 3)
                        Simu_Check_ShortCircuit(myObj, 4, 6)
                        Simu_Check_GroundFault(myObj, 4, 6)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                    End If

                Case Enum_ObjType.Wiring_RotarySwitch0III, Enum_ObjType.Mounting_PanelRotarySwitch0III
                    ' State0 checks nothing. State1 and State2 pair terminals 1 and 2 with the
                    ' shared terminal 3.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 3)
                        Simu_Check_GroundFault(myObj, 1, 3)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                    End If

                Case Enum_ObjType.Wiring_RotarySwitch0IIIIII, Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII
                    ' Three positions share terminal 4. State n, for n from 1 to 3, checks pair
                    ' n,4 (for example, State2 checks 2,4). State0 checks nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 4)
                        Simu_Check_GroundFault(myObj, 1, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 2, 4)
                        Simu_Check_GroundFault(myObj, 2, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    End If

                Case Enum_ObjType.Wiring_RotarySwitchI0II, Enum_ObjType.Wiring_RotarySwitchI0IIMaintained, Enum_ObjType.Mounting_PanelRotarySwitchI0II, Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained
                    ' Same mapping as the 0-I-II switch above: State1 checks 1,3, State2 checks
                    ' 2,3, and State0 nothing, for both the momentary and maintained variants.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 3)
                        Simu_Check_GroundFault(myObj, 1, 3)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                    End If


                    ' ========
                Case Enum_ObjType.Wiring_SwitchDPDT, Enum_ObjType.Mounting_WallDevDPDT, Enum_ObjType.Mounting2D_WallDevDPDT
                    ' State0 checks the straight pairs 1,2 and 3,4, and State1 the crossed pairs
                    ' 1,4 and 2,3. Any other state checks nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 4)
                        Simu_Check_GroundFault(myObj, 1, 4)
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                    End If
                Case Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC, Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC,
                Enum_ObjType.Mounting_PanelDevPushButtonRed, Enum_ObjType.Mounting_PanelDevPushButtonYellow, Enum_ObjType.Mounting_PanelDevPushButtonGreen, Enum_ObjType.Mounting_PanelDevPushButtonBlue, Enum_ObjType.Mounting_PanelDevPushButtonWhite, Enum_ObjType.Mounting_PanelDevPushButtonGrey, Enum_ObjType.Mounting_PanelDevPushButtonBlack,
                Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC,
                Enum_ObjType.Mounting2D_PanelDevPushButtonRed, Enum_ObjType.Mounting2D_PanelDevPushButtonYellow, Enum_ObjType.Mounting2D_PanelDevPushButtonGreen, Enum_ObjType.Mounting2D_PanelDevPushButtonBlue, Enum_ObjType.Mounting2D_PanelDevPushButtonWhite, Enum_ObjType.Mounting2D_PanelDevPushButtonGrey, Enum_ObjType.Mounting2D_PanelDevPushButtonBlack
                    ' One NO and one NC contact: State1 checks pair 1,2 and State0 checks pair
                    ' 3,4. So in either of these states exactly one pair is checked.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    End If

                Case Enum_ObjType.Mounting_WallDevRelay1P2St1, Enum_ObjType.Mounting2D_WallDevRelay1P2St1
                    ' Pair 1,2 is checked in State1 or State2. State0 and every other state skip
                    ' the object.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 AndAlso myObj.DrawInfoState <> Enum_DrawInfoState.State2 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 2)
                    Simu_Check_GroundFault(myObj, 1, 2)
                Case Enum_ObjType.Mounting_WallDevRelay1P2St2, Enum_ObjType.Mounting2D_WallDevRelay1P2St2
                    ' Same state rule as the St1 variant, but the checked pair is 1,4.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 AndAlso myObj.DrawInfoState <> Enum_DrawInfoState.State2 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 1, 4)
                    Simu_Check_GroundFault(myObj, 1, 4)

                Case Enum_ObjType.Mounting_WallDevRelay2P4St1, Enum_ObjType.Mounting2D_WallDevRelay2P4St1
                    ' States come in twos: 1/2 check both 1,3 and 2,3, 3/4 only 1,3, and 5/6 only
                    ' 2,3. State0 checks nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 1, 3)
                        Simu_Check_GroundFault(myObj, 1, 3)
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State3 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State4 Then
                        Simu_Check_ShortCircuit(myObj, 1, 3)
                        Simu_Check_GroundFault(myObj, 1, 3)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State5 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State6 Then
                        Simu_Check_ShortCircuit(myObj, 2, 3)
                        Simu_Check_GroundFault(myObj, 2, 3)
                    End If

                Case Enum_ObjType.Mounting_WallDevRelay2P4St2, Enum_ObjType.Mounting_WallDevRelay2P4St2inview, Enum_ObjType.Mounting2D_WallDevRelay2P4St2
                    ' Same state grouping as the 2P4St1 branch, with pairs 1,6 and 2,5 in place of
                    ' 1,3 and 2,3.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 1, 6)
                        Simu_Check_GroundFault(myObj, 1, 6)
                        Simu_Check_ShortCircuit(myObj, 2, 5)
                        Simu_Check_GroundFault(myObj, 2, 5)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State3 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State4 Then
                        Simu_Check_ShortCircuit(myObj, 1, 6)
                        Simu_Check_GroundFault(myObj, 1, 6)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State5 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State6 Then
                        Simu_Check_ShortCircuit(myObj, 2, 5)
                        Simu_Check_GroundFault(myObj, 2, 5)
                    End If


                Case Enum_ObjType.Mounting_DINDevContactorMod2P2NO
                    ' Only pairs 3,4 and 5,6 are checked, and only in State1. Pair 1,2 is never
                    ' passed for this type.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)

                Case Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC
                    ' The NC pair 5,6 is checked in State0 and the NO pair 3,4 in State1. Other
                    ' states check nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    End If

                Case Enum_ObjType.Mounting_DINDevContactorMod2P2NC
                    ' Both NC pairs, 3,4 and 5,6, are checked only in State0.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)

                    ' ========
                    ' 10 terminals
                Case Enum_ObjType.Mounting_DINDevContactorMod4P4NO
                    ' Four NO pairs from 3,4 to 9,10, checked only in State1.
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State1 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)
                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)
                    Simu_Check_ShortCircuit(myObj, 9, 10)
                    Simu_Check_GroundFault(myObj, 9, 10)

                Case Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC
                    ' State1 checks the three NO pairs 3,4 to 7,8. State0 checks only the NC pair
                    ' 9,10.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                        Simu_Check_ShortCircuit(myObj, 7, 8)
                        Simu_Check_GroundFault(myObj, 7, 8)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 9, 10)
                        Simu_Check_GroundFault(myObj, 9, 10)
                    End If

                Case Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC
                    ' State1 checks 3,4 and 5,6, and State0 checks 7,8 and 9,10.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 7, 8)
                        Simu_Check_GroundFault(myObj, 7, 8)
                        Simu_Check_ShortCircuit(myObj, 9, 10)
                        Simu_Check_GroundFault(myObj, 9, 10)
                    End If

                Case Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC
                    ' Terminal numbering here starts at 1: State1 checks 1,2 and 3,4, and State0
                    ' checks 5,6 and 7,8.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 1, 2)
                        Simu_Check_GroundFault(myObj, 1, 2)
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 5, 6)
                        Simu_Check_GroundFault(myObj, 5, 6)
                        Simu_Check_ShortCircuit(myObj, 7, 8)
                        Simu_Check_GroundFault(myObj, 7, 8)
                    End If

                ' Four NC pairs from 3,4 to 9,10, checked only in State0.
                Case Enum_ObjType.Mounting_DINDevContactorMod4P4NC
                    If myObj.DrawInfoState <> Enum_DrawInfoState.State0 Then Continue For

                    Simu_Check_ShortCircuit(myObj, 3, 4)
                    Simu_Check_GroundFault(myObj, 3, 4)
                    Simu_Check_ShortCircuit(myObj, 5, 6)
                    Simu_Check_GroundFault(myObj, 5, 6)
                    Simu_Check_ShortCircuit(myObj, 7, 8)
                    Simu_Check_GroundFault(myObj, 7, 8)
                    Simu_Check_ShortCircuit(myObj, 9, 10)
                    Simu_Check_GroundFault(myObj, 9, 10)

                Case Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC, Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        ' The auxiliary pair 9,10 is checked first in State1, before the main
                        ' poles are considered.
                        Simu_Check_ShortCircuit(myObj, 9, 10)
                        Simu_Check_GroundFault(myObj, 9, 10)
                        ' The main-pole checks depend on what SimuTool_NodePower_ConnectedTH
                        ' returns for this object. There are three outcomes: Nothing, an object in
                        ' State0, or an object in any other state.
                        Dim objNodePower As clsObject = SimuTool_NodePower_ConnectedTH(myObj)
                        ' With no connected object, the three main poles are checked within this
                        ' device as pairs 1,2, 3,4 and 5,6.
                        If objNodePower Is Nothing Then
                            Simu_Check_ShortCircuit(myObj, 1, 2)
                            Simu_Check_GroundFault(myObj, 1, 2)
                            Simu_Check_ShortCircuit(myObj, 3, 4)
                            Simu_Check_GroundFault(myObj, 3, 4)
                            Simu_Check_ShortCircuit(myObj, 5, 6)
                            Simu_Check_GroundFault(myObj, 5, 6)
                        ElseIf objNodePower.DrawInfoState = Enum_DrawInfoState.State0 Then
                            ' Each pair mixes a number from this object with one from the
                            ' connected object: inputs 1, 3 and 5 here are paired with 1, 2 and 3
                            ' there. The checks are still called on myObj, and each
                            ' SimuTool_GetNodePowerType call is made again for the ground-fault
                            ' line.
                            Simu_Check_ShortCircuit(myObj, SimuTool_GetNodePowerType(myObj, 1), SimuTool_GetNodePowerType(objNodePower, 1))
                            Simu_Check_GroundFault(myObj, SimuTool_GetNodePowerType(myObj, 1), SimuTool_GetNodePowerType(objNodePower, 1))
                            Simu_Check_ShortCircuit(myObj, SimuTool_GetNodePowerType(myObj, 3), SimuTool_GetNodePowerType(objNodePower, 2))
                            Simu_Check_GroundFault(myObj, SimuTool_GetNodePowerType(myObj, 3), SimuTool_GetNodePowerType(objNodePower, 2))
                            Simu_Check_ShortCircuit(myObj, SimuTool_GetNodePowerType(myObj, 5), SimuTool_GetNodePowerType(objNodePower, 3))
                            Simu_Check_GroundFault(myObj, SimuTool_GetNodePowerType(myObj, 5), SimuTool_GetNodePowerType(objNodePower, 3))
                        End If
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        ' In State0 only the pair 11,12 is checked. The main poles and the
                        ' connected-object lookup are not reached.
                        Simu_Check_ShortCircuit(myObj, 11, 12)
                        Simu_Check_GroundFault(myObj, 11, 12)
                    End If

                Case Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC, Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC
                    ' State0 checks pair 6,7 and State1 checks pair 4,5. Other states check
                    ' nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 6, 7)
                        Simu_Check_GroundFault(myObj, 6, 7)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 4, 5)
                        Simu_Check_GroundFault(myObj, 4, 5)
                    End If

                Case Enum_ObjType.Mounting_DINDevRelayPlug1Change
                    ' Terminal 3 is shared: State0 checks 3,4 and State1 checks 3,5.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If

                Case Enum_ObjType.Mounting_DINDevRelayPlug2Change, Enum_ObjType.Mounting2D_DINDevRelayPlug2Change
                    ' Two changeover contacts, with shared terminals 3 and 6. State0 pairs each
                    ' with the next number (4, 7) and State1 with the one after (5, 8).
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 6, 7)
                        Simu_Check_GroundFault(myObj, 6, 7)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                        Simu_Check_ShortCircuit(myObj, 6, 8)
                        Simu_Check_GroundFault(myObj, 6, 8)
                    End If

                Case Enum_ObjType.Mounting2D_DINDevRelayPlug4Change
                    ' Shared terminals step by three: 3, 6, 9 and 12. State0 pairs each with
                    ' shared+1 and State1 with shared+2, so shared 9 gives 9,10 in State0 and 9,11
                    ' in State1.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                        Simu_Check_ShortCircuit(myObj, 6, 7)
                        Simu_Check_GroundFault(myObj, 6, 7)
                        Simu_Check_ShortCircuit(myObj, 9, 10)
                        Simu_Check_GroundFault(myObj, 9, 10)
                        Simu_Check_ShortCircuit(myObj, 12, 13)
                        Simu_Check_GroundFault(myObj, 12, 13)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                        Simu_Check_ShortCircuit(myObj, 6, 8)
                        Simu_Check_GroundFault(myObj, 6, 8)
                        Simu_Check_ShortCircuit(myObj, 9, 11)
                        Simu_Check_GroundFault(myObj, 9, 11)
                        Simu_Check_ShortCircuit(myObj, 12, 14)
                        Simu_Check_GroundFault(myObj, 12, 14)
                    End If

                Case Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1
                    ' Both State0 and State1 check 3,4, and only State2 checks 3,5.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2, Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2
                    ' Unlike the Mt1 variant above, State0 checks nothing here. State1 checks 3,4
                    ' and State2 checks 3,5.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1
                    ' State0 checks 3,4, while State1 and State2 both check 3,5.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2
                    ' The four states split in halves: 0 and 1 check 3,4, and 2 and 3 check 3,5.
                    ' The same rule covers both Mt1 and Mt2.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1
                    ' States 0 and 2 check 3,4, and only State1 checks 3,5.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1, Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1
                    ' Only State1 (pair 3,4) and State3 (pair 3,5) are checked. State0 and State2
                    ' check nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1
                    ' State1 checks 3,5 and State2 checks 3,4. This is the reverse of the
                    ' FlasherOff mapping below.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    End If
                Case Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1, Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                    ' State1 checks 3,4 and State2 checks 3,5. State0 checks nothing.
                    If myObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                        Simu_Check_ShortCircuit(myObj, 3, 4)
                        Simu_Check_GroundFault(myObj, 3, 4)
                    ElseIf myObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                        Simu_Check_ShortCircuit(myObj, 3, 5)
                        Simu_Check_GroundFault(myObj, 3, 5)
                    End If

                Case Else
                    ' Types not listed above get no pair or set/reset checks. They have still been
                    ' through the power-source and PE checks earlier in the loop.
                    Continue For
            End Select


        Next myObj

    End Sub




End Class
