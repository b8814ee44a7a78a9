' Advances the simulated state of coil, contactor, relay and timer objects by testing power on
' chosen node pairs and stepping obj.DrawInfoState through a fixed sequence for each type.
' Simu_State_Update_CoilAndAux walks Me.Objects once, branches on obj.Type, and for wiring coils
' and contactors hands the object to SimuTool_State_Update_Aux_ByObj so its auxiliary contacts
' follow the new state. Delayed and latching types keep their progress between calls in
' obj.FTimers, in DrawInfoState and, for wall relays, in a flag, so repeated passes are needed for
' a delay or sequence to run to its end. Mechanical interlock partners are found by name lists
' held in interlock objects (wiring) or by fixed 12.5-unit offsets along the same row (mountings).
' Because objects are visited in list order, a partner read during a pass may already hold this
' pass's state or still hold the previous one.
Option Strict On
Imports System.Drawing.Drawing2D

Partial Public Class clsProject

    ''' <summary>
    ''' One pass over all objects: each matching type has its DrawInfoState rewritten from its
    ''' current power check and its previous state, and any type not listed in the Select Case is
    ''' left unchanged.
    ''' </summary>
    Private Sub Simu_State_Update_CoilAndAux()
        For Each obj As clsObject In Me.Objects
            Select Case obj.Type
                ' Modular DIN contactors keep no memory: nodes 1 and 2 decide State1 or State0
                ' afresh on every pass.
                Case Is = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NO, mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC,
                       mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NC, mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NO,
                       mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC, mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC,
                       mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NC
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
                    ' Runs on both the powered and unpowered paths, so the aux contacts release as
                    ' well as pull in.
                    SimuTool_State_Update_Aux_ByObj(obj)

                Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC
                    ' The independent contactor's coil is tested on nodes 7 and 8, not 1 and 2.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 7, 8) = True Then
                        Dim evObj As clsObject = SimuTool_Mounting_MecInterlockWith(obj)
                        ' Power alone is not enough: the contactor pulls in only when it has no
                        ' interlock partner or the partner is in State0. Example: two interlocked
                        ' contactors that were both off are powered in the same pass; the first
                        ' one in list order sees its partner at State0 and goes to State1, the
                        ' second then sees State1 and stays at State0.
                        If evObj Is Nothing OrElse evObj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        Else
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
                    SimuTool_State_Update_Aux_ByObj(obj)

                ' Same rule as the independent contactor above, but the partner is found with the
                ' 2D lookup and the 2D types.
                Case mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC
                    If SimuTool_NodePower_ValidForActivationMono(obj, 7, 8) = True Then
                        Dim evObj As clsObject = SimuTool_Mounting2D_MecInterlockWith(obj)
                        If evObj Is Nothing OrElse evObj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        Else
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
                    SimuTool_State_Update_Aux_ByObj(obj)

                ' A standard coil follows power on nodes 1 and 2 directly, and its aux contacts
                ' are refreshed on every pass.
                Case mdl_Object.Enum_ObjType.Wiring_CoilStandard
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
                    SimuTool_State_Update_Aux_ByObj(obj)

                ' Mechanically latched coil: on power, only the State0-to-State1 transition calls
                ' the aux update, so the aux contacts are not refreshed again while it stays
                ' powered; the unpowered branch sets State0 without calling it.
                Case mdl_Object.Enum_ObjType.Wiring_CoilLatchedMechanical
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case mdl_Object.Enum_ObjType.Wiring_CoilLatchedMagnetic1, mdl_Object.Enum_ObjType.Wiring_CoilLatchedMagnetic2
                    ' Two activation checks with different node orders and PowerType.TBD select
                    ' the two latch directions; the ElseIf check runs only when the first one
                    ' fails, so if both would pass the first one wins.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 3, 2, mdlDrawNode.Enum_DrawNode_PowerType.TBD) = True Then
                        ' Sequence traced: State0, first check passes -> State1; power removed ->
                        ' State2; second check passes -> State3; power removed -> State0. The aux
                        ' update runs only on entry to State1 or State3, never on the unpowered
                        ' steps.
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 OrElse obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    ElseIf SimuTool_NodePower_ValidForActivationMono(obj, 2, 3, 1, mdlDrawNode.Enum_DrawNode_PowerType.TBD) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 OrElse obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    Else
                        ' With neither check passing, State1 becomes State2 and State3 becomes
                        ' State0; State0 and State2 stay as they are.
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                ' On-delay coil: DrawInfoState becomes State1 as soon as power is seen, but the
                ' aux contacts are updated only on passes where FTimers(0) has elapsed; while it
                ' has not, Start is called again on every powered pass.
                Case mdl_Object.Enum_ObjType.Wiring_CoilOnDelay
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        If obj.FTimers(0).Elapsed = False Then
                            obj.FTimers(0).Start()
                        Else
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        ' Losing power stops the timer and refreshes the aux contacts at once, so
                        ' the drop-out is immediate.
                        obj.FTimers(0).Stop()
                        SimuTool_State_Update_Aux_ByObj(obj)
                    End If

                Case mdl_Object.Enum_ObjType.Wiring_CoilOffDelay
                    ' Off-delay coil: power sets State1, stops the timer and switches the aux
                    ' contacts at once.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        obj.FTimers(0).Stop()
                        SimuTool_State_Update_Aux_ByObj(obj)

                    ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 OrElse obj.FTimers(0).Elapsed = True Then
                        ' Entered on the first unpowered pass after State1, or later once the
                        ' timer has elapsed. The first entry sets State0 and starts FTimers(0). On
                        ' the next unpowered passes the state is State0 and the timer has not
                        ' elapsed, so the branch is skipped. Once Elapsed is True the branch runs
                        ' again, stops the timer and only then updates the aux contacts.
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        If obj.FTimers(0).Elapsed = False Then
                            obj.FTimers(0).Start()
                        Else
                            obj.FTimers(0).Stop()
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    End If

                ' Timer 0 delays pull-in and timer 1 delays drop-out. Power stops timer 1, both are
                ' stopped when the drop-out delay has finished, and aux contacts switch at the end
                ' of each delay.
                Case mdl_Object.Enum_ObjType.Wiring_CoilOnOffDelay
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        obj.FTimers(1).Stop()
                        If obj.FTimers(0).Elapsed = False Then
                            obj.FTimers(0).Start()
                        Else
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 OrElse obj.FTimers(1).Elapsed = True Then
                        ' Same drop-out pattern as the off-delay coil, but on FTimers(1), so the
                        ' pull-in timer FTimers(0) is stopped here as well.
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        If obj.FTimers(1).Elapsed = False Then
                            obj.FTimers(1).Start()
                        Else
                            obj.FTimers(0).Stop()
                            obj.FTimers(1).Stop()
                            SimuTool_State_Update_Aux_ByObj(obj)
                        End If
                    End If

                Case mdl_Object.Enum_ObjType.Wiring_CoilIntermittent
                    ' Intermittent coil: the state changes only on powered passes where
                    ' FTimers(0).Running is False. Each such pass restarts the timer and toggles
                    ' State1/State2, with State0 or any other state going to State1, so the toggle
                    ' rate depends on how long the timer stays running.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.FTimers(0).Running = False Then
                            obj.FTimers(0).Start()
                            If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                            ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                            Else
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                            End If
                        End If
                    Else
                        ' Loss of power stops the timer and resets to State0; the aux update below
                        ' runs in both cases.
                        obj.FTimers(0).Stop()
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
                    SimuTool_State_Update_Aux_ByObj(obj)

                Case mdl_Object.Enum_ObjType.Mounting_WallDevRelay1P2St1, mdl_Object.Enum_ObjType.Mounting_WallDevRelay1P2St2,
                     mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay1P2St1, mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay1P2St2
                    ' Edge detection: Flag_Mounting_WallDevRelay12P24S holds the power seen on the
                    ' last pass, so each rising edge on nodes 2 and 3 advances the state only
                    ' once, however long the pulse lasts.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 2, 3) = True AndAlso obj.Flag_Mounting_WallDevRelay12P24S = False Then
                        obj.Flag_Mounting_WallDevRelay12P24S = True
                        ' Rising edges go State0 -> State1 and State2 -> State3, and falling edges
                        ' go State1 -> State2 and State3 -> State0. Two full pulses therefore run
                        ' 0 -> 1 -> 2 -> 3 -> 0.
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                        End If
                    ElseIf SimuTool_NodePower_ValidForActivationMono(obj, 2, 3) = False AndAlso obj.Flag_Mounting_WallDevRelay12P24S = True Then
                        ' On a falling edge the flag is cleared first, so that the next rising
                        ' edge is seen again.
                        obj.Flag_Mounting_WallDevRelay12P24S = False
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St1, mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St2, mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St2inview,
                     mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay2P4St1, mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay2P4St2
                    ' The two-pole variant tests nodes 3 and 4 and cycles through eight states
                    ' with the same flag-based edge detection. Rising edges move from an even
                    ' state to the next odd one, falling edges from an odd state to the next even
                    ' one, and State7 wraps to State0, so four full pulses make one cycle.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 3, 4) = True AndAlso obj.Flag_Mounting_WallDevRelay12P24S = False Then
                        obj.Flag_Mounting_WallDevRelay12P24S = True
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State4 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State5
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State6 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State7
                        End If
                    ElseIf SimuTool_NodePower_ValidForActivationMono(obj, 3, 4) = False AndAlso obj.Flag_Mounting_WallDevRelay12P24S = True Then
                        obj.Flag_Mounting_WallDevRelay12P24S = False
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State4
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State5 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State6
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State7 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If


                Case Is = mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug1Change,
                        mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug2Change,
                        mdl_Object.Enum_ObjType.Mounting2D_DINDevRelayPlug2Change,
                        mdl_Object.Enum_ObjType.Mounting2D_DINDevRelayPlug4Change
                    ' Plug-in relays follow power on nodes 1 and 2 directly and have no aux update
                    ' call.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case Is = mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch, mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch
                    ' Latching plug-in relays use the same two-check four-state sequence as the
                    ' magnetically latched coils, but without aux updates.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 3, 2, mdlDrawNode.Enum_DrawNode_PowerType.TBD) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 OrElse obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf SimuTool_NodePower_ValidForActivationMono(obj, 2, 3, 1, mdlDrawNode.Enum_DrawNode_PowerType.TBD) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 OrElse obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                        End If
                    Else
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2,
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2
                    ' On-delay timer module: State1 while FTimers(0) is running after power,
                    ' State2 once it has elapsed, and State0 with the timer stopped as soon as
                    ' power is lost.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.FTimers(0).Elapsed = False Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        Else
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        End If
                    Else
                        obj.FTimers(0).Stop()
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1
                    ' Off-delay timer module: power holds State1. The first unpowered pass from
                    ' State1 starts FTimers(0) and moves to State2, and State2 drops to State0
                    ' only when the timer has elapsed.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj.FTimers(0).Start()
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                    ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                        If obj.FTimers(0).Elapsed = True Then
                            obj.FTimers(0).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1
                    ' On/off-delay module with one timer: State1 is the on-delay, State2 is on,
                    ' and State3 is the off-delay, with FTimers(0) reused for both delays.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 AndAlso obj.FTimers(0).Elapsed = True Then
                            obj.FTimers(0).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            obj.FTimers(0).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        End If
                    Else
                        ' Losing power from State2 starts the off-delay, and State3 waits for it
                        ' to elapse. Losing power in State0 or State1 cancels everything and goes
                        ' to State0.
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            If obj.FTimers(0).Elapsed = True Then
                                obj.FTimers(0).Stop()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                            End If
                        Else
                            obj.FTimers(0).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2
                    ' Same four-state sequence as the one-timer module, but the off-delay runs on
                    ' FTimers(1), so the on-delay timer is not reused.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 AndAlso obj.FTimers(0).Elapsed = True Then
                            obj.FTimers(0).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            obj.FTimers(1).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        End If
                    Else
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            obj.FTimers(1).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                            If obj.FTimers(1).Elapsed = True Then
                                obj.FTimers(1).Stop()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                            End If
                        Else
                            ' Losing power from State0 or State1 stops both timers and resets to
                            ' State0.
                            obj.FTimers(0).Stop()
                            obj.FTimers(1).Stop()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1
                    ' Pulse module: powering from State0 starts FTimers(0) in State1, which
                    ' becomes State2 when the timer elapses and stays there until power is lost,
                    ' which stops the timer and resets to State0.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            If obj.FTimers(0).Elapsed = True Then
                                obj.FTimers(0).Stop()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                            End If
                        End If
                    Else
                        obj.FTimers(0).Stop()
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1
                    ' Star-delta module: State1 lasts one FTimers(0) period and State2 one
                    ' FTimers(1) period, and State3 then holds while power remains. Losing power
                    ' at any step stops both timers and returns to State0.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            ' The first timer is stopped before the second is started, so that
                            ' only one delay is timing at a time.
                            If obj.FTimers(0).Elapsed = True Then
                                obj.FTimers(0).Stop()
                                obj.FTimers(1).Start()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                            End If
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            If obj.FTimers(1).Elapsed = True Then
                                obj.FTimers(1).Stop()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3
                            End If
                        End If
                    Else
                        obj.FTimers(0).Stop()
                        obj.FTimers(1).Stop()
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1,
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                    ' Flasher modules (both listed variants share this logic): while powered, the
                    ' state alternates between State1 and State2 each time FTimers(0) elapses.
                    ' Stop followed by Start begins the next period.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) = True Then
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj.FTimers(0).Start()
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            If obj.FTimers(0).Elapsed = True Then
                                obj.FTimers(0).Stop()
                                obj.FTimers(0).Start()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                            End If
                        ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                            If obj.FTimers(0).Elapsed = True Then
                                obj.FTimers(0).Stop()
                                obj.FTimers(0).Start()
                                obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                            End If
                        End If
                    Else
                        obj.FTimers(0).Stop()
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

            End Select
        Next

    End Sub

    ''' <summary>
    ''' Finds the wiring object that shares a mechanical interlock with obj. Each
    ''' Wiring_MecInterlock object lists names in DrawID.UserFunction, split on single spaces. obj's
    ''' name must appear exactly once across all interlocks, and the other names in that interlock
    ''' must match exactly one object; otherwise Nothing is returned. Example: "K1 K2" with obj
    ''' named K1 returns the object named K2, while "K1 K2 K3" with K2 and K3 both present returns
    ''' Nothing.
    ''' </summary>
    Public Function SimuTool_Wiring_MecInterlockWith(obj As clsObject) As clsObject
        Dim RelCount As Integer = 0
        Dim RelObj As clsObject = Nothing
        ' check if 1 and only 1 relay is set for this interlock
        For Each tmpObj As clsObject In From tmp1 As clsObject In Me.Objects Where tmp1.Type = mdl_Object.Enum_ObjType.Wiring_MecInterlock
            Dim Rels() As String = tmpObj.DrawID.UserFunction.Split(" "c)
            If Rels.Contains(obj.DrawID.Name) = True Then
                ' Counts every occurrence, so a name listed twice in one interlock, or in two
                ' interlocks, gives a count of 2 and no partner.
                RelCount += Rels.Count(Function(x) x = obj.DrawID.Name)
                ' RelObj temporarily holds the interlock object itself; it is reused below to hold
                ' the partner.
                RelObj = tmpObj
            End If
        Next
        If RelCount = 1 Then
            ' The counter is reused to count objects whose names match the other entries in the
            ' interlock.
            RelCount = 0
            Dim Rels() As String = RelObj.DrawID.UserFunction.Split(" "c)
            For Each tmpStr As String In From tmp1 As String In Rels Where tmp1 <> obj.DrawID.Name
                ' The null-conditional DrawID?.Name lets the query pass over objects that have no
                ' DrawID instead of throwing.
                Dim tmpCount As Integer = (From tmp2 As clsObject In Me.Objects.AsEnumerable Where tmp2.DrawID?.Name = tmpStr).Count
                If tmpCount > 0 Then
                    RelCount += tmpCount
                    ' If several names each match an object, RelObj keeps the last one found, but
                    ' the count check below then rejects it.
                    RelObj = (From tmp2 As clsObject In Me.Objects Where tmp2.DrawID?.Name = tmpStr).FirstOrDefault
                End If
            Next
            If RelCount = 1 Then
                Return RelObj
            End If
        End If

        ' nothing found
        Return Nothing
    End Function

    ''' <summary>
    ''' Positional interlock lookup for independent contactors: an interlock module must sit exactly
    ''' one 12.5-unit slot to one side on the same Y, and none on the other side. The partner is the
    ''' contactor two slots away on that side. Example: obj at X=100, an interlock at 112.5, none at
    ''' 87.5, and a contactor at 125 give the contactor at 125, as long as no interlock sits at
    ''' 137.5.
    ''' </summary>
    Private Function SimuTool_Mounting_MecInterlockWith(obj As clsObject) As clsObject
        If obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC Then
            Dim L1Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X - 12.5F, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndMecInterlock)
            Dim R1Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X + 12.5F, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndMecInterlock)
            ' Interlocks on both sides, or on neither side, fall through to Nothing.
            If L1Obj Is Nothing AndAlso R1Obj IsNot Nothing Then
                Dim R2Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X + 12.5F * 2, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC) 'nextobj
                If R2Obj IsNot Nothing Then
                    Dim R3Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X + 12.5F * 3, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndMecInterlock) 'nextobj
                    ' An interlock beyond the partner means the partner is chained further, and
                    ' then no partner is returned.
                    If R3Obj Is Nothing Then
                        Return R2Obj
                    End If
                End If
            ElseIf L1Obj IsNot Nothing AndAlso R1Obj Is Nothing Then
                Dim L2Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X - 12.5F * 2, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC)  'nextobj
                If L2Obj IsNot Nothing Then
                    Dim L3Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X - 12.5F * 3, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndMecInterlock) 'nextobj
                    If L3Obj Is Nothing Then
                        Return L2Obj
                    End If
                End If
            End If
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Same slot rule as the mounting lookup, using the 2D contactor and 2D interlock types at the
    ''' same 12.5-unit spacing.
    ''' </summary>
    Private Function SimuTool_Mounting2D_MecInterlockWith(obj As clsObject) As clsObject
        If obj.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC Then
            Dim L1Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X - 12.5F, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock)
            Dim R1Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X + 12.5F, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock)
            ' Only the side that has the single adjacent interlock is searched further; any other
            ' layout returns Nothing.
            If L1Obj Is Nothing AndAlso R1Obj IsNot Nothing Then
                Dim R2Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X + 12.5F * 2, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC) 'nextobj
                If R2Obj IsNot Nothing Then
                    Dim R3Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X + 12.5F * 3, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock) 'nextobj
                    If R3Obj Is Nothing Then
                        Return R2Obj
                    End If
                End If
            ElseIf L1Obj IsNot Nothing AndAlso R1Obj Is Nothing Then
                Dim L2Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X - 12.5F * 2, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC)  'nextobj
                If L2Obj IsNot Nothing Then
                    Dim L3Obj As clsObject = GetObjectByPosition(New PointF(obj.XY.X - 12.5F * 3, obj.XY.Y), mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock) 'nextobj
                    If L3Obj Is Nothing Then
                        Return L2Obj
                    End If
                End If
            End If
        End If

        Return Nothing
    End Function

End Class
