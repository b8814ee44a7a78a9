Partial Module mdl_DataDrawNode_Mounting2D

    ''' <summary>
    ''' Single-phase meter. The same IDs, labels and x positions as
    ''' SetDrawNode_Mounting_EnergyMetLN, moved to the top and bottom edges of the 61 x 86 outline.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_EnergyMetLN(ByVal obj As clsObject)
        ' The supply nodes ID 3 and 4 sit on the top edge (y = -43) and carry phase and voltage,
        ' like the Mounting meter, whose nodes sit on its edges at y = ±40. The labelled nodes ID 1
        ' and 2 sit on the bottom edge of the 61 x 86 outline. The list order is 3, 1, 4, 2.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-5, -43), .PowerSourceType = Enum_DrawNode_PowerType.L1, .PowerSourceValue = 230})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, 43), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(5, -43), .PowerSourceType = Enum_DrawNode_PowerType.N, .PowerSourceValue = 0})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(5, 43), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Three-phase meter. The same IDs, labels and x positions as
    ''' SetDrawNode_Mounting_EnergyMetLLLN, on the edges of the 61 x 86 outline.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_EnergyMetLLLN(ByVal obj As clsObject)
        ' Four columns 10 apart at x = -15, -5, 5, 15. In each column the supply node with ID n + 4
        ' on the top edge stands over the labelled node with ID n on the bottom edge.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-15, -43), .PowerSourceType = Enum_DrawNode_PowerType.L1, .PowerSourceValue = 230})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-15, 43), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(-5, -43), .PowerSourceType = Enum_DrawNode_PowerType.L2, .PowerSourceValue = 230})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, 43), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(5, -43), .PowerSourceType = Enum_DrawNode_PowerType.L3, .PowerSourceValue = 230})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(5, 43), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(15, -43), .PowerSourceType = Enum_DrawNode_PowerType.N, .PowerSourceValue = 0})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(15, 43), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Two PE nodes that share ID 1 and value 0, 2 apart, as in
    ''' SetDrawNode_Mounting_GroundingCross. The simulation reads nodes 0 and 1 of a ground object.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_GroundingEarthArtificial(ByVal obj As clsObject)
        ' The 30 x 74 outline matches the 30 x 75 Mounting grounding cross (y -10..65). Its DrawID
        ' sits at y = -36 against -9 there, so the cross nodes (5, -1) and (5, 1) move up by 27.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(5, -28), .PowerSourceType = Enum_DrawNode_PowerType.PE, .PowerSourceValue = 0})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(5, -26), .PowerSourceType = Enum_DrawNode_PowerType.PE, .PowerSourceValue = 0})
    End Sub

    ''' <summary>
    ''' Two PE nodes at x = -7.5 and 7.5, both ID 1 and value 0, as in
    ''' SetDrawNode_Mounting_GroundingRCColumn.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_GroundingEarthNatural(ByVal obj As clsObject)
        ' The Mounting earth rod has its DrawID at its centre (y = -30) and its nodes 30 below it.
        ' This outline is 30 x 90 with its DrawID at the centre (y = 0), so the nodes sit at y = 30.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, 30), .PowerSourceType = Enum_DrawNode_PowerType.PE, .PowerSourceValue = 0})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(7.5, 30), .PowerSourceType = Enum_DrawNode_PowerType.PE, .PowerSourceValue = 0})
    End Sub

    ''' <summary>
    ''' Five nodes 5 apart on y = 2.5, all ID 1, as in SetDrawNode_Mounting_GroundingTerminal5. The
    ''' 42 x 7 outline matches the 41 x 6 Mounting bar, and both place their DrawID at (0, -5).
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_GroundingEarthTerminal5(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting_GroundingTerminal5.
        SetDrawNode_Mounting_GroundingTerminal5(obj)
    End Sub

    ''' <summary>
    ''' Ten nodes 5 apart on y = 2.5, all ID 1, as in SetDrawNode_Mounting_GroundingTerminal10. The
    ''' 67 x 7 outline matches the 66 x 6 Mounting bar.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_GroundingEarthTerminal10(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting_GroundingTerminal10.
        SetDrawNode_Mounting_GroundingTerminal10(obj)
    End Sub

    ''' <summary>
    ''' Outgoing 5T cross-reference, laid out like SetDrawNode_Mounting_PowerLineOutgoing5T: IDs 1
    ''' to 5 from top to bottom on the left edge, labels anchored Right_Bottom.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_CrossRefOut5T(ByVal obj As clsObject)
        ' The 6 x 15 outline holds five cells 3 high, so the nodes sit at y = -6, -3, 0, 3 and 6 on
        ' the left edge x = -3. The simulation pairs these nodes with other objects by ID 1 to 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-3, -6), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-3, -3), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-3, 0), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-3, 3), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-3, 6), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)})
    End Sub

    ''' <summary>
    ''' Mirror of the outgoing cross-reference: the nodes sit on the right edge x = 3 and their
    ''' labels are anchored Left_Bottom, as in SetDrawNode_Mounting_PowerLineIncoming5T.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_CrossRefInc5T(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(3, -6), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(3, -3), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(3, 0), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(3, 3), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(3, 6), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub

    ''' <summary>
    ''' Single-pole switch with the terminals of SetDrawNode_Mounting_WallDevSPST: ID 2 "L" and ID 1
    ''' "1" on y = -10.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevSPST(ByVal obj As clsObject)
        ' The 13 x 28 outline has the width of the 13 x 25 Mounting panel, so the nodes keep its
        ' positions. Each terminal is two nodes 2 apart that share one ID; only the first is
        ' labelled.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-4, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(2, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(4, -10)})
    End Sub

    ''' <summary>
    ''' Double-pole switch with the terminals of SetDrawNode_Mounting_WallDevDPST: IDs 2 and 4 on y
    ''' = -10, IDs 1 and 3 on y = 10.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevDPST(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-4, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-4, 10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2, 10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(4, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2, 10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(4, 10)})
    End Sub

    ''' <summary>
    ''' Changeover switch with the terminals of SetDrawNode_Mounting_WallDevSPDT. ID 3 is the common
    ''' the simulation switches to ID 1 or ID 2.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevSPDT(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-4, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(2, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(4, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2, 10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(4, 10)})
    End Sub

    ''' <summary>
    ''' Intermediate switch with the terminals of SetDrawNode_Mounting_WallDevDPDT: the simulation
    ''' joins 1-2 and 3-4 in State0, 1-4 and 2-3 in State1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevDPDT(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_WallDevDPST.
        SetDrawNode_Mounting2D_WallDevDPST(obj)
    End Sub

    ''' <summary>
    ''' Push button with the terminals of SetDrawNode_Mounting_WallDevPushButton, both on y = -10.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevPushButton(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_WallDevSPST.
        SetDrawNode_Mounting2D_WallDevSPST(obj)
    End Sub

    ''' <summary>
    ''' Interlocked push button with the terminals of
    ''' SetDrawNode_Mounting_WallDevPushButtonInterlocked: 1-2 on top, 3-4 on the bottom row.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevPushButtonInterlocked(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-4, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(2, -10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(4, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-4, 10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2, 10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2, 10), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(4, 10)})
    End Sub

    ''' <summary>
    ''' Relay with the IDs and labels of SetDrawNode_Mounting_WallDevRelay1P2St1: coil A1/A2 on 2-3,
    ''' contact 1 to 2.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevRelay1P2St1(ByVal obj As clsObject)
        ' The wires drawn over the picture run down to y = 7 at x = -6, 2 and 6, where the 7 high
        ' terminal strip starts, so the nodes sit on the bottom edge (y = 14) under those wires.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-6, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A1/1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(6, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Relay with the IDs and labels of SetDrawNode_Mounting_WallDevRelay1P2St2: coil A1/A2 on 2-3,
    ''' contact 1-4.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevRelay1P2St2(ByVal obj As clsObject)
        ' The wires drawn over the picture end at y = 9 at x = -10, -2, 2 and 10, the top of the
        ' terminal strip, so the nodes sit on the bottom edge (y = 16) under those wires.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-10, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(10, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Relay with the IDs and labels of SetDrawNode_Mounting_WallDevRelay2P4St1: coil A1/A2 on 3-4,
    ''' contacts 1 and 2 into 3.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevRelay2P4St1(ByVal obj As clsObject)
        ' Same strip and wires as the single-pole relay of this size, now using the x = -2 wire too.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-6, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A1/1/3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(6, 14), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Relay with the IDs and labels of SetDrawNode_Mounting_WallDevRelay2P4St2: coil A1/A2 on 3-4,
    ''' contacts 1-6 and 2-5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevRelay2P4St2(ByVal obj As clsObject)
        ' The wires drawn over the picture end at y = 9 at x = -10, -6, -2, 2, 6 and 10. The outer
        ' pair (IDs 1 and 6) and the pair at x = ±6 (IDs 2 and 5) are the two contacts.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-10, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-6, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(6, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(10, 16), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Socket with the unlabelled node pairs of SetDrawNode_Mounting_WallDevSocket1016A_L.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevSocket1016A_L(ByVal obj As clsObject)
        ' ID 3 is the PE terminal the simulation checks. The 13 x 28 outline has the width of the 13
        ' x 25 Mounting socket, so the pairs keep its positions.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-4, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2, 0)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(4, 0)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2, 10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(4, 10)})
    End Sub

    ''' <summary>
    ''' Schuko socket with the unlabelled node pairs of SetDrawNode_Mounting_WallDevSocketSchuko_F.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevSocketSchuko_F(ByVal obj As clsObject)
        ' ID 3 is the PE terminal. The 26 x 28 outline has the width of the 26 x 25 Mounting socket.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(8.5, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(10.5, -10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-10.5, 10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-8.5, 10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(8.5, 10)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(10.5, 10)})
    End Sub

    ''' <summary>
    ''' Bulb with the IDs and labels of SetDrawNode_Mounting_WallDevLightBulb: N is ID 1, L is ID 2.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_WallDevLightBulb(ByVal obj As clsObject)
        ' The Mounting bulb puts L on the tip of its cap (y = 30.5, its lowest point) and N 5.5
        ' above and 5 to the left on the thread. Here the tip is the bottom edge of the 28 x 45
        ' outline.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, 17), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 22.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top), .Editable = False})
    End Sub

    ''' <summary>
    ''' One pole, terminals 1 and 2, as in SetDrawNode_Mounting_DINDevLever1M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB1M1P(ByVal obj As clsObject)
        ' A module is 9 wide and 41 high here (10 x 40 in the Mounting family), so the odd IDs sit
        ' on the top edge y = -20.5 and the even IDs on the bottom edge y = 20.5, at the module
        ' centre.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Pole 1-2 and neutral 3-4 (labelled N), as in SetDrawNode_Mounting_DINDevLever1MCompact.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB1M1PN(ByVal obj As clsObject)
        ' Two poles in one module sit at x = ±2.5 as in the Mounting compact devices. The picture
        ' draws the N symbol right of the breaker symbol, so the N pair is the right-hand one.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Two poles in one module at x = ±2.5, labelled 1 to 4.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB1M2P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Two modules, one pole each at the module centres x = ±4.5: pole 1-2 and the N pair, as in
    ''' SetDrawNode_Mounting_DINDevRCCB2M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB2M1PN(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Two poles at the module centres x = ±4.5, labelled 1 to 4, as in
    ''' SetDrawNode_Mounting_DINDevLever2M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB2M2P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Three poles and neutral: 1-2, 3-4, 5-6 and the N pair on the right, where the picture draws
    ''' the N symbol.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB2M3PN(ByVal obj As clsObject)
        ' Four poles in two modules: each module holds two poles 2.5 either side of its centre
        ' (±4.5), as the compact Mounting devices do, giving x = -7, -2, 2 and 7.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Four poles in two modules at x = -7, -2, 2 and 7, labelled 1 to 8.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB2M4P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Three poles at the module centres x = -9, 0 and 9, as in SetDrawNode_Mounting_DINDevLever3M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB3M3P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-9, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-9, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(9, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(9, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Three poles and neutral in three modules, at x = -9, 0, 6.5 and 11.5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB3M3PN(ByVal obj As clsObject)
        ' As in SetDrawNode_Mounting_DINDevLever3MCompact, the first two poles sit at their module
        ' centres, and the third module (centre x = 9) holds pole 5-6 and the N pair 2.5 either
        ' side.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-9, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-9, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(6.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(6.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(11.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(11.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Four poles in three modules, at the positions of the 3M 3P+N breaker, labelled 1 to 8.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB3M4P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-9, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-9, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(6.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(6.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(11.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(11.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Three poles and neutral at the module centres x = -13.5, -4.5, 4.5 and 13.5, as in
    ''' SetDrawNode_Mounting_DINDevRCCB4M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB4M3PN(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-13.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-13.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(13.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(13.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Four poles at the module centres, labelled 1 to 8, as in SetDrawNode_Mounting_DINDevLever4M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevMCB4M4P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-13.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-13.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(13.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(13.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Residual current breaker in one module: pole 1-2 and the N pair at x = ±2.5, as in
    ''' SetDrawNode_Mounting_DINDevRCCB1MCompact.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevRCCB1M2P(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB1M1PN.
        SetDrawNode_Mounting2D_DINDevMCB1M1PN(obj)
    End Sub

    ''' <summary>
    ''' Pole 1-2 and the N pair at the module centres x = ±4.5, as in
    ''' SetDrawNode_Mounting_DINDevRCCB2M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevRCCB2M2P(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB2M1PN.
        SetDrawNode_Mounting2D_DINDevMCB2M1PN(obj)
    End Sub

    ''' <summary>
    ''' Poles 1 to 6 and the N pair 7-8 at the module centres, as in
    ''' SetDrawNode_Mounting_DINDevRCCB4M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevRCCB4M4P(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB4M3PN.
        SetDrawNode_Mounting2D_DINDevMCB4M3PN(obj)
    End Sub

    ''' <summary>
    ''' One pole, terminals 1 and 2, as in SetDrawNode_Mounting_DINDevFuseSDisc1M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevFUSELBSD1M1P(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB1M1P.
        SetDrawNode_Mounting2D_DINDevMCB1M1P(obj)
    End Sub

    ''' <summary>
    ''' Pole 1-2 and the N pair at x = ±2.5, as in SetDrawNode_Mounting_DINDevFuseSDisc1MCompact.
    ''' The simulation joins 3-4 in every state but State0.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevFUSELBSD1M1PN(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB1M1PN.
        SetDrawNode_Mounting2D_DINDevMCB1M1PN(obj)
    End Sub

    ''' <summary>
    ''' Two poles at the module centres x = ±4.5, where SetDrawNode_Mounting_DINDevFuseSDisc2M has
    ''' the same nodes with the second pair labelled N.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevFUSELBSD2M2P(ByVal obj As clsObject)
        ' The picture draws two phase symbols and no N symbol, so both poles are numbered.
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB2M2P.
        SetDrawNode_Mounting2D_DINDevMCB2M2P(obj)
    End Sub

    ''' <summary>
    ''' Three poles at the module centres, as in SetDrawNode_Mounting_DINDevFuseSDisc3M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevFUSELBSD3M3P(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB3M3P.
        SetDrawNode_Mounting2D_DINDevMCB3M3P(obj)
    End Sub

    ''' <summary>
    ''' Three poles and neutral in three modules, placed as in
    ''' SetDrawNode_Mounting_DINDevFuseSDisc3MCompact, with the N pair on the right where the
    ''' picture draws the N symbol.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevFUSELBSD3M3PN(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB3M3PN.
        SetDrawNode_Mounting2D_DINDevMCB3M3PN(obj)
    End Sub

    ''' <summary>
    ''' Four poles at the module centres, as in SetDrawNode_Mounting_DINDevFuseSDisc4M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevFUSELBSD4M4P(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevMCB4M4P.
        SetDrawNode_Mounting2D_DINDevMCB4M4P(obj)
    End Sub

    ''' <summary>
    ''' Contactor with the IDs and labels of SetDrawNode_Mounting_DINDevContactorInd3P1NO1NC: main
    ''' poles 1-2, 3-4, 5-6, coil 7-8, contacts 9-10 (NO) and 11-12 (NC). The label colour follows
    ''' CCContactInd_Dark, like the marks drawn over the contactor pictures.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevIndContactor3P1NO1NC(ByVal obj As clsObject)
        ' The 20 x 35 outline is the Mounting contactor's, so the nodes keep its positions: main
        ' terminals on the edges y = ±17.5, coil and auxiliary contacts on y = ±12.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("1L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("3L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(7.5, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("5L3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("2T1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("4T2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(7.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("6T3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(-7.5, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(-7.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 9, .XY = New PointF(-2.5, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 10, .XY = New PointF(-2.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 11, .XY = New PointF(2.5, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 12, .XY = New PointF(2.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Auxiliary block 13/14 and 23/24 on x = 0, as in
    ''' SetDrawNode_Mounting_DINDevContactorIndAux2NO.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevIndContactorAux2NO(ByVal obj As clsObject)
        ' The 5 x 35 outline is the Mounting auxiliary block's, so the nodes keep its positions.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("23", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Auxiliary block 13/14 (NO) and 21/22 (NC), as in
    ''' SetDrawNode_Mounting_DINDevContactorIndAux1NO1NC.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevIndContactorAux1NO1NC(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Auxiliary block 11/12 and 21/22, as in SetDrawNode_Mounting_DINDevContactorIndAux2NC.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevIndContactorAux2NC(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Thermal block with the IDs and labels of SetDrawNode_Mounting_DINDevContactorInd3PTH1NO1NC:
    ''' outputs 1 to 3, contacts 4-5 (97/98, NO) and 6-7 (95/96, NC).
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevIndContactor3PTH1NO1NC(ByVal obj As clsObject)
        ' The block is 20 x 14 (the Mounting one 20 x 15) and sits 24.5 below its contactor, so its
        ' top edge meets the contactor's bottom edge. The outputs 1 to 3, which the simulation feeds
        ' from the contactor poles, sit on the bottom edge y = 7; the auxiliary row keeps the
        ' Mounting distance of 5 above them.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, 7), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("2T1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 7), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("4T2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(7.5, 7), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText("6T3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-7.5, 2), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("97", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-2.5, 2), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("98", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 2), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("95", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, 2), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("96", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Relay with the IDs and labels of SetDrawNode_Mounting_DINDevRelayPlug2Change: coil 1-2,
    ''' changeovers 3 (common) to 4/5 and 6 to 7/8.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevRelayPlug2Change(ByVal obj As clsObject)
        ' The outline is 9 x 45 (10 x 40 in the Mounting family): the coil sits on the top edge y =
        ' -22.5 and each contact column ends on the bottom edge y = 22.5, with rows 5 apart as
        ' there. The label colour follows CCContactInd_Dark, like the marks drawn over the relay
        ' picture.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-2.5, 22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(2.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(2.5, 22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Four-changeover relay: coil 1-2 and changeovers with commons 3, 6, 9 and 12, each joined to
    ''' the next ID in State0 and the one after in State1, labelled 11/12/14 to 41/42/44.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevRelayPlug4Change(ByVal obj As clsObject)
        ' The 17 x 45 outline takes four contact columns 5 apart (x = -7.5 to 7.5), the middle two
        ' at the columns of the two-changeover relay. The coil stays at x = ±2.5 on the top edge.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-7.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-7.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-7.5, 22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(-2.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(-2.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(-2.5, 22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 10, .XY = New PointF(2.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("32", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 9, .XY = New PointF(2.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("31", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 11, .XY = New PointF(2.5, 22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("34", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 13, .XY = New PointF(7.5, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("42", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 12, .XY = New PointF(7.5, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("41", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 14, .XY = New PointF(7.5, 22.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("44", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' On-delay timer with the IDs and labels of SetDrawNode_Mounting_DINDevTimerOnDelay1Mt1: coil
    ''' 1-2, common 3, contacts 4 and 5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(ByVal obj As clsObject)
        ' The 9 x 41 outline puts the coil on the top edge y = -20.5 and the common and ID 5 on the
        ' bottom edge y = 20.5. ID 4 stays 5 above ID 5, as in the Mounting timer.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 15.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Same nodes as the Mt1 timer with the labels 17, 18, 28 of
    ''' SetDrawNode_Mounting_DINDevTimerOnDelay1Mt2.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt2(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("17", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 15.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("28", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Same nodes and labels (15, 16, 18) as the on-delay Mt1 timer, as in
    ''' SetDrawNode_Mounting_DINDevTimerOffDelay1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerOffDelay1Mt1(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
    End Sub

    ''' <summary>
    ''' Same nodes and labels (15, 16, 18), as in SetDrawNode_Mounting_DINDevTimerOnOffDelay1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerOnOffDelay1Mt1(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
    End Sub

    ''' <summary>
    ''' Same nodes and labels (15, 16, 18), as in SetDrawNode_Mounting_DINDevTimerOnOffDelay1Mt2.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerOnOffDelay1Mt2(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
    End Sub

    ''' <summary>
    ''' Same nodes and labels (15, 16, 18), as in SetDrawNode_Mounting_DINDevTimerPulseOnRelay1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerPulseOnRelay1Mt1(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
    End Sub

    ''' <summary>
    ''' Same nodes with the labels 17, 18, 28, as in SetDrawNode_Mounting_DINDevTimerStarDelta1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerStarDelta1Mt1(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt2.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt2(obj)
    End Sub

    ''' <summary>
    ''' Same nodes and labels (15, 16, 18), as in SetDrawNode_Mounting_DINDevTimerFlasherOn1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerFlasherOn1Mt1(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
    End Sub

    ''' <summary>
    ''' Same nodes and labels (15, 16, 18), as in SetDrawNode_Mounting_DINDevTimerFlasherOff1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTimerFlasherOff1Mt1(ByVal obj As clsObject)
        ' Same terminals as SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1.
        SetDrawNode_Mounting2D_DINDevTimerOnDelay1Mt1(obj)
    End Sub

    ''' <summary>
    ''' Transformer with the IDs and labels of SetDrawNode_Mounting_DINDevTrafoMono4M: primary 1 and
    ''' 2 on the top edge, secondary 3 and 4 on the bottom edge, at the module centres of the 36
    ''' wide outline.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevTrafoMonoACAC4M(ByVal obj As clsObject)
        ' The primary 1 and 2 must stay the first two nodes in the list, because the power-source
        ' check reads DrawNode(0) and DrawNode(1) of a transformer. The small 1 to 4 drawn on the
        ' picture belong to its face diagram, as in the Mounting transformer, not to the terminals.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-13.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-4.5, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(4.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(13.5, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Neutral link with nodes 1 and 2 on the edges of the 9 x 41 outline, both labelled N, as in
    ''' SetDrawNode_Mounting_DINDevAccessNeutralLink.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_DINDevAccessNeutralLink(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 20.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub

    ''' <summary>
    ''' Panel push button (every colour) with the IDs and labels of
    ''' SetDrawNode_Mounting_PanelDevPushButton: 13/14 (NO) and 21/22 (NC).
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_PanelDevPushButton(ByVal obj As clsObject)
        ' The Mounting button carries its contacts on a block beside the front plate, which this 18
        ' x 25 front picture does not show. The rows go to the top and bottom edges (y = ±12.5) and
        ' the two contact columns keep the Mounting pitch of 4 (x = -2 and 2).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2, -12.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2, 12.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2, -12.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2, 12.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Emergency stop with the NC pair 11/12 of SetDrawNode_Mounting_PanelDevPushEmergency, on the
    ''' top and bottom edges of the 35 x 33 outline.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_PanelDevPushEmergency(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -16.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 16.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Panel lamp (every colour) with X1 and X2 of SetDrawNode_Mounting_PanelDevLamp, on the top
    ''' and bottom edges of the 15 x 18 outline.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_PanelDevLamp(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -9), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("X1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 9), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("X2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub

    ''' <summary>
    ''' Limit switch with the IDs and labels of SetDrawNode_Mounting_FieldDevSwitchLimitSPDT: ID 3
    ''' (11) is the common, ID 1 (12) and ID 2 (14) the contacts.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_FieldDevSwitchLimitSPDT(ByVal obj As clsObject)
        ' The 21 x 17 outline matches the Mounting switch (x -10.5..10, y -13..4.5), centred 4
        ' lower: its DrawID moves from y = -2.5 to 1.5, and the pins at y = 4.5 land on the bottom
        ' edge y = 8.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, 8.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -1.5))})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(7.5, 8.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -1.5))})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-7.5, 8.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -1.5))})
    End Sub

    ''' <summary>
    ''' Motor with the IDs and labels of SetDrawNode_Mounting_ActuatorMAT6T: U1, V1, W1 (1 to 3),
    ''' W2, U2, V2 (4 to 6) and PE (7), which the simulation checks.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_ActuatorMAT6T(ByVal obj As clsObject)
        ' The 54 x 76 outline is the Mounting motor (y -50..27.5, dial centred at 0) moved down by
        ' 11.5: the rotation arc drawn over the picture is centred at y = 11.5. The terminal rows at
        ' y = -45.5 and -40.5 there land at -34 and -29, still 5 apart so that a terminal link can
        ' bridge them.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -34), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("U1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, -2.4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, -34), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("V1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, -2.4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -34), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("W1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, -2.4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-7.5, -29), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("W2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, 2.7)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-2.5, -29), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("U2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, 2.7)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, -29), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("V2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, 2.7)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(8, -31.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("PE", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle, New PointF(0, 3)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Two unlabelled nodes 5 apart, as in SetDrawNode_Mounting_ActuatorMATTerminalLink, inside the
    ''' 3 x 8 outline. The simulation uses the first two nodes of a link.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_ActuatorMATTerminalLink(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 2.5)})
    End Sub

    ''' <summary>
    ''' Seven unlabelled nodes 0.5 apart on y = 2, all ID 1, as in SetDrawNode_Mounting_AccWireNut.
    ''' The 10 x 10 outline has the height of the Mounting wire nut.
    ''' </summary>
    Public Sub SetDrawNode_Mounting2D_AccWireConn(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-1.5, 2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-1, 2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-0.5, 2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, 2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0.5, 2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(1, 2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(1.5, 2)})
    End Sub

End Module
