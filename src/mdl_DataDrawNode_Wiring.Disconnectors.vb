' Fills a clsObject's DrawNode collection with the numbered connection points for a family of
' contact and switch symbols, one public procedure per variant, with no state shared between
' procedures. Every node is built the same way: an ID, a PointF position, new black-transparent
' colour and style-1 text objects, and a clsGLText label showing the ID. Nodes come in pairs per
' column, the odd ID at y = -5 and the even ID at y = 5, with columns 5 units apart and centred on
' x = 0, so n columns give IDs 1 to 2n. The procedures only append and never clear, so obj and its
' DrawNode collection must already exist, and calling a procedure twice on one object adds a
' second set of nodes with the same IDs.
Partial Module mdl_DataDrawNode_Wiring
    ''' <summary>
    ''' Three columns at x = -5, 0 and 5 give six nodes, and column k holds IDs 2k-1 and 2k. For
    ''' example, column 2 is ID 3 at (0, -5) and ID 4 at (0, 5). The layout matches
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc3P and
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker3P node for node, so a change meant for
    ''' all three must be repeated in each.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerContact3P(ByVal obj As clsObject)
        ' Inside the With initializer, .StyleColor and .StyleText refer to the node being built
        ' and are read after they are assigned earlier in the same list, so the label receives the
        ' node's own style objects. Moving GL_Text ahead of them would pass whatever those members
        ' held before initialization instead.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' The even ID of each pair goes on the y = 5 row with its label anchored Left_Bottom,
        ' mirroring the Left_Top anchor used for the y = -5 row, so the two labels of a column sit
        ' on opposite sides.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The label text is a literal string, not derived from .ID. Renumbering a node means
        ' editing both the ID and the string, or the drawn number will no longer match the ID used
        ' to find the node.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The last column sits at x = 5, so the three-column symbol spans 10 units horizontally
        ' and 10 units vertically between its two rows.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 5, .XY = New PointF(5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 6, .XY = New PointF(5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Four columns at a 5-unit pitch centred on 0 land on half units: offsets (k - 2.5) × 5 for k
    ''' = 1 to 4 give -7.5, -2.5, 2.5 and 7.5. No node sits on x = 0, unlike the three-column
    ''' layout, and the layout matches SetDrawNode_Wiring_Wiring_ManualSwitchDisc4P and
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc3PNT exactly.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerContact4P(ByVal obj As clsObject)
        ' The F suffix makes 7.5F and -2.5F Single literals, matching PointF's Single coordinates,
        ' while whole numbers such as -5 widen to Single implicitly.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-7.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-7.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(-2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(-2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 5, .XY = New PointF(2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 6, .XY = New PointF(2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 7, .XY = New PointF(7.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 8 at (7.5, 5) closes the fourth column, giving a 15-unit horizontal span, 5 units
        ' wider than the three-column variants.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 8, .XY = New PointF(7.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub

    ''' <summary>
    ''' A single column on x = 0 gives just IDs 1 and 2, at (0, -5) and (0, 5). These are the same
    ''' coordinates as the middle pair of the three-column layouts, and the same as
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker1P.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDisc1P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Two columns use offsets (k - 1.5) × 5, giving x = -2.5 and 2.5, so the pair straddles the
    ''' centre line. IDs 1 and 2 are on the left column and 3 and 4 on the right, matching
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc1PNT and
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker2P.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDisc2P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The second column starts at ID 3, so IDs keep increasing left to right, top row before
        ' bottom row within each column.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Same six nodes as SetDrawNode_Wiring_PowerContact3P: columns at -5, 0 and 5, with odd IDs on
    ''' the y = -5 row and even IDs on the y = 5 row.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDisc3P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The middle pair shares x = 0 with the single column of the one-column variants, so those
        ' symbols' IDs 1 and 2 line up with IDs 3 and 4 here.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 5, .XY = New PointF(5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 6, .XY = New PointF(5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Eight nodes in four columns at -7.5, -2.5, 2.5 and 7.5, identical to
    ''' SetDrawNode_Wiring_PowerContact4P. Column k again holds IDs 2k-1 at y = -5 and 2k at y = 5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDisc4P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-7.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-7.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(-2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(-2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 5, .XY = New PointF(2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 6, .XY = New PointF(2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The fourth column mirrors the first about x = 0, so the layout is symmetric left to
        ' right: ID 1 at -7.5 pairs with ID 7 at 7.5.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 7, .XY = New PointF(7.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 8, .XY = New PointF(7.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub

    ''' <summary>
    ''' Builds two columns and four nodes, the same layout and IDs as
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc2P rather than
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc1P. Code that looks nodes up on this object can
    ''' therefore find IDs 1 to 4.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDisc1PNT(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' ID 3 at (2.5, -5) opens the right-hand column, 5 units from the left column at -2.5.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Builds four columns and eight nodes, the same as
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc4P rather than the six-node three-column layout.
    ''' IDs run 1 to 8 with x positions -7.5, -2.5, 2.5 and 7.5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDisc3PNT(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-7.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-7.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(-2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(-2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The third pair sits at x = 2.5, just right of centre, because an even column count
        ' leaves no column on x = 0.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 5, .XY = New PointF(2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 6, .XY = New PointF(2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 7, .XY = New PointF(7.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' The last node, ID 8 at (7.5, 5), gets a Left_Bottom label like every even ID on the y =
        ' 5 row.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 8, .XY = New PointF(7.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub

    ''' <summary>
    ''' Same two nodes as SetDrawNode_Wiring_Wiring_ManualSwitchDisc1P: ID 1 at (0, -5) and ID 2 at
    ''' (0, 5), labelled Left_Top and Left_Bottom respectively.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker1P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Same four nodes as SetDrawNode_Wiring_Wiring_ManualSwitchDisc2P: two columns at x = -2.5 and
    ''' 2.5, IDs 1 and 2 on the left and 3 and 4 on the right.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker2P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' As in every variant, each node gets its own new clsStyleColor and clsStyleText rather
        ' than one shared instance per symbol.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(2.5F, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(2.5F, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub
    ''' <summary>
    ''' Same six nodes as SetDrawNode_Wiring_PowerContact3P and
    ''' SetDrawNode_Wiring_Wiring_ManualSwitchDisc3P, with columns at -5, 0 and 5. Keeping the three
    ''' copies identical means editing each one.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscLoadBreaker3P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 1, .XY = New PointF(-5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 2, .XY = New PointF(-5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode() With {.ID = 3, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 4, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The final column at x = 5 completes the three-column span, and its IDs 5 and 6 are the
        ' highest this variant adds.
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 5, .XY = New PointF(5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode() With {.ID = 6, .XY = New PointF(5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
    End Sub


End Module
