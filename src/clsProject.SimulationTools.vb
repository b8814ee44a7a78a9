' Computes the simulated state of load objects in the project from the power data on their
' terminal nodes, and keeps a message list and counters for the simulation log.
' Simu_State_Update_Loads walks Objects and, by object type, asks one of the validation helpers
' whether the terminals carry a usable supply. Those helpers read each node's power group, power
' type and link through the SimuTool_GetNode* accessors, where a TBD type counts as unpowered and
' a group or link of 0 as absent. The answer is written to DrawInfoState: State0 is off, State1 is
' powered, and State2 marks a reversed phase sequence. Node power data must be filled in before
' the update runs, and the six-terminal actuator path also reads the DrawInfoState of 3-pole power
' contacts, so those must already be set.
Partial Public Class clsProject
    ''' <summary>
    ''' Counters behind the SimuLog_*Count properties; SimuLog_Clear zeroes them, and
    ''' SimuLog_MaxLevel only checks whether the error and warning counts are above zero.
    ''' </summary>
    Private _SimuLog_InfoCount As Integer
    Private _SimuLog_WarningCount As Integer
    Private _SimuLog_ErrorCount As Integer


#Region "State_Update"

    ''' <summary>
    ''' Recomputes DrawInfoState for load-type objects in one pass over Objects; any type not listed
    ''' in the Select keeps the state it already had. Each case reads only node data, so one load's
    ''' result does not depend on another load's, except for the front plates, which copy the socket
    ''' state.
    ''' </summary>
    Private Sub Simu_State_Update_Loads()

        For Each obj As clsObject In Objects

            Select Case obj.Type
                Case mdl_Object.Enum_ObjType.Wiring_ConnectionEleOutlet
                    ' Outlet: nodes 1 and 2 must be phase and neutral of one power group, and node
                    ' 3 must be a PE node that is either earthed through a grounding-system group
                    ' or tied into that same group.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2, 3, mdlDrawNode.Enum_DrawNode_PowerType.PE) Then 'works in mirror
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case mdl_Object.Enum_ObjType.Wiring_ActuatorMAT3T
                    ' Result 1 means a phase order L1-L2-L3 on nodes 1 to 3 or a rotation of it, 2
                    ' means the reversed order, and 0 means no valid supply; for example L2, L1,
                    ' L3 gives 2 and so State2.
                    Select Case SimuTool_NodePower_ValidForActivationTrif(obj, 1, 2, 3) 'Fw
                        Case 1
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        Case 2
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        Case Else
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End Select

                Case mdl_Object.Enum_ObjType.Wiring_ActuatorMAT6T, mdl_Object.Enum_ObjType.Mounting_ActuatorMAT6T, mdl_Object.Enum_ObjType.Mounting2D_ActuatorMAT6T
                    ' Uses the same 0/1/2 coding, but taken over both terminal groups (1-3 and
                    ' 4-6) of the six-terminal actuator; the Wiring, Mounting and Mounting2D
                    ' variants share this rule.
                    Select Case SimuTool_NodePower_ValidForActivationMAT6T(obj) 'Fw
                        Case 1
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                        Case 2
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State2
                        Case Else
                            obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End Select

                Case mdl_Object.Enum_ObjType.Wiring_SignalingLampRed, mdl_Object.Enum_ObjType.Wiring_SignalingLampYellow, mdl_Object.Enum_ObjType.Wiring_SignalingLampGreen, mdl_Object.Enum_ObjType.Wiring_SignalingLampBlue, mdl_Object.Enum_ObjType.Wiring_SignalingLampWhite, mdl_Object.Enum_ObjType.Mounting_WallDevLightBulb, mdl_Object.Enum_ObjType.Mounting_PanelDevLampRed, mdl_Object.Enum_ObjType.Mounting_PanelDevLampYellow, mdl_Object.Enum_ObjType.Mounting_PanelDevLampGreen, mdl_Object.Enum_ObjType.Mounting_PanelDevLampBlue, mdl_Object.Enum_ObjType.Mounting_PanelDevLampWhite, mdl_Object.Enum_ObjType.Mounting2D_WallDevLightBulb, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampRed, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampYellow, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampGreen, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampBlue, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampWhite
                    ' Lamps need only a phase and a neutral of one power group on nodes 1 and 2;
                    ' the two-node overload passes ID3 = 0, so no earth check is made.
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2) Then 'works in mirror
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If

                Case mdl_Object.Enum_ObjType.Mounting_WallDevSocket1016A_L, mdl_Object.Enum_ObjType.Mounting_WallDevSocketSchuko_F, mdl_Object.Enum_ObjType.Mounting2D_WallDevSocket1016A_L, mdl_Object.Enum_ObjType.Mounting2D_WallDevSocketSchuko_F
                    ' Holds the socket's result so it can also be copied to the front plates
                    ' below.
                    Dim obj_def_draw_info_state As mdlDrawInfo.Enum_DrawInfoState
                    If SimuTool_NodePower_ValidForActivationMono(obj, 1, 2, 3, mdlDrawNode.Enum_DrawNode_PowerType.PE) Then
                        obj_def_draw_info_state = mdlDrawInfo.Enum_DrawInfoState.State1
                    Else
                        obj_def_draw_info_state = mdlDrawInfo.Enum_DrawInfoState.State0
                    End If
                    ' The front plates have no terminals of their own; they show the socket's state
                    ' (State1 powered).
                        For Each obj2 In Objects.Where(Function(o As clsObject) (o.Type = mdl_Object.Enum_ObjType.Mounting_WallDevFrontSocket1016A_L Or o.Type = mdl_Object.Enum_ObjType.Mounting_WallDevFrontSocketSchuko_F Or o.Type = mdl_Object.Enum_ObjType.Mounting2D_WallDevFrontSocket1016A_L Or o.Type = mdl_Object.Enum_ObjType.Mounting2D_WallDevFrontSocketSchuko_F))
                            ' Every front plate object in the project is written on each socket
                            ' pass, so with several sockets the plates end up with the state of
                            ' whichever socket comes last in Objects.
                            obj2.DrawInfoState = obj_def_draw_info_state

                        Next

            End Select

        Next

    End Sub

