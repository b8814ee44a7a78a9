Partial Module mdl_DataDrawNode_Wiring

    ''' <summary>
    ''' Adds eight terminals for four poles. Pole i (counted from 0) gets ID 2i+1 in the y -5 row
    ''' and ID 2i+2 in the y 5 row. Every method in this module keeps that rule, so odd IDs are
    ''' always in one row and even IDs in the other. Columns are 5 units apart and centred on x 0: x
    ''' = (i - (n - 1) / 2) * 5. With n = 4 the first pole is at (0 - 1.5) * 5 = -7.5 and the last
    ''' at (3 - 1.5) * 5 = 7.5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker4P(ByVal obj As clsObject)

        ' The label reads .StyleColor and .StyleText from the node being initialised. VB evaluates
        ' the initialiser list left to right, so both must stay ahead of .GL_Text. If they move
        ' after it, the label is built from whatever those properties held before assignment.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 2 pairs with ID 1 as pole 0. For any ID, the pole is i = (ID - 1) \ 2, and the row is
        ' y -5 for odd IDs and y 5 for even IDs. So (2 - 1) \ 2 = 0 puts this node at x -7.5, y 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' The label text "3" is a literal kept apart from .ID = 3. Nothing links the two, so
        ' changing one without the other leaves the drawn label naming a different number than the
        ' node's ID.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' In every method here the label anchor follows the row. Nodes at y -5 use Left_Top and
        ' nodes at y 5 use Left_Bottom, as ID 4 does with its y of 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' Each node builds its own clsStyleColor and clsStyleText with New, so no two nodes in
        ' this list share a style instance. A later change to one node's style object leaves the
        ' other nodes' style objects unchanged.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 6 gives i = (6 - 1) \ 2 = 2 and x = (2 - 1.5) * 5 = 2.5, the mirror of the -2.5
        ' column across x 0.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 7 opens the last pole at (3 - 1.5) * 5 = 7.5, so the outer columns span (n - 1) * 5 =
        ' 15 units.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Nodes go in ascending ID order, pole by pole, top before bottom. Nothing here clears
        ' obj.DrawNode or checks it for IDs already present before adding.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Two poles at x -2.5 and 2.5. With n = 2 the first is at (0 - 0.5) * 5 = -2.5. Fuse1PN,
    ''' Fuse2P and FuseLoadBreaker1PN use the same four terminals and coordinates, and each method
    ''' holds its own copy, so a layout change meant for all of them must be made in each.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker1PNT(ByVal obj As clsObject)

        ' If obj is Nothing, reading obj.DrawNode throws a NullReferenceException before any node
        ' is added. If a constructor throws part-way through, the nodes already added stay in the
        ' list, since nothing here removes them.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' (2 - 1) \ 2 = 0 places ID 2 under ID 1 in the x -2.5 column, 10 units from it in y.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' These two columns sit where the inner two columns of the four-pole layout sit, but the
        ' IDs differ. ID 3 is at (2.5, -5) here and at (-2.5, -5) in LoadBreaker4P, so the same ID
        ' names a different point in each layout.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 4 closes the list at four nodes; no ID above 4 is added in this layout.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same eight IDs, coordinates and anchors as LoadBreaker4P, Fuse3PN and Fuse4P. These lists
    ''' are kept separately, so they can drift apart if only one is edited.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker3PNT(ByVal obj As clsObject)

        ' The x values follow n = 4, not the n = 3 spacing of Fuse3P, which gives four columns. ID
        ' 1 sits at (0 - 1.5) * 5 = -7.5, not at -5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 2 shares x -7.5 with ID 1; the odd/even rule alone fixes its row at y 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 3 sits at x -2.5 here but at x 0 in Fuse3P, which uses the three-column spacing. The
        ' same ID therefore lands 2.5 units apart between the two layouts.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 5 gives (2 - 1.5) * 5 = 2.5 here, against (2 - 1) * 5 = 5 in Fuse3P.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' IDs 7 and 8 are added here but not in Fuse3P, which stops at ID 6.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' After this node both rows are full: odd IDs 1, 3, 5 and 7 at y -5, and even IDs 2, 4, 6
        ' and 8 at y 5, each row spanning x -7.5 to 7.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' A single pole at x 0, since n = 1 gives (0 - 0) * 5. The pair keeps the odd-top-row,
    ''' even-bottom-row rule with IDs 1 and 2. FuseLoadBreaker1P repeats this layout exactly.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse1P(ByVal obj As clsObject)

        ' ID 1 is the only node in the y -5 row here and takes the Left_Top anchor used for that
        ' row.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Only two nodes are added, 10 units apart in the x 0 column, so no ID above 2 exists in
        ' this layout.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same four terminals and coordinates as LoadBreaker1PNT, Fuse2P and FuseLoadBreaker1PN.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse1PN(ByVal obj As clsObject)

        ' ID 1 sits at (0 - 0.5) * 5 = -2.5, the same n = 2 result as in LoadBreaker1PNT, with the
        ' column gap of 5 kept.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 3 begins pole 1: (3 - 1) \ 2 = 1 gives (1 - 0.5) * 5 = 2.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 4 is even, so it goes in the y 5 row with a Left_Bottom anchor, ending the list at
        ' four nodes.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same four terminals and coordinates as LoadBreaker1PNT, Fuse1PN and FuseLoadBreaker1PN.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse2P(ByVal obj As clsObject)

        ' Pole 0 holds IDs 1 and 2 in the x -2.5 column, top then bottom.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' Pole 1 holds IDs 3 and 4 at x 2.5, so the two columns mirror each other across x 0, 5
        ' units apart.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' The last node is the bottom terminal of pole 1: (4 - 1) \ 2 = 1 and an even ID give
        ' (2.5, 5).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Three poles at x -5, 0 and 5. With n = 3 the first is at (0 - 1) * 5 = -5. Unlike the even
    ''' pole counts, the middle pole falls on x 0, and the span is 10 units against 15 for four
    ''' poles. Pole 1 therefore owns IDs 3 and 4 at x 0.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse3P(ByVal obj As clsObject)

        ' ID 1 sits at (0 - 1) * 5 = -5, so the outer columns are 2.5 units further in than the
        ' ±7.5 columns of the eight-node layouts.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 3 shares x 0 with the single-pole layouts of Fuse1P and FuseLoadBreaker1P, where that
        ' column holds IDs 1 and 2 instead.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 5 gives i = (5 - 1) \ 2 = 2 and x = (2 - 1) * 5 = 5, the right-hand column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' The list ends at ID 6; this is the only method here that adds six nodes, since each of
        ' the others adds two, four or eight.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same eight terminals and coordinates as LoadBreaker4P, LoadBreaker1PNT's three-pole
    ''' counterpart 3PNT, and Fuse4P.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse3PN(ByVal obj As clsObject)

        ' The spacing is n = 4, as in Fuse4P, so this method adds eight nodes from x -7.5 to 7.5
        ' rather than Fuse3P's six from -5 to 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 3 gives i = 1 and x = (1 - 1.5) * 5 = -2.5, the inner left column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 5 gives i = 2 and x = (2 - 1.5) * 5 = 2.5, the inner right column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 7 gives i = 3 and x = (3 - 1.5) * 5 = 7.5, the outer right column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 8, the last bottom terminal, sits directly under ID 7 at (7.5, 5) with a Left_Bottom
        ' anchor.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same eight terminals and coordinates as LoadBreaker4P, LoadBreaker3PNT and Fuse3PN.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuse4P(ByVal obj As clsObject)

        ' Pole 0 starts the list: i = 0 gives (0 - 1.5) * 5 = -7.5, with ID 1 in the y -5 row.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' (3 - 1) \ 2 = 1 gives (1 - 1.5) * 5 = -2.5 for ID 3.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' (5 - 1) \ 2 = 2 gives (2 - 1.5) * 5 = 2.5 for ID 5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' (7 - 1) \ 2 = 3 gives (3 - 1.5) * 5 = 7.5 for ID 7.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' The eighth node completes the y 5 row with the even IDs 2, 4, 6 and 8 in left-to-right
        ' order.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same two terminals at x 0 as Fuse1P.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker1P(ByVal obj As clsObject)

        ' Every node in this module uses the same WithBlackTransparent and WithDrawNodeStyle1
        ' calls, written out per node. Giving this layout different styling therefore means
        ' editing both lines here.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Only IDs 1 and 2 are added, one per row, both in the x 0 column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Same four terminals and coordinates as LoadBreaker1PNT, Fuse1PN and Fuse2P.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker1PN(ByVal obj As clsObject)

        ' ID 1 sits at (0 - 0.5) * 5 = -2.5 in the y -5 row, as in Fuse1PN.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' ID 3 begins pole 1 at (1 - 0.5) * 5 = 2.5 with a Left_Top anchor for the y -5 row.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 4 completes pole 1 at (2.5, 5), ending the list at four nodes.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

End Module
