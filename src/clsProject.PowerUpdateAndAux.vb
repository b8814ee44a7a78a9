' Spreads power-simulation groups and types between nodes that share a link, and reports short
' circuits, ground faults and direct connections between power sources. It also holds smaller
' helpers: a readiness test for mono transformers, a search for the thermal block paired with a
' contactor, a count of nodes by power type, and state propagation from coils and devices to their
' auxiliary contacts. All of them work on the project's Objects collection. The node routines read
' and write each DrawNode's PowerSimuGroup and PowerSimuType. The auxiliary routines rewrite
' DrawInfoState on contacts found by shared DrawID name and, for mounting devices, by exact
' position offsets.
Imports System.Net.NetworkInformation

Partial Public Class clsProject

    ''' <summary>
    ''' Copies the donor node's group and type onto every schematic or mounting node with the same
    ''' Link whose group is still 0. Linked nodes already in the donor's group go through the
    ''' short-circuit check, and then the ground-fault check only if no short circuit was reported.
    ''' Linked nodes in a different group log an error, unless both owning objects are ground
    ''' systems.
    ''' </summary>
    Private Sub SimuTool_NodePower_Update(node_link As Integer, obj As clsObject, ID As Integer)
        ' Unlinked nodes are never spread to, because every node with Link 0 would otherwise
        ' match every other one.
        If node_link = 0 Then Exit Sub

        ' The donor is whatever SimuTool_GetNode_PowerTypeNotTBD returns for obj and ID; without
        ' one there is nothing to spread, so the method leaves every node untouched.
        Dim donor_node = SimuTool_GetNode_PowerTypeNotTBD(obj, ID)
        If donor_node Is Nothing Then Exit Sub

        ' The group to spread normally comes from the donor node itself; the transformer case
        ' below may replace it.
        Dim donor_sequence = donor_node.PowerSimuGroup
        'Transformator hack - okey, some kind of nasty hack'n'cheat, but in some cases, offical *PowerSequence definition* mixed with *PowerContact control* would give wrong results.

        If obj.Type = mdl_Object.Enum_ObjType.Wiring_EConvTrafoMono OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevTrafoMono4M OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M Then
            ' For the three mono transformer types, only the group is taken from the object's node
            ' with ID 3, while the type still comes from donor_node. First throws if the object
            ' has no node with ID 3.
            donor_sequence = obj.DrawNode.First(Function(n) n.ID = 3).PowerSimuGroup
        End If

        ' Only schematic and mounting objects are visited; they are the ones that carry nodes.
        For Each obj_x In Objects.Where(Function(o) o.IsSchematic OrElse o.IsMounting)

            ' Every matching node is visited, including nodes on obj itself, so the donor's own
            ' link partners are checked like any other.
            For Each n In obj_x.DrawNode.Where(Function(n1) n1.Link = node_link)

                ' Group 0 marks a node not yet reached by spreading, so it simply inherits the
                ' donor's group and type.
                If n.PowerSimuGroup = 0 Then
                    n.PowerSimuGroup = donor_sequence
                    n.PowerSimuType = donor_node.PowerSimuType
                ElseIf n.PowerSimuGroup = donor_sequence Then
                    ' The owner is found by searching Objects for the node instance; it always
                    ' succeeds here because n was taken from an object in Objects.
                    Dim obj_x1 = Objects.First(Function(o) o.DrawNode.Contains(n))
                    ' Simu_Check_ShortCircuit's Boolean result gates the ground-fault check, so a
                    ' node reports at most one of the two conditions per visit.
                    If Not Simu_Check_ShortCircuit(obj_x1, n.PowerSimuType, donor_node.PowerSimuType) Then
                        Simu_Check_GroundFault(obj_x1, n.PowerSimuType, donor_node.PowerSimuType)
                    End If
                ElseIf n.PowerSimuGroup <> donor_sequence Then
                    ' Both owners are looked up so their categories can be compared and their
                    ' names put into the message.
                    Dim obj_x1 = Objects.First(Function(o) o.DrawNode.Contains(n))
                    ' First throws if donor_node does not belong to any object in Objects.
                    Dim obj_x2 = Objects.First(Function(o) o.DrawNode.Contains(donor_node))

                    ' The error is suppressed only when both owners are ground systems; for
                    ' example, a ground object and a ground object in different groups stay
                    ' silent, but a ground object and any other category are reported.
                    If SimuTool_ObjSimuCategory(obj_x1) <> Enum_ObjSimuCategory.GroundSystem OrElse SimuTool_ObjSimuCategory(obj_x2) <> Enum_ObjSimuCategory.GroundSystem Then
                        ' DrawID?.Name yields Nothing for an object without DrawID, which
                        ' concatenates as an empty name instead of throwing.
                        SimuLog_AddMessage(Enum_SimuLog_Level.Error, "Direct connection detected between power sources '" & obj_x1.DrawID?.Name & "' and '" & obj_x2.DrawID?.Name & "'.")
                    End If
                End If

            Next
        Next

    End Sub

    ''' <summary>
    ''' Returns True only while nodes 1 and 2 pass SimuTool_NodePower_ValidForActivationMono and
    ''' nodes 3 and 4 both still have power type TBD. Once either node 3 or 4 has a type, the result
    ''' is False.
    ''' </summary>
    Private Function SimuTool_NodePower_TrafoMono_CanTransfer(obj As clsObject) As Boolean
        If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) AndAlso (SimuTool_GetNodePowerType(obj, 3) = mdlDrawNode.Enum_DrawNode_PowerType.TBD) AndAlso (SimuTool_GetNodePowerType(obj, 4) = mdlDrawNode.Enum_DrawNode_PowerType.TBD) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Finds the thermal block stacked on a contactor by exact geometry. It looks for the first
    ''' object of the matching thermal type at the same X whose Y differs by exactly the expected
    ''' distance. It returns Nothing when there is none.
    ''' </summary>
    Private Function SimuTool_NodePower_ConnectedTH(obj As clsObject) As clsObject

        ' This type pairs with the Mounting TH type at a 25-unit vertical distance. For example, a
        ' contactor at (100, 50) matches a block at (100, 75) or (100, 25).
        If obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC Then
            For Each obj1 In Objects.Where(Function(o) o.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC)
                ' X must match exactly; the comparison has no tolerance, so a block shifted
                ' slightly is not found.
                If obj1.XY.X = obj.XY.X Then
                    If Math.Abs(obj1.XY.Y - obj.XY.Y) = 25 Then
                        Return obj1
                    End If
                End If
            Next
        Else
            ' Every other object type passed in, not only the 2D contactor, is searched against
            ' the Mounting2D TH type.
            For Each obj1 In Objects.Where(Function(o) o.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC)
                If obj1.XY.X = obj.XY.X Then
                    ' Single-precision equality at 24.5; a 2D contactor at Y=10 pairs with a block
                    ' at Y=34.5 or Y=-14.5.
                    If Math.Abs(obj1.XY.Y - obj.XY.Y) = 24.5F Then
                        Return obj1
                    End If
                End If
            Next
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 0 when no schematic or mounting node has this power type.
    ''' </summary>
    Private Function SimuTool_NodePower_Count(node_powertype As mdlDrawNode.Enum_DrawNode_PowerType) As Integer

        ' Each node with this type counts once, so an object carrying several such nodes adds
        ' several to the total.
        Dim count As Integer = 0
        ' Only schematic and mounting objects are counted, the same set that
        ' SimuTool_NodePower_Update spreads over.
        For Each obj In Objects.Where(Function(o) o.IsSchematic OrElse o.IsMounting)
            For Each n In obj.DrawNode.Where(Function(n1) n1.PowerSimuType = node_powertype)
                count += 1
            Next
        Next
        Return count

    End Function

    ''' <summary>
    ''' Re-runs auxiliary propagation for every 3-pole thermal relay, so their thermal contacts
    ''' follow the relay's current state.
    ''' </summary>
    Private Sub Simu_State_Update_Aux_ByUserClick()
        For Each obj In Objects
            If obj.Type = mdl_Object.Enum_ObjType.Wiring_ProtectionThermalRelay3P Then
                SimuTool_State_Update_Aux_ByObj(obj)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Treats obj as the driving device and visits every object sharing its DrawID name. obj must
    ''' have a DrawID, because its Name is read without a null check. obj itself is also visited,
    ''' but its own type never appears among the contact types, so no case fires for it.
    ''' </summary>
    Private Sub SimuTool_State_Update_Aux_ByObj(obj As clsObject)

        For Each obj_x In Objects.Where(Function(o) o.DrawID?.Name = obj.DrawID.Name)

            ' Select Case True runs only the first case whose condition holds, so each obj_x
            ' receives at most one update.
            Select Case True
                ' A standard coil drives plain auxiliary contacts and power contacts alike.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilStandard AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeover OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_PowerContact2P OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_PowerContact3P OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_PowerContact4P)
                    Dim obj_interlock = SimuTool_Wiring_MecInterlockWith(obj)
                    ' A mechanical interlock partner that is not in State0 blocks the coil from
                    ' moving any contact.
                    If obj_interlock Is Nothing OrElse obj_interlock.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                        ' In this follow pattern, a contact moves from State0 to State1 while the
                        ' coil is in State1, and from State1 back to State0 otherwise. Contacts in
                        ' any other state are left as they are.
                        If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                                obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                            End If
                        ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    End If

                ' A mechanically latched coil toggles its contacts on every call, regardless of
                ' the coil's own state. State0 becomes State1, and anything else becomes State0,
                ' so two calls restore the original state.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilLatchedMechanical AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeover)
                    If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' A magnetically latched coil sets its contacts in State1 and resets them in
                ' State3. Any other coil state leaves the contacts latched where they are.
                Case (obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilLatchedMagnetic1 OrElse obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilLatchedMagnetic2) AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeover)
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State3 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' On-delay coils drive only the on-delay contact types, with the same follow
                ' pattern and no interlock check.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilOnDelay AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNOOnDelay OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNCOnDelay OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeoverOnDelay)
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' Off-delay coils follow the same pattern, restricted to the off-delay contact
                ' types.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilOffDelay AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNOOffDelay OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNCOffDelay OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeoverOffDelay)
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' On/off-delay coils follow the same pattern, restricted to the on/off-delay
                ' contact types.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilOnOffDelay AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNOOnOffDelay OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNCOnOffDelay OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay)
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' State1 closes a contact that is in State0, and State2 opens it only from State1.
                ' Any other coil state forces the contact to State0, whatever state it was in.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_CoilIntermittent AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactChangeover)
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                        End If
                    Else
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' The thermal relay reaches only the thermal auxiliary contacts, using the follow
                ' pattern.
                Case obj.Type = mdl_Object.Enum_ObjType.Wiring_ProtectionThermalRelay3P AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNOThermal OrElse obj_x.Type = mdl_Object.Enum_ObjType.Wiring_AuxContactNCThermal)
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' Besides a shared name, a 2-pole modular contactor's auxiliary module must sit at
                ' the same Y and exactly 7.5 units away in X. For example, a contactor at X=40
                ' matches an auxiliary module at X=32.5 or X=47.5.
                Case (obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NO OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P1NO1NC OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod2P2NC) AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NC) AndAlso Math.Abs(obj_x.XY.X - obj.XY.X) = 7.5F AndAlso obj_x.XY.Y = obj.XY.Y
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' 4-pole modular contactors use a 12.5-unit side offset. A contactor at X=40
                ' matches an auxiliary module at X=27.5 or X=52.5.
                Case (obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NO OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P3NO1NC OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P2NO2NC OrElse obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorMod4P4NC) AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux1NO1NC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorModAux2NC) AndAlso Math.Abs(obj_x.XY.X - obj.XY.X) = 12.5F AndAlso obj_x.XY.Y = obj.XY.Y
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' Side-mounted auxiliary blocks on this contactor sit 12.5 units away in X at the
                ' same Y.
                Case obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux1NO1NC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NC) AndAlso Math.Abs(obj_x.XY.X - obj.XY.X) = 12.5F AndAlso obj_x.XY.Y = obj.XY.Y
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' The 2D contactor variant uses the same 12.5-unit side offset with its own 2D
                ' auxiliary types.
                Case obj.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC AndAlso (obj_x.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC OrElse obj_x.Type = mdl_Object.Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC) AndAlso Math.Abs(obj_x.XY.X - obj.XY.X) = 12.5F AndAlso obj_x.XY.Y = obj.XY.Y
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                ' The 2NO2NC auxiliary block must sit at exactly the contactor's position. It
                ' cannot clash with the side-block case above, because that case accepts only the
                ' other auxiliary types.
                Case obj.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorInd3P1NO1NC AndAlso obj_x.Type = mdl_Object.Enum_ObjType.Mounting_DINDevContactorIndAux2NO2NC AndAlso obj_x.XY.X = obj.XY.X AndAlso obj_x.XY.Y = obj.XY.Y
                    If obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        If obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0 Then
                            obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        End If
                    ElseIf obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1 Then
                        obj_x.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
            End Select

        Next

    End Sub

End Class