#End Region


#Region "Tools"

    ''' <summary>
    ''' Two-terminal form: it forwards ID3 = 0, which makes the full overload return straight after
    ''' the phase/neutral test, so the TBD type passed with it is never read.
    ''' </summary>
    Private Function SimuTool_NodePower_ValidForActivationMono(obj As clsObject, ID1 As Integer, ID2 As Integer) As Boolean
        Return SimuTool_NodePower_ValidForActivationMono(obj, ID1, ID2, 0, mdlDrawNode.Enum_DrawNode_PowerType.TBD)
    End Function

    ''' <summary>
    ''' Returns True only when nodes ID1 and ID2 sit in the same nonzero power group and one is a
    ''' phase while the other is N, in either order. When ID3 is nonzero, a node with that ID must
    ''' also meet a rule chosen by ID3_power_type. TBD asks for a group different from node 1's, PE
    ''' asks for an earthed PE node, and any other type asks for a node of exactly that type.
    ''' </summary>
    Private Function SimuTool_NodePower_ValidForActivationMono(obj As clsObject, ID1 As Integer, ID2 As Integer, ID3 As Integer, ID3_power_type As mdlDrawNode.Enum_DrawNode_PowerType) As Boolean
        Dim node1_power_group As Integer = SimuTool_GetNodePowerGroup(obj, ID1)
        Dim node2_power_group As Integer = SimuTool_GetNodePowerGroup(obj, ID2)
        ' Group 0 means no node with ID1 has a non-TBD power type, so an unpowered node 1 ends the
        ' test here; an unpowered node 2 fails the inequality on the next line.
        If node1_power_group = 0 Then Return False
        If node1_power_group <> node2_power_group Then Return False

        Dim node1_power_type As mdlDrawNode.Enum_DrawNode_PowerType = SimuTool_GetNodePowerType(obj, ID1)
        Dim node2_power_type As mdlDrawNode.Enum_DrawNode_PowerType = SimuTool_GetNodePowerType(obj, ID2)

        ' For example, node 1 L2 and node 2 N, both in group 4, pass this test; L1 with L2, or N
        ' with N, fails even when both are in one group.
        If (IsPhase(node1_power_type) AndAlso IsNeutral(node2_power_type)) OrElse (IsNeutral(node1_power_type) AndAlso IsPhase(node2_power_type)) Then

            If ID3 = 0 Then Return True

            Dim dn As clsDrawNode
            If ID3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then
                ' With TBD, the third node must not share node 1's power group, so a latched coil
                ' takes a set (or reset) pulse only while the other input is off.
                dn = obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID3 AndAlso d.PowerSimuGroup <> node1_power_group)
            ElseIf ID3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.PE Then
                ' PE case: first look for a PE-typed node with ID3. It counts at once if its group
                ' also holds a node of a grounding-system object.
                dn = obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID3 AndAlso d.PowerSimuType = ID3_power_type)
                ' Otherwise the PE node is accepted only if some node with ID3 lies in node 1's
                ' power group; this second search no longer checks the power type.
                If dn IsNot Nothing AndAlso Not SimuTool_PowerGroup_IsMountingGrounding(dn.PowerSimuGroup) Then
                    dn = obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID3 AndAlso d.PowerSimuGroup = node1_power_group)
                End If
            Else
                ' For any other type, the third node only has to carry that power type; its group
                ' is not compared.
                dn = obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID3 AndAlso d.PowerSimuType = ID3_power_type)
            End If

            ' Each search is a FirstOrDefault over nodes with ID ID3, so a missing node, or one
            ' that fails the filter, gives False.
            If dn IsNot Nothing Then Return True

        End If

        Return False

    End Function

    ''' <summary>
    ''' Three-phase test for nodes ID1 to ID3: it returns 0 unless all three share one nonzero power
    ''' group, then 1 for a forward phase sequence and 2 for a reverse one.
    ''' </summary>
    Private Function SimuTool_NodePower_ValidForActivationTrif(obj As clsObject, ID1 As Integer, ID2 As Integer, ID3 As Integer) As Integer
        Dim node1_power_group As Integer = SimuTool_GetNodePowerGroup(obj, ID1)
        Dim node2_power_group As Integer = SimuTool_GetNodePowerGroup(obj, ID2)
        Dim node3_power_group As Integer = SimuTool_GetNodePowerGroup(obj, ID3)
        If node1_power_group = 0 Then Return 0
        If node1_power_group <> node2_power_group Then Return 0
        ' The groups are compared pairwise and node 1's group is nonzero, so past this line all
        ' three groups are equal and nonzero.
        If node2_power_group <> node3_power_group Then Return 0

        Dim node1_power_type As mdlDrawNode.Enum_DrawNode_PowerType = SimuTool_GetNodePowerType(obj, ID1)
        Dim node2_power_type As mdlDrawNode.Enum_DrawNode_PowerType = SimuTool_GetNodePowerType(obj, ID2)
        Dim node3_power_type As mdlDrawNode.Enum_DrawNode_PowerType = SimuTool_GetNodePowerType(obj, ID3)

        ' Forward means each node carries the next phase in cyclic order: L1,L2,L3, L2,L3,L1 or
        ' L3,L1,L2. Any N, PE or TBD type, or a repeated phase such as L1,L1,L2, matches neither
        ' block and gives 0.
        If (node1_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L1 AndAlso
            node2_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L2 AndAlso
            node3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L3) OrElse
           (node1_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L2 AndAlso
            node2_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L3 AndAlso
            node3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L1) OrElse
           (node1_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L3 AndAlso
            node2_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L1 AndAlso
            node3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L2) Then
            Return 1
        ElseIf (node1_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L1 AndAlso
            node2_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L3 AndAlso
            node3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L2) OrElse
           (node1_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L2 AndAlso
            node2_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L1 AndAlso
            node3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L3) OrElse
           (node1_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L3 AndAlso
            node2_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L2 AndAlso
            node3_power_type = mdlDrawNode.Enum_DrawNode_PowerType.L1) Then
            Return 2
        End If

        Return 0

    End Function

    ''' <summary>
    ''' Six-terminal check: nvar covers nodes 1-3 and nvaf covers nodes 4-6, each coded 0/1/2 by
    ''' SimuTool_NodePower_ValidForActivationTrif. A single powered group is accepted only if the
    ''' other group is unpowered and its three terminals are bridged. The bridge can be a shared
    ''' link, or a 3-pole power contact in State1 whose other side is tied together.
    ''' </summary>
    Private Function SimuTool_NodePower_ValidForActivationMAT6T(obj As clsObject) As Integer

        Dim nvar As Integer = SimuTool_NodePower_ValidForActivationTrif(obj, 1, 2, 3)
        Dim nvaf As Integer = SimuTool_NodePower_ValidForActivationTrif(obj, 4, 5, 6)

        If nvar > 0 Then
            If nvaf > 0 Then
                ' When both groups are powered, they must come from one power group and match
                ' terminal for terminal (1 with 4, 2 with 5, 3 with 6); then the sequence of nodes
                ' 1-3 is returned. For example, L1,L2,L3 on both sides gives 1, while L1,L2,L3
                ' against L2,L3,L1 gives 0.
                If SimuTool_GetNodePowerGroup(obj, 1) = SimuTool_GetNodePowerGroup(obj, 4) Then
                    If SimuTool_GetNodePowerType(obj, 1) = SimuTool_GetNodePowerType(obj, 4) _
                    AndAlso SimuTool_GetNodePowerType(obj, 2) = SimuTool_GetNodePowerType(obj, 5) _
                    AndAlso SimuTool_GetNodePowerType(obj, 3) = SimuTool_GetNodePowerType(obj, 6) Then
                        Return nvar
                    Else : Return 0
                    End If
                Else : Return 0
                End If
            Else
                ' When only nodes 1-3 are powered, nodes 4-6 must all read TBD, meaning no node
                ' with those IDs carries a power type.
                If SimuTool_GetNodePowerType(obj, 4) = mdlDrawNode.Enum_DrawNode_PowerType.TBD _
                    AndAlso SimuTool_GetNodePowerType(obj, 5) = mdlDrawNode.Enum_DrawNode_PowerType.TBD _
                    AndAlso SimuTool_GetNodePowerType(obj, 6) = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then

                    ' Nodes 4, 5 and 6 on one nonzero link are tied together directly, and that
                    ' counts as a valid bridge.
                    If SimuTool_GetNodeLink(obj, 4) <> 0 _
                   AndAlso SimuTool_GetNodeLink(obj, 4) = SimuTool_GetNodeLink(obj, 5) _
                   AndAlso SimuTool_GetNodeLink(obj, 4) = SimuTool_GetNodeLink(obj, 6) Then
                        Return nvar
                    End If

                    ' When node 4's link differs from those of nodes 5 and 6, look for a 3-pole
                    ' power contact that carries all three links on one side.
                    If SimuTool_GetNodeLink(obj, 4) <> 0 _
                    AndAlso SimuTool_GetNodeLink(obj, 4) <> SimuTool_GetNodeLink(obj, 5) _
                    AndAlso SimuTool_GetNodeLink(obj, 4) <> SimuTool_GetNodeLink(obj, 6) Then
                        ' Only power contacts already in State1 are considered, so their states
                        ' must be updated before this runs for this path to give a nonzero result.
                        For Each obj2 In Objects.
                            Where(Function(o) o.Type = mdl_Object.Enum_ObjType.Wiring_PowerContact3P AndAlso o.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1)
                            ' FindIndex gives -1 when the contact has no node on that link, and
                            ' all three links must be found on the contact.
                            Dim idxL1 As Integer = obj2.DrawNode.FindIndex(Function(o) SimuTool_GetNodeLink(obj, 4) = o.Link)
                            Dim idxL2 As Integer = obj2.DrawNode.FindIndex(Function(o) SimuTool_GetNodeLink(obj, 5) = o.Link)
                            Dim idxL3 As Integer = obj2.DrawNode.FindIndex(Function(o) SimuTool_GetNodeLink(obj, 6) = o.Link)
                            If idxL1 > -1 AndAlso idxL2 > -1 AndAlso idxL3 > -1 Then
                                Dim nd1 As clsDrawNode = Nothing
                                Dim nd2 As clsDrawNode = Nothing
                                Dim nd3 As clsDrawNode = Nothing
                                Dim pnt_counter As Integer = 0
                                ' The contact's nodes other than the three matched ones are taken
                                ' in list order into nd1, nd2 and nd3.
                                For il As Integer = 0 To obj2.DrawNode.Count - 1
                                    If il = idxL1 OrElse il = idxL2 OrElse il = idxL3 Then Continue For
                                    Select Case pnt_counter
                                        Case 0 : nd1 = obj2.DrawNode(il)
                                        Case 1 : nd2 = obj2.DrawNode(il)
                                        Case 2 : nd3 = obj2.DrawNode(il)
                                    End Select
                                    pnt_counter += 1
                                Next
                                ' The far side counts as a bridge when those three nodes share one
                                ' link and none of them carries a power type; then nvar is
                                ' returned.
                                If nd1.Link = nd2.Link AndAlso nd2.Link = nd3.Link Then
                                    If nd1.PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD AndAlso
                                        nd2.PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD AndAlso
                                        nd3.PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then
                                        Return nvar
                                    End If
                                End If
                            End If
                        Next
                    End If

                End If
                ' Every unmatched case in this branch ends here with 0.
                Return 0

            End If

        ElseIf nvaf > 0 Then
            ' Mirror of the branch above with the roles swapped: nodes 4-6 are powered, nodes 1-3
            ' must be unpowered and bridged, and the result is nvaf.
            If SimuTool_GetNodePowerType(obj, 1) = mdlDrawNode.Enum_DrawNode_PowerType.TBD _
                AndAlso SimuTool_GetNodePowerType(obj, 2) = mdlDrawNode.Enum_DrawNode_PowerType.TBD _
                AndAlso SimuTool_GetNodePowerType(obj, 3) = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then

                If SimuTool_GetNodeLink(obj, 1) <> 0 _
                AndAlso SimuTool_GetNodeLink(obj, 1) = SimuTool_GetNodeLink(obj, 2) _
                AndAlso SimuTool_GetNodeLink(obj, 1) = SimuTool_GetNodeLink(obj, 3) Then
                    Return nvaf
                End If

            End If

            If SimuTool_GetNodePowerType(obj, 1) = mdlDrawNode.Enum_DrawNode_PowerType.TBD _
                AndAlso SimuTool_GetNodePowerType(obj, 2) = mdlDrawNode.Enum_DrawNode_PowerType.TBD _
                AndAlso SimuTool_GetNodePowerType(obj, 3) = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then
                If SimuTool_GetNodeLink(obj, 1) <> 0 _
                AndAlso SimuTool_GetNodeLink(obj, 1) <> SimuTool_GetNodeLink(obj, 2) _
                AndAlso SimuTool_GetNodeLink(obj, 1) <> SimuTool_GetNodeLink(obj, 3) Then
                    ' Same search over 3-pole power contacts in State1 as above, this time keyed
                    ' on the links of nodes 1, 2 and 3.
                    For Each obj2 In Objects.
                            Where(Function(o) o.Type = mdl_Object.Enum_ObjType.Wiring_PowerContact3P AndAlso o.DrawInfoState = mdlDrawInfo.Enum_DrawInfoState.State1)
                        Dim idxL1 As Integer = obj2.DrawNode.FindIndex(Function(o) SimuTool_GetNodeLink(obj, 1) = o.Link)
                        Dim idxL2 As Integer = obj2.DrawNode.FindIndex(Function(o) SimuTool_GetNodeLink(obj, 2) = o.Link)
                        Dim idxL3 As Integer = obj2.DrawNode.FindIndex(Function(o) SimuTool_GetNodeLink(obj, 3) = o.Link)
                        If idxL1 > -1 AndAlso idxL2 > -1 AndAlso idxL3 > -1 Then
                            Dim nd1 As clsDrawNode = Nothing
                            Dim nd2 As clsDrawNode = Nothing
                            Dim nd3 As clsDrawNode = Nothing
                            Dim pnt_counter As Integer = 0
                            For il As Integer = 0 To obj2.DrawNode.Count - 1
                                If il = idxL1 OrElse il = idxL2 OrElse il = idxL3 Then Continue For
                                Select Case pnt_counter
                                    Case 0 : nd1 = obj2.DrawNode(il)
                                    Case 1 : nd2 = obj2.DrawNode(il)
                                    Case 2 : nd3 = obj2.DrawNode(il)
                                End Select
                                pnt_counter += 1
                            Next
                            If nd1.Link = nd2.Link AndAlso nd2.Link = nd3.Link Then
                                If nd1.PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD AndAlso
                                        nd2.PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD AndAlso
                                        nd3.PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then
                                    Return nvaf
                                End If
                            End If
                        End If
                    Next
                End If
            End If
            Return 0

        Else : Return 0


        End If

    End Function

    ''' <summary>
    ''' True when any object of the GroundSystem category (see SimuTool_ObjSimuCategory) has a node
    ''' in the given power group; it scans every object and node on each call.
    ''' </summary>
    Private Function SimuTool_PowerGroup_IsMountingGrounding(power_group As Integer) As Boolean

        Return Objects.Any(Function(o)
                               Return SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.GroundSystem AndAlso
                               o.DrawNode.Any(Function(d) d.PowerSimuGroup = power_group)
                           End Function)

    End Function

    ''' <summary>
    ''' Only L1, L2 and L3 count as phases; N, PE and TBD do not.
    ''' </summary>
    Private Function IsPhase(powerType As mdlDrawNode.Enum_DrawNode_PowerType) As Boolean
        Return powerType = mdlDrawNode.Enum_DrawNode_PowerType.L1 OrElse
               powerType = mdlDrawNode.Enum_DrawNode_PowerType.L2 OrElse
               powerType = mdlDrawNode.Enum_DrawNode_PowerType.L3
    End Function

    Private Function IsNeutral(powerType As mdlDrawNode.Enum_DrawNode_PowerType) As Boolean
        Return powerType = mdlDrawNode.Enum_DrawNode_PowerType.N
    End Function

    Private Function IsProtectiveEarth(powerType As mdlDrawNode.Enum_DrawNode_PowerType) As Boolean
        Return powerType = mdlDrawNode.Enum_DrawNode_PowerType.PE
    End Function

    ''' <summary>
    ''' Returns the first node with this ID, or Nothing; unlike the lookups below, it applies no
    ''' other filter.
    ''' </summary>
    Public Function SimuTool_GetNode(obj As clsObject, ID As Integer) As clsDrawNode
        Return obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID)
    End Function

    ''' <summary>
    ''' Returns 0 when no node with this ID has a nonzero link, so in the MAT6T link comparisons 0
    ''' stands for unconnected.
    ''' </summary>
    Public Function SimuTool_GetNodeLink(obj As clsObject, ID As Integer) As Integer
        Dim dn As clsDrawNode = SimuTool_GetNode_LinkNotZero(obj, ID)
        If dn Is Nothing Then Return 0
        Return dn.Link
    End Function

    Public Function SimuTool_GetNode_LinkNotZero(obj As clsObject, ID As Integer) As clsDrawNode
        Return obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID AndAlso d.Link <> 0)
    End Function

    ''' <summary>
    ''' Skips nodes with this ID whose type is TBD and returns TBD when none is left, so TBD is also
    ''' the not-found value.
    ''' </summary>
    Public Function SimuTool_GetNodePowerType(obj As clsObject, ID As Integer) As mdlDrawNode.Enum_DrawNode_PowerType
        Dim dn As clsDrawNode = SimuTool_GetNode_PowerTypeNotTBD(obj, ID)
        If dn Is Nothing Then Return mdlDrawNode.Enum_DrawNode_PowerType.TBD
        Return dn.PowerSimuType
    End Function

    Private Function SimuTool_GetNode_PowerTypeNotTBD(obj As clsObject, ID As Integer) As clsDrawNode
        Return obj.DrawNode.FirstOrDefault(Function(d) d.ID = ID AndAlso d.PowerSimuType <> mdlDrawNode.Enum_DrawNode_PowerType.TBD)
    End Function

    ''' <summary>
    ''' Takes the group from the same non-TBD node as SimuTool_GetNodePowerType, so group and type
    ''' always come from one node. A return of 0 means no powered node, and a powered node whose
    ''' group is 0 looks the same.
    ''' </summary>
    Public Function SimuTool_GetNodePowerGroup(obj As clsObject, ID As Integer) As Integer
        Dim dn As clsDrawNode = SimuTool_GetNode_PowerTypeNotTBD(obj, ID)
        If dn Is Nothing Then Return 0
        Return dn.PowerSimuGroup

    End Function

    ''' <summary>
    ''' Maps object types to simulation categories; any type not listed, including the outlet,
    ''' sockets and actuators handled above, returns None.
    ''' </summary>
    Public Function SimuTool_ObjSimuCategory(obj As clsObject) As Enum_ObjSimuCategory
        Select Case obj.Type
            Case mdl_Object.Enum_ObjType.Wiring_SupplySystemL, mdl_Object.Enum_ObjType.Wiring_SupplySystemN, mdl_Object.Enum_ObjType.Wiring_SupplySystemPE, mdl_Object.Enum_ObjType.Wiring_SupplySystemLN, mdl_Object.Enum_ObjType.Wiring_SupplySystemLNPE
                Return Enum_ObjSimuCategory.SupplySystemMFase

            Case mdl_Object.Enum_ObjType.Wiring_SupplySystemLLL, mdl_Object.Enum_ObjType.Wiring_SupplySystemLLLN, mdl_Object.Enum_ObjType.Wiring_SupplySystemLLLPE, mdl_Object.Enum_ObjType.Wiring_SupplySystemLLLNPE
                Return Enum_ObjSimuCategory.SupplySystemTFase

            Case mdl_Object.Enum_ObjType.Mounting_EnergyMetLN, mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLN
                Return Enum_ObjSimuCategory.EnergyMeterMFase

            Case mdl_Object.Enum_ObjType.Mounting_EnergyMetLLLN, mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLLLN
                Return Enum_ObjSimuCategory.EnergyMeterTFase

            ' GroundSystem is the category that SimuTool_PowerGroup_IsMountingGrounding looks for
            ' when it accepts an earthed PE node.
            Case mdl_Object.Enum_ObjType.Mounting_GroundingCross, mdl_Object.Enum_ObjType.Mounting_GroundingRCColumn, mdl_Object.Enum_ObjType.Mounting_GroundingTerminal5, mdl_Object.Enum_ObjType.Mounting_GroundingTerminal10, mdl_Object.Enum_ObjType.Mounting2D_GroundingEarthArtificial, mdl_Object.Enum_ObjType.Mounting2D_GroundingEarthNatural, mdl_Object.Enum_ObjType.Mounting2D_GroundingEarthTerminal5, mdl_Object.Enum_ObjType.Mounting2D_GroundingEarthTerminal10
                Return Enum_ObjSimuCategory.GroundSystem

            Case mdl_Object.Enum_ObjType.Wiring_PowerLineG, mdl_Object.Enum_ObjType.Wiring_PowerLineL, mdl_Object.Enum_ObjType.Wiring_PowerLineN, mdl_Object.Enum_ObjType.Wiring_PowerLinePE
                Return Enum_ObjSimuCategory.Wiring_PowerLine

            Case mdl_Object.Enum_ObjType.Mounting_PowerLineBlack, mdl_Object.Enum_ObjType.Mounting_PowerLineBrown, mdl_Object.Enum_ObjType.Mounting_PowerLineGrey, mdl_Object.Enum_ObjType.Mounting_PowerLineBlue, mdl_Object.Enum_ObjType.Mounting_PowerLineGreen, mdl_Object.Enum_ObjType.Mounting_PowerLineRed, mdl_Object.Enum_ObjType.Mounting_PowerLineOrange, mdl_Object.Enum_ObjType.Mounting2D_PowerLineBlack, mdl_Object.Enum_ObjType.Mounting2D_PowerLineBrown, mdl_Object.Enum_ObjType.Mounting2D_PowerLineGrey, mdl_Object.Enum_ObjType.Mounting2D_PowerLineBlue, mdl_Object.Enum_ObjType.Mounting2D_PowerLineGreen, mdl_Object.Enum_ObjType.Mounting2D_PowerLineRed, mdl_Object.Enum_ObjType.Mounting2D_PowerLineOrange
                Return Enum_ObjSimuCategory.Mounting_PowerLine

            Case mdl_Object.Enum_ObjType.Wiring_PushButtonNO, mdl_Object.Enum_ObjType.Wiring_PushButtonNC
                Return Enum_ObjSimuCategory.ControlUser

            Case mdl_Object.Enum_ObjType.Wiring_SignalingLampRed, mdl_Object.Enum_ObjType.Wiring_SignalingLampYellow, mdl_Object.Enum_ObjType.Wiring_SignalingLampGreen, mdl_Object.Enum_ObjType.Wiring_SignalingLampBlue, mdl_Object.Enum_ObjType.Wiring_SignalingLampWhite, mdl_Object.Enum_ObjType.Mounting_WallDevLightBulb, mdl_Object.Enum_ObjType.Mounting_PanelDevLampRed, mdl_Object.Enum_ObjType.Mounting_PanelDevLampYellow, mdl_Object.Enum_ObjType.Mounting_PanelDevLampGreen, mdl_Object.Enum_ObjType.Mounting_PanelDevLampBlue, mdl_Object.Enum_ObjType.Mounting_PanelDevLampWhite, mdl_Object.Enum_ObjType.Mounting2D_WallDevLightBulb, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampRed, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampYellow, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampGreen, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampBlue, mdl_Object.Enum_ObjType.Mounting2D_PanelDevLampWhite
                Return Enum_ObjSimuCategory.Load

            Case Else
                Return Enum_ObjSimuCategory.None
        End Select
    End Function

