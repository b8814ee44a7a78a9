' Checks single components for electrical faults during simulation and builds a map of which
' component nodes are joined by power lines. Each check looks at one object's node power groups or
' power types and returns True when it finds a fault, False otherwise; all but
' Simu_Check_DisconnectedPE also log an error through SimuLog_AddMessage. The circuit map is three
' passes that write node Link numbers on the shared Objects list. The first resets every link to
' 0. The second flood-fills connected power lines (wiring lines, mounting lines and MAT terminal
' links) so each connected group shares one number. The third gives every other unlinked node the
' number of the first power line found at its position.
Partial Public Class clsProject

#Region "Simulation - Logic Checks"

    ''' <summary>
    ''' Returns True when the component's nodes belong to more than one power group, so True means
    ''' fault, the inverse of the local valid flag. Group 0 counts as no supply and is ignored.
    ''' Example: node groups 0, 3, 3, 5 make 3 the reference at the second node, and the fourth node
    ''' marks the component invalid.
    ''' </summary>
    Private Function Simu_Check_MultiplePowerSources(obj As clsObject) As Boolean
        Dim node_link As Integer = 0
        Dim valid As Boolean = True

        ' For these single-phase transformer types only nodes 0 and 1 are compared; groups on any
        ' further nodes are never checked against them.
        If obj.Type = Enum_ObjType.Wiring_EConvTrafoMono _
        OrElse obj.Type = Enum_ObjType.Mounting_DINDevTrafoMono4M _
        OrElse obj.Type = Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M Then
            For n = 0 To 1
                If obj.DrawNode(n).PowerSimuGroup = 0 Then Continue For
                If node_link = 0 Then
                    node_link = obj.DrawNode(n).PowerSimuGroup
                ElseIf obj.DrawNode(n).PowerSimuGroup <> node_link Then
                    valid = False
                    Exit For
                End If
            Next
        Else
            ' For other objects a mounting-grounding group can't become the reference group, and a
            ' differing group that is mounting grounding ends the scan with valid still True, so
            ' later nodes aren't compared.
            Dim dnlist = obj.DrawNode
            For Each dn In dnlist
                If dn.PowerSimuGroup = 0 Then Continue For
                If node_link = 0 Then
                    If SimuTool_PowerGroup_IsMountingGrounding(dn.PowerSimuGroup) = False Then
                        node_link = dn.PowerSimuGroup
                    End If
                ElseIf dn.PowerSimuGroup <> node_link Then
                    If SimuTool_PowerGroup_IsMountingGrounding(dn.PowerSimuGroup) Then
                        Exit For
                    End If
                    valid = False
                    Exit For
                End If
            Next
        End If

        If valid = False Then
            ' DrawID is read with ?. so a missing DrawID gives an empty name in the message
            ' instead of throwing.
            SimuLog_AddMessage(Enum_SimuLog_Level.Error, "Component '" & obj.DrawID?.Name & "' is supplied by multiple power sources.")
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Overload taking node indexes; it resolves each node's power type with
    ''' SimuTool_GetNodePowerType and defers to the type-based overload.
    ''' </summary>
    Private Function Simu_Check_ShortCircuit(obj As clsObject, ID1 As Integer, ID2 As Integer) As Boolean
        Return Simu_Check_ShortCircuit(obj, SimuTool_GetNodePowerType(obj, ID1), SimuTool_GetNodePowerType(obj, ID2))
    End Function
    ''' <summary>
    ''' Flags phase against neutral in either order, or two phases of different type; the third test
    ''' needs the two types to differ, so equal phase types are not flagged by it.
    ''' </summary>
    Private Function Simu_Check_ShortCircuit(obj As clsObject, power_type1 As Enum_DrawNode_PowerType, power_type2 As Enum_DrawNode_PowerType) As Boolean
        If (IsPhase(power_type1) AndAlso IsNeutral(power_type2)) _
        OrElse (IsNeutral(power_type1) AndAlso IsPhase(power_type2)) _
        OrElse (IsPhase(power_type1) AndAlso IsPhase(power_type2) AndAlso power_type1 <> power_type2) Then

            SimuLog_AddMessage(Enum_SimuLog_Level.Error, "Short circuit detected on '" & obj.DrawID?.Name & "'.")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Overload by node index, resolving power types the same way as the short-circuit check.
    ''' </summary>
    Private Function Simu_Check_GroundFault(obj As clsObject, ID1 As Integer, ID2 As Integer) As Boolean
        Return Simu_Check_GroundFault(obj, SimuTool_GetNodePowerType(obj, ID1), SimuTool_GetNodePowerType(obj, ID2))
    End Function
    ''' <summary>
    ''' Only phase against protective earth, in either order, counts here; neutral against earth
    ''' isn't tested.
    ''' </summary>
    Private Function Simu_Check_GroundFault(obj As clsObject, power_type1 As Enum_DrawNode_PowerType, power_type2 As Enum_DrawNode_PowerType) As Boolean
        If (IsPhase(power_type1) AndAlso IsProtectiveEarth(power_type2)) _
        OrElse (IsProtectiveEarth(power_type1) AndAlso IsPhase(power_type2)) Then
            SimuLog_AddMessage(Enum_SimuLog_Level.Error, "Ground fault detected on '" & obj.DrawID?.Name & "'.")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True when the earth node of an outlet, socket or MAT actuator still has power type
    ''' TBD. The node index depends on the type: 3 for outlets and sockets, 4 for MAT3T, 7 for
    ''' MAT6T. Other types always return False, and no message is logged here.
    ''' </summary>
    Private Function Simu_Check_DisconnectedPE(obj As clsObject) As Boolean
        Dim valid As Boolean = True
        Select Case obj.Type
            Case Enum_ObjType.Wiring_ConnectionEleOutlet,
                 Enum_ObjType.Mounting_WallDevSocket1016A_L, Enum_ObjType.Mounting_WallDevSocketSchuko_F,
                 Enum_ObjType.Mounting2D_WallDevSocket1016A_L, Enum_ObjType.Mounting2D_WallDevSocketSchuko_F
                If SimuTool_GetNodePowerType(obj, 3) = Enum_DrawNode_PowerType.TBD Then valid = False
            Case Enum_ObjType.Wiring_ActuatorMAT3T
                If SimuTool_GetNodePowerType(obj, 4) = Enum_DrawNode_PowerType.TBD Then valid = False
            Case Enum_ObjType.Wiring_ActuatorMAT6T,
                 Enum_ObjType.Mounting_ActuatorMAT6T,
                 Enum_ObjType.Mounting2D_ActuatorMAT6T
                If SimuTool_GetNodePowerType(obj, 7) = Enum_DrawNode_PowerType.TBD Then valid = False
        End Select

        If valid = False Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Uses the same earth node per type as Simu_Check_DisconnectedPE but requires its power type
    ''' to be protective earth; other object types return False.
    ''' </summary>
    Private Function Simu_Check_InvalidPE(obj As clsObject) As Boolean
        Dim valid As Boolean = True
        Select Case obj.Type
            Case Enum_ObjType.Wiring_ConnectionEleOutlet,
                 Enum_ObjType.Mounting_WallDevSocket1016A_L, Enum_ObjType.Mounting_WallDevSocketSchuko_F,
                 Enum_ObjType.Mounting2D_WallDevSocket1016A_L, Enum_ObjType.Mounting2D_WallDevSocketSchuko_F
                ' Any type other than protective earth fails, TBD included, so a disconnected
                ' earth node also counts as invalid here.
                If IsProtectiveEarth(SimuTool_GetNodePowerType(obj, 3)) = False Then valid = False
            Case Enum_ObjType.Wiring_ActuatorMAT3T
                If IsProtectiveEarth(SimuTool_GetNodePowerType(obj, 4)) = False Then valid = False
            Case Enum_ObjType.Wiring_ActuatorMAT6T,
                 Enum_ObjType.Mounting_ActuatorMAT6T,
                 Enum_ObjType.Mounting2D_ActuatorMAT6T
                If IsProtectiveEarth(SimuTool_GetNodePowerType(obj, 7)) = False Then valid = False
        End Select

        If valid = False Then
            SimuLog_AddMessage(Enum_SimuLog_Level.Error, "Component '" & obj.DrawID.Name & "' has invalid protective earth connection.")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' For the latching relay types it is a fault when node 1 and node 2 are both valid for
    ''' activation against node 3 at once; other types return False.
    ''' </summary>
    Private Function Simu_Check_SetResetSimultaneously(obj As clsObject) As Boolean
        Dim set_reset As Boolean = False
        Select Case obj.Type
            Case Enum_ObjType.Wiring_CoilLatchedMagnetic1, Enum_ObjType.Wiring_CoilLatchedMagnetic2,
                 Enum_ObjType.Mounting_DINDevRelayPlug1ChangeLatch, Enum_ObjType.Mounting_DINDevRelayPlug2ChangeLatch
                If SimuTool_NodePower_ValidForActivationMono(obj, 1, 3) AndAlso
                        SimuTool_NodePower_ValidForActivationMono(obj, 2, 3) Then
                    set_reset = True
                End If
        End Select
        If set_reset Then
            SimuLog_AddMessage(Enum_SimuLog_Level.Error, "Component '" & obj.DrawID.Name & "' has coils energized simultaneously.")
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region "Simulation - Circuit Map"

    ''' <summary>
    ''' Clears every node's Link to 0, the unassigned value the next two passes search for; without
    ''' it, links from an earlier run would stay and those nodes would be skipped.
    ''' </summary>
    Private Sub Simu_NodeLink_Reset()
        Objects.ForEach(Sub(o)
                            o.DrawNode.ForEach(Sub(n) n.Link = 0)
                        End Sub)
    End Sub

    ''' <summary>
    ''' Numbers connected groups of power lines from 1 upward. Where is evaluated lazily, so a line
    ''' already linked by an earlier group's recursion fails the Link = 0 test when reached and gets
    ''' no new number. Example: touching lines A and B plus a separate line C give A and B link 1
    ''' and C link 2.
    ''' </summary>
    Private Sub Simu_NodeLink_Set_PowerLines()
        Dim node_link As Integer = 0
        For Each obj In Objects.Where(Function(o) (SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.Wiring_PowerLine OrElse
            SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.Mounting_PowerLine OrElse
            o.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink OrElse
            o.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink) AndAlso
            o.DrawNode.Any(Function(n) n.Link = 0))
            ' The counter only advances for a line that starts a new group.
            node_link = node_link + 1

            SimuTool_NodeLink_Set_PowerLines_Recursive(obj, node_link)
        Next
    End Sub

    ''' <summary>
    ''' Flood fill: gives every node of obj the group number, then recurses into each still-unlinked
    ''' power line touching obj. Linking obj first removes it from the filter, which keeps the
    ''' recursion from coming back to it. Contact depends on both categories: wiring lines are
    ''' polylines with unrotated node offsets, mounting lines use nodes 0 and 1 unrotated, and
    ''' terminal links use nodes 0 and 1 rotated about their XY.
    ''' </summary>
    Private Sub SimuTool_NodeLink_Set_PowerLines_Recursive(obj As clsObject, node_link As Integer)
        Dim nlink = node_link
        obj.DrawNode.ForEach(Sub(n) n.Link = nlink)
        ' The filter is re-evaluated as the loop advances, so lines linked by deeper calls are
        ' skipped.
        For Each pl In Objects.Where(Function(o) (SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.Wiring_PowerLine OrElse
            SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.Mounting_PowerLine OrElse
            o.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink OrElse
            o.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink) AndAlso
            o.DrawNode.Any(Function(n) n.Link = 0))
            ' Wiring line against wiring line: every segment of obj is tested against every
            ' segment of pl. They join if an endpoint of either segment lies in the other
            ' segment's bounding box, which also catches a line meeting another mid-segment.
            ' Example: obj segment (0,0)-(10,0) and pl starting at (5,0): X 5 is within 0..10 and
            ' Y 0 within 0..0, so they join.
            If SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.Wiring_PowerLine Then
                'check if pl2 is inserted at pl1 midpoint
                If SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Wiring_PowerLine Then
                    'pl2 line coords
                    For n2 = 0 To obj.DrawNode.Count - 2
                        ' The empty Then branches mean a match; only the final Else skips, and any
                        ' match falls through to the recursive call.
                        For n1 = 0 To pl.DrawNode.Count - 2
                            'pl1 start point
                            If SimuTool_ValueBetween(pl.XY.X + pl.DrawNode(n1).XY.X, obj.XY.X + obj.DrawNode(n2).XY.X, obj.XY.X + obj.DrawNode(n2 + 1).XY.X) AndAlso
                                    SimuTool_ValueBetween(pl.XY.Y + pl.DrawNode(n1).XY.Y, obj.XY.Y + obj.DrawNode(n2).XY.Y, obj.XY.Y + obj.DrawNode(n2 + 1).XY.Y) Then
                            ElseIf SimuTool_ValueBetween(pl.XY.X + pl.DrawNode(n1 + 1).XY.X, obj.XY.X + obj.DrawNode(n2).XY.X, obj.XY.X + obj.DrawNode(n2 + 1).XY.X) AndAlso
                                    SimuTool_ValueBetween(pl.XY.Y + pl.DrawNode(n1 + 1).XY.Y, obj.XY.Y + obj.DrawNode(n2).XY.Y, obj.XY.Y + obj.DrawNode(n2 + 1).XY.Y) Then
                            ElseIf SimuTool_ValueBetween(obj.XY.X + obj.DrawNode(n2).XY.X, pl.XY.X + pl.DrawNode(n1).XY.X, pl.XY.X + pl.DrawNode(n1 + 1).XY.X) AndAlso
                                    SimuTool_ValueBetween(obj.XY.Y + obj.DrawNode(n2).XY.Y, pl.XY.Y + pl.DrawNode(n1).XY.Y, pl.XY.Y + pl.DrawNode(n1 + 1).XY.Y) Then
                            ElseIf SimuTool_ValueBetween(obj.XY.X + obj.DrawNode(n2 + 1).XY.X, pl.XY.X + pl.DrawNode(n1).XY.X, pl.XY.X + pl.DrawNode(n1 + 1).XY.X) AndAlso
                                    SimuTool_ValueBetween(obj.XY.Y + obj.DrawNode(n2 + 1).XY.Y, pl.XY.Y + pl.DrawNode(n1).XY.Y, pl.XY.Y + pl.DrawNode(n1 + 1).XY.Y) Then
                            Else
                                Continue For
                            End If
                            SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                        Next
                    Next
                ElseIf SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Mounting_PowerLine Then
                    ' Step Count - 1 visits only the first and last node of the wiring line, so a
                    ' mounting line joins only at a wiring line's ends, by exact coordinate
                    ' equality.
                    For n1 = 0 To obj.DrawNode.Count - 1 Step obj.DrawNode.Count - 1
                        For n2 = 0 To 1
                            If pl.XY.X + pl.DrawNode(n2).XY.X = obj.XY.X + obj.DrawNode(n1).XY.X Then
                                If pl.XY.Y + pl.DrawNode(n2).XY.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                Else
                    ' Terminal link: its nodes 0 and 1 are rotated about its XY before the exact
                    ' comparison with the wiring line's ends.
                    For n1 = 0 To obj.DrawNode.Count - 1 Step obj.DrawNode.Count - 1
                        For n2 = 0 To 1
                            Dim xy As PointF
                            xy.X = pl.XY.X + pl.DrawNode(n2).XY.X
                            xy.Y = pl.XY.Y + pl.DrawNode(n2).XY.Y
                            If pl.Rotation <> 0 Then ToolCoord_RotatePointF(xy, pl.XY, pl.Rotation)
                            If xy.X = obj.XY.X + obj.DrawNode(n1).XY.X Then
                                If xy.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                End If

            ElseIf SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.Mounting_PowerLine Then
                ' obj is a mounting line: its nodes 0 and 1, unrotated, are compared exactly with
                ' the wiring line's first and last nodes.
                If SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Wiring_PowerLine Then
                    For n1 = 0 To 1
                        For n2 = 0 To pl.DrawNode.Count - 1 Step pl.DrawNode.Count - 1
                            If pl.XY.X + pl.DrawNode(n2).XY.X = obj.XY.X + obj.DrawNode(n1).XY.X Then
                                If pl.XY.Y + pl.DrawNode(n2).XY.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                ElseIf SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Mounting_PowerLine Then
                    ' Two mounting lines: all four pairings of nodes 0 and 1 are compared.
                    For n1 = 0 To 1
                        For n2 = 0 To 1
                            If pl.XY.X + pl.DrawNode(n2).XY.X = obj.XY.X + obj.DrawNode(n1).XY.X Then
                                If pl.XY.Y + pl.DrawNode(n2).XY.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                Else
                    ' Only the terminal link's nodes are rotated; the mounting line's nodes are
                    ' used as stored.
                    For n1 = 0 To 1
                        For n2 = 0 To 1
                            Dim xy As PointF
                            xy.X = pl.XY.X + pl.DrawNode(n2).XY.X
                            xy.Y = pl.XY.Y + pl.DrawNode(n2).XY.Y
                            If pl.Rotation <> 0 Then ToolCoord_RotatePointF(xy, pl.XY, pl.Rotation)
                            If xy.X = obj.XY.X + obj.DrawNode(n1).XY.X Then
                                If xy.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                End If

            Else
                ' obj is a terminal link: its own nodes 0 and 1 are rotated about obj.XY first,
                ' then matched with the wiring line's ends.
                If SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Wiring_PowerLine Then
                    For n1 = 0 To 1
                        Dim xy As PointF
                        xy.X = obj.XY.X + obj.DrawNode(n1).XY.X
                        xy.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y
                        If obj.Rotation <> 0 Then ToolCoord_RotatePointF(xy, obj.XY, obj.Rotation)
                        For n2 = 0 To pl.DrawNode.Count - 1 Step pl.DrawNode.Count - 1
                            If pl.XY.X + pl.DrawNode(n2).XY.X = xy.X Then
                                If pl.XY.Y + pl.DrawNode(n2).XY.Y = xy.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                ElseIf SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Mounting_PowerLine Then
                    For n1 = 0 To 1
                        Dim xy As PointF
                        xy.X = obj.XY.X + obj.DrawNode(n1).XY.X
                        xy.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y
                        If obj.Rotation <> 0 Then ToolCoord_RotatePointF(xy, obj.XY, obj.Rotation)
                        For n2 = 0 To 1
                            If pl.XY.X + pl.DrawNode(n2).XY.X = xy.X Then
                                If pl.XY.Y + pl.DrawNode(n2).XY.Y = xy.Y Then
                                    SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                                End If
                            End If
                        Next
                    Next
                Else
                    ' Two terminal links: both sides are rotated before the exact comparison.
                    For n1 = 0 To 1
                        Dim xy_obj As PointF
                        xy_obj.X = obj.XY.X + obj.DrawNode(n1).XY.X
                        xy_obj.Y = obj.XY.Y + obj.DrawNode(n1).XY.Y
                        If obj.Rotation <> 0 Then ToolCoord_RotatePointF(xy_obj, obj.XY, obj.Rotation)
                        For n2 = 0 To 1
                            Dim xy_pl As PointF
                            xy_pl.X = pl.XY.X + pl.DrawNode(n2).XY.X
                            xy_pl.Y = pl.XY.Y + pl.DrawNode(n2).XY.Y
                            If pl.Rotation <> 0 Then ToolCoord_RotatePointF(xy_pl, pl.XY, pl.Rotation)
                            If xy_pl.X = xy_obj.X AndAlso xy_pl.Y = xy_obj.Y Then
                                SimuTool_NodeLink_Set_PowerLines_Recursive(pl, nlink)
                            End If
                        Next
                    Next
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Inclusive range test that takes the bounds in either order. Example: value 5 with bounds 10
    ''' and 0 uses min 0 and max 10 and returns True; 10 itself also passes.
    ''' </summary>
    Private Function SimuTool_ValueBetween(value As Single, vstart As Single, vend As Single) As Boolean
        Return (value >= Math.Min(vstart, vend)) AndAlso (value <= Math.Max(vstart, vend))
    End Function

    ''' <summary>
    ''' Gives each still-unlinked node of any object the link of a power line at its position, so
    ''' components share numbers with the wires they sit on. It copies numbers written by
    ''' Simu_NodeLink_Set_PowerLines, so it must run after that pass; before it, lines still hold 0.
    ''' A node at no power line keeps 0.
    ''' </summary>
    Private Sub Simu_NodeLink_Set_ByPowerLines()
        For Each obj In Objects.Where(Function(o) o.DrawNode.Any(Function(n) n.Link = 0))
            For Each node In obj.DrawNode.Where(Function(n) n.Link = 0)
                Dim xy As PointF
                xy.X = obj.XY.X + node.XY.X
                xy.Y = obj.XY.Y + node.XY.Y
                ' The node position is made absolute, then rotated about obj.XY, then mirrored;
                ' power line points below are only rotated, never flipped.
                If obj.Rotation <> 0 Then ToolCoord_RotatePointF(xy, obj.XY, obj.Rotation)
                If obj.FlippedHorizontally Then ToolCoord_FlipHorizontallyPointF(xy, obj.XY)
                If obj.FlippedVertically Then ToolCoord_FlipVerticallyPointF(xy, obj.XY)

                ' All power lines are scanned here, linked or not.
                For Each pl In Objects.Where(Function(o) (SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.Wiring_PowerLine OrElse
                    SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.Mounting_PowerLine OrElse
                    o.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink OrElse
                    o.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink))

                    Dim found As Boolean = False
                    If SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Wiring_PowerLine Then
                        For n2 = 0 To pl.DrawNode.Count - 2
                            ' A point inside any segment's bounding box takes the link of that
                            ' segment's start node; the earlier pass gives every node of a line
                            ' the same number, so which segment matched doesn't change the result.
                            If SimuTool_ValueBetween(xy.X, pl.XY.X + pl.DrawNode(n2).XY.X, pl.XY.X + pl.DrawNode(n2 + 1).XY.X) AndAlso
                                    SimuTool_ValueBetween(xy.Y, pl.XY.Y + pl.DrawNode(n2).XY.Y, pl.XY.Y + pl.DrawNode(n2 + 1).XY.Y) Then
                                node.Link = pl.DrawNode(n2).Link
                                found = True
                            End If
                        Next
                    ElseIf SimuTool_ObjSimuCategory(pl) = Enum_ObjSimuCategory.Mounting_PowerLine Then
                        For n2 = 0 To 1
                            If xy.X = pl.XY.X + pl.DrawNode(n2).XY.X AndAlso
                                    xy.Y = pl.XY.Y + pl.DrawNode(n2).XY.Y Then
                                node.Link = pl.DrawNode(n2).Link
                                found = True
                            End If
                        Next
                    Else
                        For n2 = 0 To 1
                            Dim plxy As PointF
                            plxy.X = pl.XY.X + pl.DrawNode(n2).XY.X
                            plxy.Y = pl.XY.Y + pl.DrawNode(n2).XY.Y
                            If pl.Rotation <> 0 Then ToolCoord_RotatePointF(plxy, pl.XY, pl.Rotation)
                            If xy.X = plxy.X AndAlso xy.Y = plxy.Y Then
                                node.Link = pl.DrawNode(n2).Link
                                found = True
                            End If
                        Next
                    End If
                    ' The first power line in Objects order that holds the node wins; later lines
                    ' at the same spot aren't consulted.
                    If found = True Then Exit For
                Next
            Next
        Next
    End Sub

#End Region

End Class
