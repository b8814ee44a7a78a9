' Appends fixed connection points, as clsDrawNode entries, to the DrawNode list of the clsObject
' passed in, one Sub per mounting symbol: energy meters, grounding pieces, numbered outgoing and
' incoming terminal strips, and wall devices. No Sub clears the list first, so calling one twice
' on the same object adds every node a second time. Coordinates are laid out around the origin and
' are often mirrored about it. Labelled nodes get a style color, a style text and a clsGLText
' built from those same two values. Power-source nodes instead get a PowerSourceType and a
' PowerSourceValue, and plain nodes get only an ID and a position.
Partial Module mdl_DataDrawNode_Mounting

    ''' <summary>
    ''' Adds four nodes in two columns at x = -5 and x = 5. The top row at y = -40 holds the power
    ''' sources: L1 with value 230 and N with value 0. The bottom row at y = 40 holds non-editable
    ''' labelled nodes reading "L" and "N", each directly below the source in the same column. The
    ''' nodes are added in ID order 3, 1, 4, 2, so list position and ID differ, and code that walks
    ''' the list by index meets the L1 source first.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_EnergyMetLN(ByVal obj As clsObject)

        ' Top-left source, ID 3. It shares x = -5 with the "L" label node (ID 1) placed 80 units
        ' below it.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(-5, -40),
                .PowerSourceType = Enum_DrawNode_PowerType.L1,
                .PowerSourceValue = 230}
        )

        ' Inside the With initializer, .StyleColor and .StyleText on the clsGLText line read the
        ' values just assigned to this same new node, so the label is built from the node's own
        ' style. Those two assignments must stay above .GL_Text, or the constructor gets the
        ' properties' values from before assignment.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-5, 40),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom),
                .Editable = False
            }
        )

        ' The N source carries PowerSourceValue 0, where the L1 source carries 230. Its x = 5
        ' mirrors ID 3 about the vertical axis.
        obj.DrawNode.Add(
                    New clsDrawNode With {
                        .ID = 4,
                        .XY = New PointF(5, -40),
                        .PowerSourceType = Enum_DrawNode_PowerType.N,
                        .PowerSourceValue = 0}
                )

        ' Label "N" with ID 2 sits at (5, 40), under the N source (ID 4), and is anchored
        ' Center_Bottom like the "L" label.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(5, 40),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom),
                .Editable = False
            }
        )


    End Sub

    ''' <summary>
    ''' Four columns spaced 10 apart (x = -15, -5, 5, 15) are symmetric about 0. Each column has a
    ''' power-source node at y = -40 and a labelled, non-editable node at y = 40. Source IDs 5 to 8
    ''' line up column by column with label IDs 1 to 4, so source ID = label ID + 4. For example,
    ''' the L2 source (ID 6) sits above label "L2" (ID 2) at x = -5. Nodes are added column by
    ''' column, so the list alternates between source and label.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_EnergyMetLLLN(ByVal obj As clsObject)

        ' First column: the L1 source with value 230, ID 5.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 5,
                .XY = New PointF(-15, -40),
                .PowerSourceType = Enum_DrawNode_PowerType.L1,
                .PowerSourceValue = 230}
        )
        ' The label "L1" (ID 1) at (-15, 40) shares x with the ID 5 source above it.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-15, 40),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom),
                .Editable = False
            }
        )

        ' Second column at x = -5: the L2 source, also with value 230.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 6,
                .XY = New PointF(-5, -40),
                .PowerSourceType = Enum_DrawNode_PowerType.L2,
                .PowerSourceValue = 230}
        )
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-5, 40),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom),
                .Editable = False
            }
        )

        ' Third column at x = 5: the L3 source, with value 230.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 7,
                .XY = New PointF(5, -40),
                .PowerSourceType = Enum_DrawNode_PowerType.L3,
                .PowerSourceValue = 230}
        )
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(5, 40),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom),
                .Editable = False
            }
        )

        ' Fourth column at x = 15: the N source, the only source here with value 0 rather than
        ' 230.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 8,
                .XY = New PointF(15, -40),
                .PowerSourceType = Enum_DrawNode_PowerType.N,
                .PowerSourceValue = 0}
        )
        ' Label "N" (ID 4) closes the right-hand column at (15, 40).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(15, 40),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom),
                .Editable = False
            }
        )


    End Sub

    ''' <summary>
    ''' Adds two PE nodes with value 0, both ID 1, at x = 5 and y = -1 and 1, so they are 2 units
    ''' apart vertically. No style, label or Editable value is set, so those keep whatever
    ''' clsDrawNode starts with.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_GroundingCross(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(5, -1),
                                                            .PowerSourceType = Enum_DrawNode_PowerType.PE,
                                                            .PowerSourceValue = 0})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(5, 1),
                                                            .PowerSourceType = Enum_DrawNode_PowerType.PE,
                                                            .PowerSourceValue = 0})

    End Sub

    ''' <summary>
    ''' Adds two PE nodes with value 0 on the horizontal axis at x = -7.5 and 7.5. They are 15 apart
    ''' and mirror each other about the origin, and both carry ID 1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_GroundingRCColumn(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, 0),
                                                            .PowerSourceType = Enum_DrawNode_PowerType.PE,
                                                            .PowerSourceValue = 0})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(7.5, 0),
                                                            .PowerSourceType = Enum_DrawNode_PowerType.PE,
                                                            .PowerSourceValue = 0})

    End Sub

    ''' <summary>
    ''' Adds five nodes that each set only ID 1 and a position. They step by 5 from x = -10 to x =
    ''' 10 at y = 2.5, centred on x = 0. Unlike the grounding cross and column, no PowerSourceType
    ''' or value is set.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_GroundingTerminal5(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-10, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(10, 2.5)})

    End Sub

    ''' <summary>
    ''' Ten nodes, all ID 1, sit at x = -22.5 + 5k for k = 0 to 9, so from -22.5 to 22.5 at y = 2.5.
    ''' With an even count, no node lands on x = 0; the centre falls between the fifth (-2.5) and
    ''' sixth (2.5). For n terminals the first x is -5(n-1)/2, which gives -10 for the five-terminal
    ''' version.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_GroundingTerminal10(ByVal obj As clsObject)


        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-22.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-17.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-12.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(2.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(7.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(17.5, 2.5)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(22.5, 2.5)})

    End Sub

    ''' <summary>
    ''' The outgoing strips follow one rule: n nodes at x = -2.5 and y = 5(k-1) - 2.5(n-1) for k = 1
    ''' to n, with both ID and label text equal to k. Labels are anchored Right_Bottom, and neither
    ''' power-source data nor Editable is set. Here n = 1 gives a single node at (-2.5, 0) labelled
    ''' "1".
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineOutgoing1T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-2.5, 0),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )
    End Sub

    ''' <summary>
    ''' With n = 2, the rule gives y = -2.5 and 2.5, 5 apart and centred on 0.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineOutgoing2T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-2.5, -2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        ' The second terminal has ID 2 and text "2", one pitch of 5 below the first.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-2.5, 2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )
    End Sub

    ''' <summary>
    ''' With n = 3, the rule gives y = -5, 0 and 5, so the middle terminal (ID 2) sits on the axis.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineOutgoing3T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-2.5, -5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        ' The middle node at (-2.5, 0) has ID 2.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-2.5, 0),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(-2.5, 5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

    End Sub

    ''' <summary>
    ''' With n = 4: for k = 1, y = 0 - 7.5 = -7.5, and for k = 4, y = 15 - 7.5 = 7.5. The rows are
    ''' -7.5, -2.5, 2.5 and 7.5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineOutgoing4T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-2.5, -7.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-2.5, -2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(-2.5, 2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        ' The last row, ID 4, sits at y = 7.5, mirroring ID 1 at -7.5.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(-2.5, 7.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

    End Sub

    ''' <summary>
    ''' With n = 5, the rule gives y = -10, -5, 0, 5 and 10. The strip spans 20 units, with ID 3 at
    ''' the centre.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineOutgoing5T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-2.5, -10),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-2.5, -5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(-2.5, 0),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(-2.5, 5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

        ' The fifth terminal at (-2.5, 10) ends the strip, 5 below ID 4.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 5,
                .XY = New PointF(-2.5, 10),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)}
        )

    End Sub

    ''' <summary>
    ''' The incoming strips mirror the outgoing ones. Nodes sit at x = +2.5 instead of -2.5, and
    ''' labels are anchored Left_Bottom instead of Right_Bottom. The y positions, IDs and texts
    ''' match the outgoing strip of the same count, so n = 1 gives one node at (2.5, 0) labelled
    ''' "1".
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineIncoming1T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2.5, 0),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )
    End Sub

    ''' <summary>
    ''' With n = 2, y = -2.5 and 2.5, matching the two-terminal outgoing strip apart from the sign
    ''' of x.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineIncoming2T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2.5, -2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(2.5, 2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )
    End Sub

    ''' <summary>
    ''' With n = 3, y = -5, 0 and 5 at x = 2.5, with IDs 1 to 3 from top to bottom.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineIncoming3T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2.5, -5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(2.5, 0),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(2.5, 5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

    End Sub

    ''' <summary>
    ''' With n = 4, y = -7.5, -2.5, 2.5 and 7.5, found as 5(k-1) - 7.5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineIncoming4T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2.5, -7.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(2.5, -2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(2.5, 2.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(2.5, 7.5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )
    End Sub

    ''' <summary>
    ''' With n = 5, y runs from -10 to 10 in steps of 5. ID 3 sits at (2.5, 0).
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PowerLineIncoming5T(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2.5, -10),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(2.5, -5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(2.5, 0),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(2.5, 5),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

        ' The last incoming terminal, ID 5, at (2.5, 10).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 5,
                .XY = New PointF(2.5, 10),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)}
        )

    End Sub

    ''' <summary>
    ''' Adds four nodes on the row y = -10, in two pairs. Each pair is a labelled node followed by a
    ''' bare node 2 units to its right with the same ID: "L" as ID 2 at x = -4 and -2, then "1" as
    ''' ID 1 at x = 2 and 4. The labels use white-transparent color, not the black used elsewhere in
    ''' this module. They are built with Center_Middle and an extra PointF(1, 3.5) argument to
    ''' clsGLText.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevSPST(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-4, -10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)),
                .Editable = False}
        )

        ' The bare partner sets only ID 2 and XY (-2, -10). It has no style, text or Editable
        ' value, so those keep the clsDrawNode defaults.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-2, -10)}
        )

        ' Second pair, right side: label "1" with ID 1 at x = 2, which is -4 mirrored with the
        ' pitch reversed.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2, -10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)),
                .Editable = False}
        )

        ' The bare partner of the "1" label, same ID 1, 2 units to its right at x = 4.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(4, -10)}
        )

    End Sub

    ''' <summary>
    ''' Adds eight nodes in four same-ID pairs, each a labelled node plus a bare node 2 units to its
    ''' right. The top row at y = -10 has "L1" (ID 2) at x = -4/-2 and "L2" (ID 4) at x = 2/4. The
    ''' bottom row at y = 10 has "1" (ID 1) at x = -4/-2 and "2" (ID 3) at x = 2/4. Each top-row ID
    ''' is one more than the ID directly below it.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevDPST(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-4, -10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)),
                .Editable = False}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(-2, -10)}
        )

        ' Bottom-row labels pass PointF(1, -3.5), where top-row labels pass (1, 3.5). The sign of
        ' the second value flips with the row's side of the origin.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-4, 10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)),
                .Editable = False}
        )

        ' The bare partner of label "1", ID 1, at (-2, 10).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(-2, 10)}
        )


        ' Top-right label "L2" with ID 4, in the same column as ID 3 ("2") at y = 10.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(2, -10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)),
                .Editable = False}
        )

        ' The bare partner of "L2", ID 4, at (4, -10).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 4,
                .XY = New PointF(4, -10)}
        )

        ' Bottom-right label "2" with ID 3, using the downward-signed PointF(1, -3.5) like the
        ' other bottom-row label.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(2, 10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)),
                .Editable = False}
        )

        ' The bare partner of "2", ID 3, at (4, 10).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(4, 10)}
        )

    End Sub

    ''' <summary>
    ''' Adds six nodes in three same-ID pairs, each a labelled node plus a bare node 2 units to its
    ''' right. "L" (ID 3) sits top-left at x = -4/-2 and "1" (ID 1) top-right at x = 2/4, both at y
    ''' = -10. "2" (ID 2) sits bottom-right at x = 2/4, y = 10. Unlike the DPST layout, nothing is
    ''' placed at the bottom-left.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevSPDT(ByVal obj As clsObject)

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(-4, -10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("L", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)),
                .Editable = False}
        )

        ' The bare partner of "L", same ID 3, at (-2, -10).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 3,
                .XY = New PointF(-2, -10)}
        )

        ' Top-right label "1" with ID 1. It shares column x = 2 with label "2" below it.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(2, -10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, 3.5)),
                .Editable = False}
        )

        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 1,
                .XY = New PointF(4, -10)}
        )


        ' This bottom-row label passes PointF(1, -3.5), matching the bottom-row labels of the DPST
        ' layout.
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(2, 10),
                .StyleColor = New clsStyleColor().WithWhiteTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle1,
                .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1, -3.5)),
                .Editable = False}
        )

        ' The bare partner of "2", ID 2, at (4, 10).
        obj.DrawNode.Add(
            New clsDrawNode With {
                .ID = 2,
                .XY = New PointF(4, 10)}
        )

    End Sub


End Module