#End Region


#Region "SimuLog"

    ''' <summary>
    ''' Returns a new list copied under _lock_log, so callers can iterate it while other code adds
    ''' to or clears the log.
    ''' </summary>
    Public ReadOnly Property SimuLog_Messages() As List(Of clsSimuLog_Message)
        Get
            SyncLock _lock_log
                Return New List(Of clsSimuLog_Message)(_simulog_messages)
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' The setter takes no lock, but SimuLog_Clear resets this counter inside _lock_log.
    ''' </summary>
    Public Property SimuLog_InfoCount() As Integer
        Get
            Return _SimuLog_InfoCount
        End Get
        Set(ByVal value As Integer)
            _SimuLog_InfoCount = value
        End Set
    End Property

    Public Property SimuLog_WarningCount() As Integer
        Get
            Return _SimuLog_WarningCount
        End Get
        Set(ByVal value As Integer)
            _SimuLog_WarningCount = value
        End Set
    End Property

    Public Property SimuLog_ErrorCount() As Integer
        Get
            Return _SimuLog_ErrorCount
        End Get
        Set(ByVal value As Integer)
            _SimuLog_ErrorCount = value
        End Set
    End Property

    ''' <summary>
    ''' Error outranks Warning, which outranks Info; with all counters at zero the result is Info.
    ''' </summary>
    Public ReadOnly Property SimuLog_MaxLevel() As Enum_SimuLog_Level
        Get
            SyncLock _lock_log
                If SimuLog_ErrorCount > 0 Then Return Enum_SimuLog_Level.Error
                If SimuLog_WarningCount > 0 Then Return Enum_SimuLog_Level.Warning
                Return Enum_SimuLog_Level.Info
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' Empties the message list and zeroes all three counters in one locked step, so readers
    ''' holding _lock_log see them reset together.
    ''' </summary>
    Public Sub SimuLog_Clear()
        SyncLock _lock_log
            _simulog_messages.Clear()
            SimuLog_InfoCount = 0
            SimuLog_WarningCount = 0
            SimuLog_ErrorCount = 0
        End SyncLock
    End Sub

#End Region

End Class
