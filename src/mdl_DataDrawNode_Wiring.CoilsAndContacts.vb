' Fills a clsObject's DrawNode collection with the connection points of wiring symbols, using one
' public Sub per symbol. Each Sub appends two, three or four clsDrawNode entries. Every entry gets
' a sequential ID, an XY position, freshly built black-transparent colour and style-1 text
' objects, and a clsGLText label. No Sub reads or clears the collection first, so the caller must
' pass an object whose DrawNode already exists and must call a Sub only once per object, or IDs
' repeat. Every upper node sits at y = -5 with its label anchored Left_Top, and every lower node
' sits at y = 5 with its label anchored Left_Bottom, a span of 10.
Partial Module mdl_DataDrawNode_Wiring

    ''' <summary>
    ''' Adds the same two nodes as SetDrawNode_Wiring_AuxContactNC: ID 1 labelled "11" at (0, -5)
    ''' and ID 2 labelled "12" at (0, 5). Unlike the Subs whose names contain Coil, it never sets
    ''' Editable, so both nodes keep whatever clsDrawNode gives that property by default.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PushButtonNCMushroomTwistLatch(obj As clsObject)

        ' Inside the With initializer, .StyleColor and .StyleText refer to the new node's own
        ' properties. VB assigns them in the written order, so they must stay listed before
        ' .GL_Text. If they came later, clsGLText would be handed the values those properties held
        ' before assignment.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})


        ' The leading zeros in 00 and 05 are only formatting; the point is (0, 5). That is on the
        ' same x as node 1 and 10 units away along y, which is the span every two-node symbol here
        ' uses.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds two nodes on x = 0: ID 1 labelled "A1" at y = -5 and ID 2 labelled "A2" at y = 5, both
    ''' with Editable = False. The CoilLatchedMechanical, CoilOnDelay, CoilOffDelay, CoilOnOffDelay
    ''' and CoilIntermittent Subs add exactly the same node data. A change to this coil layout
    ''' therefore has to be repeated in each of them to keep the coils matching.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilStandard(obj As clsObject)

        ' Editable is listed after GL_Text. That order is harmless because no other initializer in
        ' this block reads Editable.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        ' The second coil node also gets Editable = False, so neither coil node can be edited
        ' through that flag. The contact Subs below set no such flag.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' The node data matches SetDrawNode_Wiring_CoilStandard line for line: "A1" above, "A2" below,
    ''' IDs 1 and 2, and both nodes non-editable.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilLatchedMechanical(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        ' Keeps the coil's lower node at (0, 5). This mirrors the standard coil, so wiring drawn
        ' to node ID 2 lines up the same way on either symbol.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Adds three nodes instead of two. The upper side splits into "A1" at (-1.5, -5) and "A3" at
    ''' (1.5, -5), which are 3 units apart and symmetric about x = 0, while "A2" stays centred at
    ''' (0, 5). IDs follow the order of addition (1 = A1, 2 = A3, 3 = A2). The ID and the digit in
    ''' the label therefore differ for the last two nodes, and anything that refers to these nodes
    ''' by ID must use that mapping.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilLatchedMagnetic1(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-1.5, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        ' Placed at +1.5 to mirror node 1 at -1.5. This keeps the midpoint of the upper pair at x
        ' = 0, directly above node 3. It also uses Left_Top, like every other node at y = -5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(1.5, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        ' Added third, so this node receives ID 3 even though its label is "A2". Reordering these
        ' Add calls would renumber the nodes.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Builds exactly the nodes of SetDrawNode_Wiring_CoilLatchedMagnetic1. "A1" and "A3" sit on
    ''' top at x = -1.5 and 1.5, "A2" sits centred below, IDs run 1, 2, 3 in that order, and all
    ''' three nodes are non-editable.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilLatchedMagnetic2(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-1.5, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(1.5, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        ' As in the first magnetic variant, the single lower node is added last and so takes ID 3.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Same two non-editable nodes as the standard coil: "A1" at (0, -5) with ID 1 and "A2" at (0,
    ''' 5) with ID 2.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilOnDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Identical node data to the standard and on-delay coils. Only the Sub name differs, so the
    ''' node list alone does not tell these coil symbols apart.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Again the two-node A1/A2 coil layout. It has the same positions, anchors and Editable =
    ''' False as SetDrawNode_Wiring_CoilStandard.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilOnOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Last of the coil variants. It adds the same pair as the others, with ID 1 above at y = -5
    ''' and ID 2 below at y = 5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_CoilIntermittent(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top),
                                                .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom),
                                                .Editable = False})

    End Sub

    ''' <summary>
    ''' Adds two nodes labelled "13" (ID 1, y = -5) and "14" (ID 2, y = 5) on x = 0. The positions
    ''' and anchors equal those of the NC and thermal contact Subs, so only the label strings
    ''' separate these symbols. Editable is left at its default.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNO(obj As clsObject)

        ' The upper label is anchored Left_Top and the lower one Left_Bottom. Each label's anchor
        ' therefore matches the side of the symbol its node is on.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds the same pair as the NO contact but labelled "11" and "12". Its output is identical to
    ''' SetDrawNode_Wiring_PushButtonNCMushroomTwistLatch.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNC(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})


        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds three nodes: two on top, offset by -2.5 and +2.5, and one centred below at (0, 5). The
    ''' upper pair is 5 units apart, wider than the 3-unit pair of the magnetic latch coils. Labels
    ''' do not follow IDs: ID 1 is "12", ID 2 is "14" and ID 3 is "11", so "11" sits alone on the
    ''' lower node.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactChangeover(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
                                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                                        .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                        .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -5),
                                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                                        .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                        .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Added last, so the lower centred node gets ID 3. The two upper nodes hold IDs 1 and 2.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(00, 5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds two nodes labelled "17" above and "18" below on x = 0. The NO off-delay and NO
    ''' on-off-delay Subs add exactly the same node data.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNOOnDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("17", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds two nodes labelled "15" above and "16" below on x = 0. The NC off-delay and NC
    ''' on-off-delay Subs repeat this data unchanged.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNCOnDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})


        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Uses the same three-node geometry as SetDrawNode_Wiring_AuxContactChangeover: (-2.5, -5),
    ''' (2.5, -5) and (0, 5). The labels are "16", "18" and "15" for IDs 1, 2 and 3. The lower label
    ''' "15" and the upper-left "16" are also the pair used by the NC delay Sub, and "18" on the
    ''' right is shared with the NO delay Sub.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactChangeoverOnDelay(obj As clsObject)

        ' The initializer is indented differently from the other blocks, but VB ignores that. The
        ' properties and their order match every other node here.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                 .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                 .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -5),
                                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                                        .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                        .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' The lower node again comes last and takes ID 3, keeping the same ID-to-position pattern
        ' as the plain changeover.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(00, 5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Identical to SetDrawNode_Wiring_AuxContactNOOnDelay: "17" at (0, -5) with ID 1 and "18" at
    ''' (0, 5) with ID 2.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNOOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("17", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Identical to the NC on-delay Sub: "15" at (0, -5) with ID 1 and "16" at (0, 5) with ID 2,
    ''' with Editable left at its default.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNCOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                               .StyleColor = New clsStyleColor().WithBlackTransparent,
                                               .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                               .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})


        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds the same nodes as the on-delay changeover: "16" at (-2.5, -5), "18" at (2.5, -5) and
    ''' "15" at (0, 5), with IDs 1 to 3 in that order.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactChangeoverOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
                                  .StyleColor = New clsStyleColor().WithBlackTransparent,
                                  .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                  .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' The right-hand upper node sits 5 units from node 1 (2.5 - (-2.5)). Its label is also
        ' anchored Left_Top because it is on the y = -5 side.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -5),
                                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                                        .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                        .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(00, 5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' The third NO delay variant. It adds the unchanged "17"/"18" pair, so all three NO delay Subs
    ''' can be edited together.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNOOnOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("17", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' The third NC delay variant. It adds the "15"/"16" pair at y = -5 and y = 5, matching the
    ''' on-delay and off-delay NC Subs.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNCOnOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                               .StyleColor = New clsStyleColor().WithBlackTransparent,
                                               .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                               .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' The third changeover delay variant. Its three nodes and labels ("16", "18", "15") equal
    ''' those of the on-delay and off-delay changeovers, with the single lower node taking ID 3.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactChangeoverOnOffDelay(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
                                 .StyleColor = New clsStyleColor().WithBlackTransparent,
                                 .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                 .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -5),
                                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                                        .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                        .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Keeps the lower node centred at x = 0. This is the midpoint between the two upper nodes
        ' at -2.5 and 2.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(00, 5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub


    ''' <summary>
    ''' Adds two nodes labelled "97" above and "98" below on x = 0. The geometry is the same as the
    ''' other two-node contacts; only the label strings are specific to this Sub.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNOThermal(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("97", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})


        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("98", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds two nodes labelled "95" above and "96" below on x = 0. The layout is identical to the
    ''' NO thermal contact, and Editable is left at its default on both nodes.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_AuxContactNCThermal(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(00, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("95", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})


        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(00, 05),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("96", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Adds four nodes in two columns 5 units apart (x = -2.5 and x = 2.5), each column spanning y
    ''' = -5 to y = 5. IDs run down one column before starting the next: 1 and 2 on the left, 3 and
    ''' 4 on the right. This differs from the changeover Subs, where IDs 1 and 2 are both upper
    ''' nodes. Each label string equals its node's ID.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerContact2P(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
                                                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                        .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Completes the left column directly below node 1 at x = -2.5. It uses the Left_Bottom
        ' anchor like every other node at y = 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' Starts the right column at the top. It takes ID 3 because the left column's two nodes
        ' were added first.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Closes the right column at (2.5, 5). None of the four nodes sets Editable, so all of
        ' them keep the clsDrawNode default.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5),
                                                .StyleColor = New clsStyleColor().WithBlackTransparent,
                                                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                                                .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub


End Module
