' Works out which drawing nodes of the project's Objects carry simulated power by repeatedly
' rewriting the PowerSimuType, PowerSimuGroup and Link values on their DrawNode lists. A single
' private method drives the work. In it, a Select Case over object types acts as a switching table
' that maps each DrawInfoState to the node pairs that conduct, and a second stage copies power
' between nodes that share a terminal ID. Power moves through SimuTool_NodePower_Update calls,
' given a link, a source object and a source node ID, and through direct copies of group and type
' in the second stage. The helpers SimuTool_NodePower_Count, SimuTool_ObjSimuCategory,
' SimuTool_GetNodeLink, SimuTool_NodePower_ConnectedTH and
' SimuTool_NodePower_TrafoMono_CanTransfer supply counts, categories, links and device conditions.
' Both stages visit only nodes still typed TBD with a non-zero Link, so the caller must set up
' sources and TBD nodes before calling.
Option Strict On
Option Explicit On
Imports ValleTro.clsProject

Partial Public Class clsProject


#Region "Simulation"

    ''' <summary>
    ''' Spreads power across the drawing until it settles. First, contactors that have a connected
    ''' object get their pole outputs 2, 4 and 6 reset. Then each pass does two things: it moves
    ''' power through switching devices according to their DrawInfoState, and after that it moves
    ''' power between the nodes of one terminal (same ID) of every object. Power that reaches an
    ''' object already visited in the current pass is only passed on in the next pass, which is why
    ''' the stages repeat until the TBD count stops changing.
    ''' </summary>
    Private Sub Simu_NodePower_Set_ByInOut()
        'Reset
        For Each mObj As clsObject In Objects.Where(Function(o) o.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC OrElse o.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC)
            ' The reset applies only when SimuTool_NodePower_ConnectedTH finds an object for the
            ' contactor. The same helper is asked again inside the switching stage, where a
            ' non-Nothing result changes how poles 1 to 6 pass power. The reset and that branch
            ' therefore work as a pair, and a change to one of them must be matched in the other.
            If SimuTool_NodePower_ConnectedTH(mObj) IsNot Nothing Then
                ' The value -1 is used rather than 0 because every node filter below keeps only
                ' nodes with Link <> 0. Nodes 2, 4 and 6 therefore stay candidates for a visit
                ' while no longer holding their own link. The object must carry a node with each
                ' of these IDs, since the result of FirstOrDefault is written to directly.
                mObj.DrawNode.FirstOrDefault(Function(n) n.ID = 2).Link = -1
                mObj.DrawNode.FirstOrDefault(Function(n) n.ID = 4).Link = -1
                mObj.DrawNode.FirstOrDefault(Function(n) n.ID = 6).Link = -1
            End If
        Next

        ' A count of nodes is never negative, so starting at -1 makes the first Do Until test
        ' fail. At least one full pass therefore runs, even when no node is TBD at all.
        Dim mOldCount As Integer = -1
        ' The loop ends only when a whole pass leaves the TBD count where it was. Example: with
        ' counts of 10, 6, 3 and 3, the test compares -1 with 10 and runs a pass, then 10 with 6
        ' and runs a pass, then 6 with 3 and runs a pass, then 3 with 3 and stops. That makes
        ' three passes, the last of which changed nothing.
        Do Until mOldCount = SimuTool_NodePower_Count(Enum_DrawNode_PowerType.TBD)
            ' The count is stored before the two stages run, so the next test compares the count
            ' before a pass with the count after it. Only the number of TBD nodes is compared, not
            ' which nodes they are. Nothing runs between this call and the one in the loop
            ' condition, so both calls see the same count.
            mOldCount = SimuTool_NodePower_Count(Enum_DrawNode_PowerType.TBD)
            'Set Power by In
            For Each mObj As clsObject In Objects.Where(Function(o) SimuTool_ObjSimuCategory(o) <> Enum_ObjSimuCategory.Wiring_PowerLine AndAlso SimuTool_ObjSimuCategory(o) <> Enum_ObjSimuCategory.Mounting_PowerLine AndAlso o.DrawNode.Any(Function(n) n.PowerSimuType = Enum_DrawNode_PowerType.TBD AndAlso n.Link <> 0))
                ' Only unpowered, linked nodes are visited; each takes power from the other end of
                ' its pair, so a pair behaves the same whichever side the supply comes from. If an
                ' update powers a later node of this same object, the lazy Where skips that node
                ' in this pass.
                For Each mNode As clsDrawNode In mObj.DrawNode.Where(Function(n) n.PowerSimuType = Enum_DrawNode_PowerType.TBD AndAlso n.Link <> 0)
                    ' Types that are not listed fall through with no update in this stage. Their
                    ' nodes can still be reached by the same-terminal stage below or through
                    ' another object's update. Most branches first test mObj.DrawInfoState, then
                    ' map the visited node's ID to the ID of its partner in the conducting pair.
                    ' The call receives the visited node's own link and that partner ID.
                    Select Case mObj.Type
                        ' This branch needs no DrawInfoState test, because
                        ' SimuTool_NodePower_TrafoMono_CanTransfer alone decides whether anything
                        ' passes for the three transformer types.
                        Case mdl_Object.Enum_ObjType.Wiring_EConvTrafoMono, mdl_Object.Enum_ObjType.Mounting_DINDevTrafoMono4M, mdl_Object.Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M
                            ' When CanTransfer is True, node 1 feeds the link of node 3 and node
                            ' 2 the link of node 4. Nothing flows from 3 or 4 back towards 1 or
                            ' 2 in this case. When it is False there is no Exit For, so the
                            ' remaining unpowered nodes are checked again and get the same
                            ' result.
                            If SimuTool_NodePower_TrafoMono_CanTransfer(mObj) Then
                                ' Unlike the other branches, the links here come from
                                ' SimuTool_GetNodeLink rather than mNode.Link. The updates
                                ' therefore target the links of nodes 3 and 4 even when the node
                                ' being visited is 1 or 2. The object must provide nodes 3 and 4
                                ' for these lookups.
                                SimuTool_NodePower_Update(SimuTool_GetNodeLink(mObj, 3), mObj, 1)
                                SimuTool_NodePower_Update(SimuTool_GetNodeLink(mObj, 4), mObj, 2)
                                ' Leaving the node loop here means the two updates run only once
                                ' per object per pass, whichever unpowered node was visited
                                ' first.
                                Exit For
                            End If

                        ' Nodes 1 and 2 are joined with no state test, so power crosses in either
                        ' direction in every DrawInfoState. Any other node IDs of this object are
                        ' left to the same-terminal stage.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevAccessNeutralLink, mdl_Object.Enum_ObjType.Mounting2D_DINDevAccessNeutralLink
                            If mNode.ID = 1 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                            ElseIf mNode.ID = 2 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                            End If

                            'SPST
                        Case mdl_Object.Enum_ObjType.Wiring_SwitchSPST, mdl_Object.Enum_ObjType.Wiring_SwitchLimitSPSTNO,
                            mdl_Object.Enum_ObjType.Wiring_RotarySwitch0I, mdl_Object.Enum_ObjType.Wiring_PushButtonNO,
                            mdl_Object.Enum_ObjType.Wiring_AuxContactNO, mdl_Object.Enum_ObjType.Wiring_AuxContactNOOnDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactNOOffDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactNOOnOffDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactNOThermal,
                            mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc1P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse1P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P, mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker1P,
                            mdl_Object.Enum_ObjType.Mounting_WallDevSPST, mdl_Object.Enum_ObjType.Mounting_WallDevPushButton, mdl_Object.Enum_ObjType.Mounting_DINDevLever1M, mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc1M, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitch0I1P,
                            mdl_Object.Enum_ObjType.Mounting2D_WallDevSPST, mdl_Object.Enum_ObjType.Mounting2D_WallDevPushButton, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB1M1P, mdl_Object.Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P
                            ' Every type in this list acts as one make contact between nodes 1 and
                            ' 2: State1 conducts, while State0 and every other state leave both
                            ' nodes unchanged by this branch. Example: on a switch in State1, a
                            ' TBD node 2 calls the update with its own link and source node 1, and
                            ' a TBD node 1 uses source node 2. Other node IDs of these types match
                            ' no test here.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If

                        ' The two contacts share one state value. State1 closes only the pair 1-2
                        ' and State2 closes only the pair 3-4, so the two pairs never conduct
                        ' together. State0 passes nothing on either pair.
                        Case mdl_Object.Enum_ObjType.Mounting_WallDevPushButtonInterlocked, mdl_Object.Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                            'SPSTNC
                        Case mdl_Object.Enum_ObjType.Wiring_SwitchLimitSPSTNC, mdl_Object.Enum_ObjType.Wiring_PushButtonNC, mdl_Object.Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch, mdl_Object.Enum_ObjType.Wiring_AuxContactNC, mdl_Object.Enum_ObjType.Wiring_AuxContactNCOnDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactNCOffDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactNCOnOffDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactNCThermal, mdl_Object.Enum_ObjType.Wiring_ProtectionFuse1P,
                            mdl_Object.Enum_ObjType.Mounting_PanelDevPushEmergency, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushEmergency
                            ' This is the reverse of the make group above: the pair 1-2 conducts
                            ' in State0 only, and any other state, State1 included, opens it.
                            ' Example: an emergency push button in State1 leaves a TBD node 2
                            ' unpowered even when node 1 carries power.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If

                            'DPST
                        Case mdl_Object.Enum_ObjType.Wiring_SwitchDPST, mdl_Object.Enum_ObjType.Wiring_PowerContact2P,
                            mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc2P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse2P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P,
                            mdl_Object.Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P, mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN, mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker2P,
                            mdl_Object.Enum_ObjType.Mounting_WallDevDPST, mdl_Object.Enum_ObjType.Mounting_DINDevLever1MCompact, mdl_Object.Enum_ObjType.Mounting_DINDevLever2M, mdl_Object.Enum_ObjType.Mounting_DINDevRCCB1MCompact, mdl_Object.Enum_ObjType.Mounting_DINDevRCCB2M, mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc2M,
                            mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NO, mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NO, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitch0I2P,
                            mdl_Object.Enum_ObjType.Mounting2D_WallDevDPST, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB1M1PN, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB1M2P, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB2M1PN, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB2M2P, mdl_Object.Enum_ObjType.Mounting2D_DINDevRCCB1M2P, mdl_Object.Enum_ObjType.Mounting2D_DINDevRCCB2M2P,
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P, mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO
                            ' Both poles switch together on State1, pairing 1 with 2 and 3 with 4.
                            ' There is no cross pairing, so power on pole 1 never reaches node 3
                            ' or node 4 through this branch. In State0 all four nodes are left to
                            ' other paths.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' The pairs are the same two poles as in the group above, but they close
                        ' in State0 instead of State1, so these auxiliary and fuse types conduct
                        ' while at rest.
                        Case mdl_Object.Enum_ObjType.Wiring_ProtectionFuse2P, mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NC, mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NC, mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' Power flows in one direction only. In State1, node 3 feeds node 1 and
                        ' node 4 feeds node 2. Power found on node 1 or 2 is never passed back to
                        ' node 3 or 4 in this stage.
                        Case mdl_Object.Enum_ObjType.Mounting_EnergyMetLN, mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLN
                            ' Any state other than State1 blocks both paths. A visit to node 3 or
                            ' node 4 matches no ID test, so those nodes can only be powered from
                            ' outside this branch.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                End If
                            End If

                        ' Only the pole 1-2 depends on the state. The pole 3-4 is tested outside
                        ' the state check and conducts in every state. Example: in State0, a TBD
                        ' node 4 still takes power from node 3, while a TBD node 2 stays unpowered
                        ' by this object.
                        Case mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc1PNT, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If
                            ' This is a separate If rather than an ElseIf of the state test. The
                            ' unswitched pair is therefore checked even when the state test above
                            ' has already failed.
                            If mNode.ID = 3 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                            ElseIf mNode.ID = 4 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                            End If

                        ' As for the disconnector above, the pair 3-4 conducts unconditionally.
                        ' The pair 1-2 follows the fuse pattern and conducts in State0 only, so a
                        ' state other than State0 cuts just the first pole.
                        Case mdl_Object.Enum_ObjType.Wiring_ProtectionFuse1PN
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If
                            If mNode.ID = 3 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                            ElseIf mNode.ID = 4 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                            End If

                        ' The two poles use different tests. The pair 1-2 needs exactly State1,
                        ' while the pair 3-4 needs only a state other than State0. Example: in
                        ' State2 pole 3-4 conducts and pole 1-2 does not; in State0 neither
                        ' conducts; in State1 both do.
                        Case mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN, mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact, mdl_Object.Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If
                            ' State1 also passes this test, so in State1 the two If blocks
                            ' together close all four paths. Any higher state closes only 3-4.
                            If mObj.DrawInfoState <> Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                            'TPel
                        Case mdl_Object.Enum_ObjType.Wiring_PowerContact3P,
                            mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc3P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse3P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P, mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker3P,
                            mdl_Object.Enum_ObjType.Mounting_DINDevLever3M, mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc3M, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitch0I3P,
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB3M3P, mdl_Object.Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P
                            ' Three poles switch together. In State1 each odd node pairs with the
                            ' next even node (1-2, 3-4, 5-6), and each visited node takes power
                            ' from its partner. Example: a TBD node 5 in State1 uses source node
                            ' 6. In State0 a visit changes nothing.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If

                        ' The three-pole pairing is the same as above, but it is closed in State0,
                        ' and the thermal relay type shares the fuse rule here. Any state other
                        ' than State0 opens all three poles at once.
                        Case mdl_Object.Enum_ObjType.Wiring_ProtectionFuse3P, mdl_Object.Enum_ObjType.Wiring_ProtectionThermalRelay3P
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If

                            'QPel
                        Case mdl_Object.Enum_ObjType.Wiring_PowerContact4P,
                            mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc4P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse4P, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P,
                            mdl_Object.Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P, mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN, mdl_Object.Enum_ObjType.Wiring_MiniatureCircuitBreaker4P,
                            mdl_Object.Enum_ObjType.Mounting_DINDevLever3MCompact, mdl_Object.Enum_ObjType.Mounting_DINDevLever4M, mdl_Object.Enum_ObjType.Mounting_DINDevRCCB4M, mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc4M,
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB2M3PN, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB2M4P, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB3M3PN, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB3M4P, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB4M3PN, mdl_Object.Enum_ObjType.Mounting2D_DINDevMCB4M4P, mdl_Object.Enum_ObjType.Mounting2D_DINDevRCCB4M4P,
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P
                            ' Four poles close together in State1, pairing 1-2, 3-4, 5-6 and 7-8.
                            ' Example: a TBD node 7 in State1 calls the update with its own link
                            ' and source node 8. In State0 the same visit changes nothing.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            End If

                        ' This is the four-pole fuse pattern: the same four pairs as above, closed
                        ' in State0 and opened by any other state.
                        Case mdl_Object.Enum_ObjType.Wiring_ProtectionFuse4P
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            End If

                        ' Power flows in one direction only, like the single-phase meter. In
                        ' State1, nodes 5 to 8 feed nodes 1 to 4 in order. Power on nodes 1 to 4
                        ' is not passed back.
                        Case mdl_Object.Enum_ObjType.Mounting_EnergyMetLLLN, mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLLLN
                            ' Any state other than State1 blocks all four paths. A visit to nodes
                            ' 5 to 8 matches no ID test here.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                End If
                            End If

                        ' The three poles follow State1, while the pair 7-8 sits outside the state
                        ' test and conducts in every state. Example: in State0, node 8 can still
                        ' take power from node 7, while nodes 1 to 6 get nothing from this object.
                        Case mdl_Object.Enum_ObjType.Wiring_ManualSwitchDisc3PNT, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If
                            ' This is its own If, so the fourth pair is checked whatever the
                            ' result of the state test above.
                            If mNode.ID = 7 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                            ElseIf mNode.ID = 8 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                            End If

                        ' This is the fuse variant with the same always-closed pair 7-8. The three
                        ' other pairs conduct in State0 only.
                        Case mdl_Object.Enum_ObjType.Wiring_ProtectionFuse3PN
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If
                            If mNode.ID = 7 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                            ElseIf mNode.ID = 8 Then
                                SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                            End If

                        ' This follows the single-pole fuse disconnector. The three poles need
                        ' exactly State1, while the pair 7-8 needs only a state other than State0.
                        ' Example: State2 passes power through 7-8 but not through nodes 1 to 6,
                        ' and State0 passes nothing at all.
                        Case mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN, mdl_Object.Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN, mdl_Object.Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact, mdl_Object.Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If
                            If mObj.DrawInfoState <> Enum_DrawInfoState.State0 Then
                                If mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            End If

                            'SPDT
                        Case mdl_Object.Enum_ObjType.Wiring_SwitchSPDT, mdl_Object.Enum_ObjType.Wiring_SwitchLimitSPDT, mdl_Object.Enum_ObjType.Wiring_RotarySwitchIII,
                            mdl_Object.Enum_ObjType.Wiring_AuxContactChangeover, mdl_Object.Enum_ObjType.Wiring_AuxContactChangeoverOnDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactChangeoverOffDelay, mdl_Object.Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay,
                            mdl_Object.Enum_ObjType.Mounting_WallDevSPDT, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitchIII, mdl_Object.Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT,
                            mdl_Object.Enum_ObjType.Mounting2D_WallDevSPDT, mdl_Object.Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT
                            ' This is a changeover with node 3 as the common terminal: State0
                            ' joins 3 to 1 and State1 joins 3 to 2. Any other state joins nothing.
                            ' The unused outer node gets no update from this object. Example: in
                            ' State1, a TBD node 3 takes power from node 2, and node 1 stays as it
                            ' was.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                            End If

                        ' Two changeover poles switch together, with commons 3 and 6: State0 joins
                        ' 1-3 and 4-6, and State1 joins 2-3 and 5-6. Each pole is tested in its
                        ' own If block, and the node IDs of the two poles do not overlap, so a
                        ' visited node matches at most one call.
                        Case mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitchIII2P
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                                If mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                                If mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If

                            'RotarySwitch0III
                        Case mdl_Object.Enum_ObjType.Wiring_RotarySwitch0III, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitch0III
                            ' State0 joins nothing here. State1 joins node 1 to the common node 3,
                            ' and State2 joins node 2 to node 3.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                            End If

                            'RotarySwitch0IIIIII
                        Case mdl_Object.Enum_ObjType.Wiring_RotarySwitch0IIIIII, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII
                            ' Node 4 is the common here. State1, State2 and State3 join it to
                            ' nodes 1, 2 and 3 in turn, and State0 joins nothing. Example: in
                            ' State2, a TBD node 4 takes power from node 2 and a TBD node 2 takes
                            ' it from node 4, while nodes 1 and 3 are ignored.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' The mapping is the same as in the branch above: State1 joins 1-3, State2
                        ' joins 2-3, and any other state, State0 included, joins nothing. This
                        ' holds for both the momentary and the maintained types.
                        Case mdl_Object.Enum_ObjType.Wiring_RotarySwitchI0II, mdl_Object.Enum_ObjType.Wiring_RotarySwitchI0IIMaintained,
                            mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitchI0II, mdl_Object.Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                            End If

                            'DPDT Rev
                        Case mdl_Object.Enum_ObjType.Wiring_SwitchDPDT, mdl_Object.Enum_ObjType.Mounting_WallDevDPDT, mdl_Object.Enum_ObjType.Mounting2D_WallDevDPDT
                            ' State0 pairs straight across (1-2, 3-4) and State1 crosses the pairs
                            ' (1-4, 2-3). Flipping the state therefore swaps which far node each
                            ' input feeds. Example: power on node 1 reaches a TBD node 2 in State0
                            ' but a TBD node 4 in State1.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If

                        ' One make pair and one break pair share the same state. State1 closes 1-2
                        ' and State0 closes 3-4, so in each of these two states exactly one pair
                        ' conducts, and in any other state neither does. Every listed push button
                        ' colour uses this rule.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC, mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC,
                            mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonRed, mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonYellow, mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonGreen, mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonBlue, mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonWhite, mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonGrey, mdl_Object.Enum_ObjType.Mounting_PanelDevPushButtonBlack,
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonRed, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonYellow, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonGreen, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonBlue, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonWhite, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonGrey, mdl_Object.Enum_ObjType.Mounting2D_PanelDevPushButtonBlack
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        Case mdl_Object.Enum_ObjType.Mounting_WallDevRelay1P2St1, mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay1P2St1
                            ' Power flows in one direction only, from node 2 to node 1, in State1
                            ' or State2. Power on node 1 does not return to node 2 here.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                ' Only a visit to node 1 causes an update, so in State1 or State2
                                ' a TBD node 2 gains nothing from this object.
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                            End If

                        ' Here the path 1-4 conducts in both directions, in State1 or State2.
                        ' State0 and all other states join nothing.
                        Case mdl_Object.Enum_ObjType.Mounting_WallDevRelay1P2St2, mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay1P2St2
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            End If

                        Case mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St1, mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay2P4St1
                            ' Every path runs one way out of node 3. In States 1 and 2 it feeds
                            ' both 1 and 2. In States 3 and 4 it feeds 1 only, and in States 5
                            ' and 6 2 only. State0 feeds nothing.
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                ' Nodes 1 and 2 both draw from node 3 when their states match, so
                                ' one source at node 3 can power both outputs in a single pass.
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State3 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State4 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State5 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State6 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' There are two paths, 1-6 and 2-5, each conducting in both directions.
                        ' States 1 and 2 close both paths, States 3 and 4 close only 1-6, States 5
                        ' and 6 close only 2-5, and State0 closes neither. The inview type uses
                        ' the same rule.
                        Case mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St2, mdl_Object.Enum_ObjType.Mounting_WallDevRelay2P4St2inview, mdl_Object.Enum_ObjType.Mounting2D_WallDevRelay2P4St2
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State3 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State4 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State5 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State6 Then
                                If mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                End If
                            End If

                        ' Only nodes 3 to 6 are switched, as pairs 3-4 and 5-6 in State1. Nodes 1
                        ' and 2 match no test for this type, so this stage never moves power
                        ' across them.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NO
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If

                        ' This has one make pair and one break pair: 3-4 conducts in State1 and
                        ' 5-6 in State0, so each of these two states opens the other pair.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' Both pairs, 3-4 and 5-6, conduct in State0 only. Any other state
                        ' isolates all four nodes here.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            End If

                        ' Four make pairs, from 3-4 to 9-10, all close in State1. Nodes 1 and 2
                        ' take no part in this branch.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NO
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 10)
                                ElseIf mNode.ID = 10 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)
                                End If
                            End If

                        ' The pairs 3-4, 5-6 and 7-8 close in State1, while 9-10 closes in State0.
                        ' In either of those two states some pair conducts, but never all four
                        ' together.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 10)
                                ElseIf mNode.ID = 10 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)
                                End If
                            End If

                        ' The pairs are split two and two: 3-4 and 5-6 conduct in State1, and 7-8
                        ' and 9-10 in State0.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 10)
                                ElseIf mNode.ID = 10 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)
                                End If
                            End If

                        ' This is like the split contactor above but on nodes 1 to 8: 1-2 and 3-4
                        ' conduct in State1, and 5-6 and 7-8 in State0.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 1 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                ElseIf mNode.ID = 2 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                ElseIf mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            End If

                        ' All four pairs, from 3-4 to 9-10, conduct in State0 only.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 10)
                                ElseIf mNode.ID = 10 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)
                                End If
                            End If

                        ' In State1 the pair 9-10 conducts in every case, while poles 1 to 6
                        ' depend on SimuTool_NodePower_ConnectedTH. In State0 only the pair 11-12
                        ' conducts. Any other state passes nothing.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC, mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 10)
                                ElseIf mNode.ID = 10 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)
                                End If
                                ' This is queried again for each visited node of the contactor. A
                                ' non-Nothing result here goes with the reset of nodes 2, 4 and 6
                                ' done before the loop under the same condition.
                                Dim mThObj As clsObject = SimuTool_NodePower_ConnectedTH(mObj)
                                ' With nothing connected, the three poles act as a plain
                                ' three-pole make contact, 1-2, 3-4 and 5-6, and use their own
                                ' links.
                                If mThObj Is Nothing Then
                                    If mNode.ID = 1 Then
                                        SimuTool_NodePower_Update(mNode.Link, mObj, 2)
                                    ElseIf mNode.ID = 2 Then
                                        SimuTool_NodePower_Update(mNode.Link, mObj, 1)
                                    ElseIf mNode.ID = 3 Then
                                        SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                    ElseIf mNode.ID = 4 Then
                                        SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                    ElseIf mNode.ID = 5 Then
                                        SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                    ElseIf mNode.ID = 6 Then
                                        SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                    End If
                                Else
                                    ' With a connected object, the poles carry power only while
                                    ' that object is in State0. In any other state of that object,
                                    ' nodes 1 to 6 get no update here even though the contactor is
                                    ' in State1. Example: with the contactor in State1 and the
                                    ' connected object in State1, power passes on 9-10 only.
                                    If mThObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                        If mNode.ID = 1 Then
                                            ' Unpowered odd nodes take power from the connected
                                            ' object instead of the contactor's own outputs. Node 1
                                            ' is fed by its node 1, node 3 by its node 2, and node
                                            ' 5 by its node 3, each on the contactor node's own
                                            ' link.
                                            SimuTool_NodePower_Update(mNode.Link, mThObj, 1)
                                        ElseIf mNode.ID = 2 Then
                                            ' Even nodes stay unpowered, so visiting node 2, 4 or 6
                                            ' lets node 1, 3 or 5 feed the connected object. The
                                            ' link used is taken from node 1, 2 or 3 of the
                                            ' connected object, not from the even node's own link,
                                            ' which was reset to -1 before the loop.
                                            SimuTool_NodePower_Update(SimuTool_GetNodeLink(mThObj, 1), mObj, 1)
                                        ElseIf mNode.ID = 3 Then
                                            SimuTool_NodePower_Update(mNode.Link, mThObj, 2)
                                        ElseIf mNode.ID = 4 Then
                                            SimuTool_NodePower_Update(SimuTool_GetNodeLink(mThObj, 2), mObj, 3)
                                        ElseIf mNode.ID = 5 Then
                                            SimuTool_NodePower_Update(mNode.Link, mThObj, 3)
                                        ElseIf mNode.ID = 6 Then
                                            SimuTool_NodePower_Update(SimuTool_GetNodeLink(mThObj, 3), mObj, 5)
                                        End If
                                    End If
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                ' With the contactor in State0, only the pair 11-12 conducts, and
                                ' poles 1 to 6 and the pair 9-10 pass nothing.
                                If mNode.ID = 11 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 12)
                                ElseIf mNode.ID = 12 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 11)
                                End If
                            End If


                        ' Only two contact pairs are switched: 6-7 in State0 and 4-5 in State1.
                        ' Nodes 1 to 3 have no branch, so this stage never moves power across them
                        ' for these types.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC, mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                End If
                            End If


                        ' This is a changeover with common node 3: State0 joins 3-4 and State1
                        ' joins 3-5. Other states join nothing.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug1Change '1P1C
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' There are two changeovers, with commons 3 and 6: State0 joins 3-4 and
                        ' 6-7, and State1 joins 3-5 and 6-8. The node IDs step by three from one
                        ' changeover to the next.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug2Change, mdl_Object.Enum_ObjType.Mounting2D_DINDevRelayPlug2Change
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)

                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                End If
                            End If

                        ' There are four changeovers, with commons 3, 6, 9 and 12. For a common c,
                        ' State0 joins c to c+1 and State1 joins c to c+2. Example: common 9 joins
                        ' node 10 in State0 and node 11 in State1.
                        Case mdl_Object.Enum_ObjType.Mounting2D_DINDevRelayPlug4Change
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)

                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)

                                ElseIf mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 10)
                                ElseIf mNode.ID = 10 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)

                                ElseIf mNode.ID = 12 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 13)
                                ElseIf mNode.ID = 13 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 12)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)

                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)

                                ElseIf mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 11)
                                ElseIf mNode.ID = 11 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)

                                ElseIf mNode.ID = 12 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 14)
                                ElseIf mNode.ID = 14 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 12)
                                End If
                            End If


                        ' This is a latching changeover with common node 4. States 0 and 3 join
                        ' 4-5, and States 1 and 2 join 4-6, so two state values map to each
                        ' contact position.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch '1P1C
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                                If mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                End If
                            End If

                        ' The same pattern is applied to two changeovers, with commons 4 and 7.
                        ' States 0 and 3 join 4-5 and 7-8, and States 1 and 2 join 4-6 and 7-9.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                                If mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)

                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 8)
                                ElseIf mNode.ID = 8 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 6)
                                ElseIf mNode.ID = 6 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)

                                ElseIf mNode.ID = 7 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 9)
                                ElseIf mNode.ID = 9 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 7)
                                End If
                            End If

                        ' This is a changeover with common node 3: States 0 and 1 join 3-4, and
                        ' State2 joins 3-5.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' Unlike the Mt1 variant, State0 joins nothing here. State1 joins 3-4 and
                        ' State2 joins 3-5.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' State0 joins 3-4, and States 1 and 2 join 3-5.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' States 0 and 1 join 3-4, and States 2 and 3 join 3-5. All four listed
                        ' types share this rule.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' States 0 and 2 join 3-4 and State1 joins 3-5, so the common moves to
                        ' node 5 only in the middle state.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1
                            If mObj.DrawInfoState = Enum_DrawInfoState.State0 OrElse mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' Only State1 (3-4) and State3 (3-5) conduct. State0 and State2 leave the
                        ' common node 3 isolated.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State3 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' State1 joins 3-5 and State2 joins 3-4, which is the reverse of the
                        ' FlasherOff branch below.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                        ' State1 joins 3-4 and State2 joins 3-5. State0 joins nothing.
                        Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                            If mObj.DrawInfoState = Enum_DrawInfoState.State1 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 4)
                                ElseIf mNode.ID = 4 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            ElseIf mObj.DrawInfoState = Enum_DrawInfoState.State2 Then
                                If mNode.ID = 3 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 5)
                                ElseIf mNode.ID = 5 Then
                                    SimuTool_NodePower_Update(mNode.Link, mObj, 3)
                                End If
                            End If

                    End Select

                Next
            Next

            'Set Power by out
            For Each mObj As clsObject In Objects.Where(Function(o) o.DrawNode.Any(Function(n) n.PowerSimuType = Enum_DrawNode_PowerType.TBD AndAlso n.Link <> 0))
                ' This stage runs after the state-based stage and, unlike it, includes power-line
                ' objects. For each unpowered, linked node mNode, every powered, linked node of the
                ' same object with the same ID (the same terminal, drawn as several nodes) is
                ' visited. Both filters are evaluated lazily, so a node that an update powers is
                ' skipped later in this same pass.
                For Each mNode As clsDrawNode In mObj.DrawNode.Where(Function(n) n.PowerSimuType = Enum_DrawNode_PowerType.TBD AndAlso n.Link <> 0)
                    Dim ln = mNode
                    ' The inner filter reads mNode.ID for each candidate. If the terminal has
                    ' several powered nodes, each one in turn overwrites the group and type and
                    ' triggers its own update. The last powered node in DrawNode order therefore
                    ' decides the final values. Example: TBD node A with powered nodes B (group 1)
                    ' and C (group 2), all with ID 2, ends in group 2 after two updates, both with
                    ' source ID 2.
                    For Each nNode As clsDrawNode In mObj.DrawNode.Where(Function(n) n.ID = mNode.ID AndAlso n.PowerSimuType <> Enum_DrawNode_PowerType.TBD AndAlso n.Link <> 0)
                        ' Before each update, ln takes nNode's group and type, so the terminal's
                        ' power reaches the outer node.
                        ln.PowerSimuGroup = nNode.PowerSimuGroup
                        ' Setting a type other than TBD takes the outer node out of the TBD count.
                        ' That is how the Do Until test sees progress made by this stage, and it
                        ' is why a pass that powers nodes only here still causes another pass.
                        ln.PowerSimuType = nNode.PowerSimuType
                        ' The link passed is always ln.Link, and the inner loop never assigns it.
                        ' The outer node's link is therefore updated from the terminal's power.
                        SimuTool_NodePower_Update(ln.Link, mObj, nNode.ID)
                    Next
                Next
            Next

        Loop


    End Sub


#End Region '"Simulation"

End Class
