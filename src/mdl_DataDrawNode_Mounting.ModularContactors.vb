' Each public sub builds the connection-point layout of one mounted device by appending draw nodes
' to the DrawNode collection of the clsObject it receives. Every node gets a sequential ID, a
' fixed XY coordinate centred on the origin, its own newly created black-transparent colour and
' text style, and a clsGLText label built from those styles. The subs share no state, and none of
' them clears the collection first. Calling a sub twice on the same object therefore appends a
' second set of nodes with the same IDs. The numbered-label subs use style 2 with Center_Middle
' labels and explicit offsets and mark nodes non-editable, while the first sub uses style 1 with
' edge-anchored labels and no offset.
Partial Module mdl_DataDrawNode_Mounting

    ''' <summary>
    ''' Lays out eight nodes as four columns of two. The columns sit at x = -15, -5, 5 and 15, ten
    ''' units apart and symmetric about 0. The rows sit at y = -20 and y = 20. Odd IDs take the
    ''' negative-y row and even IDs the positive-y row, so column k (1 to 4) holds IDs 2k-1 and 2k.
    ''' Each label is the ID itself. Editable is never assigned here, so these nodes keep whatever
    ''' default clsDrawNode has.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevFuseSDisc4M(obj As clsObject)

        ' Inside the object initializer, .StyleColor and .StyleText read the values already
        ' assigned earlier in the same initializer. GL_Text must therefore stay after both
        ' assignments; moving it above them would hand clsGLText whatever those properties held
        ' before assignment. Negative-y nodes anchor their label Center_Top.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-15, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
            })

        ' Same x as node 1, mirrored to y = 20, with the label anchored Center_Bottom instead of
        ' Center_Top.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-15, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            })

        ' Second column starts at x = -5, ten units right of the first.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
            })

        ' Positive-y partner of node 3 in the second column.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            })

        ' Third column at x = 5, mirroring the second column across x = 0.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
            })

        ' Positive-y partner of node 5.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            })

        ' Fourth column at x = 15, mirroring the first column.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 7,
            .XY = New PointF(15, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
            })

        ' Last node, ID 8, completing the positive-y row of the fourth column.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 8,
            .XY = New PointF(15, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            })
    End Sub

    ''' <summary>
    ''' Lays out six non-editable nodes in two columns at x = -2.5 and x = 2.5, five units apart.
    ''' Nodes 1 and 2 (A1, A2) share the left column with nodes 3 and 4 but sit at y = ±15, five
    ''' units inside the ±20 rows used by the numbered nodes. Labels are Center_Middle with an
    ''' offset: negative-y nodes shift +4.2 in y and positive-y nodes shift -4.0. The A labels shift
    ''' 1.4 in x, and the numbered labels shift 1.5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod2P2NO(obj As clsObject)

        ' The fifth clsGLText argument is the label offset from the node point. Editable = False
        ' is part of the same initializer, so the node is never exposed as editable between
        ' construction and Add.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-2.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False
            })

        ' Mirror of node 1 at y = 15, with its offset flipped to -4.0 so the label moves toward
        ' the origin side.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4.0)), .Editable = False
            })

        ' First numbered node, at the far negative-y end of the left column, outside node 1 (y -20
        ' versus -15).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Bottom partner of node 3; in this sub the two numbered labels of a column differ only in
        ' their last digit, 3 for negative y and 4 for positive y.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Right column begins here at x = 2.5. Its labels use the leading digit 2 where the left
        ' column used 1.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("23", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Bottom of the right column. Together with node 5 it is the only pair whose labels differ
        ' in the two sibling subs below.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })
    End Sub

    ''' <summary>
    ''' Geometry, IDs, styles, offsets and the A1/A2/13/14 labels are identical to
    ''' SetDrawNode_Mounting_DINDevContactorMod2P2NO. Only nodes 5 and 6 change, from 23/24 to
    ''' 21/22. Any code that looks nodes up by ID or position therefore sees the same layout for
    ''' both variants.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod2P1NO1NC(obj As clsObject)

        ' Same A1 node as in the 2P2NO sub: x = -2.5, y = -15, offset (1.4, 4.2).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-2.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False
            })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4.0)), .Editable = False
            })

        ' Left column keeps the 13/14 pair, unchanged from the 2P2NO sub.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Label 21 replaces 23 at the same position and offset. The negative-y node now ends in 1
        ' rather than 3.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Label 22 replaces 24. The positive-y node of the right column ends in 2, paired with
        ' node 5 above.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })
    End Sub

    ''' <summary>
    ''' Same six-node geometry as the other two-column subs. Nodes 3 to 6 all use the 1/2 last-digit
    ''' pattern: 11/12 on the left column and 21/22 on the right. Only these four labels differ from
    ''' the 2P2NO sub.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod2P2NC(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-2.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False
            })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4.0)), .Editable = False
            })

        ' Label 11 where the other two-column subs use 13 at this position.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Label 12, bottom partner of node 3 in the left column.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Right column labels match the 2P1NO1NC sub (21/22) rather than the 2P2NO sub.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Last node of this layout. The six IDs run 1 to 6 with no gaps, as in the sibling subs.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })
    End Sub

    ''' <summary>
    ''' Extends the two-column layout to four columns at x = -7.5, -2.5, 2.5 and 7.5, still five
    ''' units apart and centred on 0. A1/A2 move with the first column to x = -7.5, keeping y = ±15
    ''' and the same offsets. For column k (1 to 4), the numbered nodes get IDs 2k+1 (negative y)
    ''' and 2k+2 (positive y). Their labels are k followed by 3 or 4, for example column 3 gives IDs
    ''' 7 and 8 with labels 33 and 34.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod4P4NO(obj As clsObject)

        ' The A1 node sits in the leftmost column, x = -7.5, five units further left than in the
        ' two-pole subs.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-7.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False
            })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-7.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4.0)), .Editable = False
            })

        ' Column 1 numbered top node: ID 3, label 13, at (-7.5, -20).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Column 1 bottom: ID 4, label 14, y = 20.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Column 2 starts at x = -2.5, the x the two-pole subs used for their first column.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("23", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Column 2 bottom, label 24.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Column 3 at x = 2.5. ID 7 = 2*3+1.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 7,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("33", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Column 3 bottom: ID 8, label 34.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 8,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("34", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Column 4 at x = 7.5, the mirror of column 1 across x = 0.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 9,
            .XY = New PointF(7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("43", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Final node, ID 10. The highest ID equals the node count, ten.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 10,
            .XY = New PointF(7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("44", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })
    End Sub

    ''' <summary>
    ''' Identical to SetDrawNode_Mounting_DINDevContactorMod4P4NO in positions, IDs, styles and
    ''' offsets. Only the fourth column's labels change, from 43/44 to 41/42, following the same
    ''' last-digit switch used between the two-pole variants.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod4P3NO1NC(obj As clsObject)

        ' Same A1 node as in the four-column 4P4NO sub, at (-7.5, -15) with offset (1.4, 4.2).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-7.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False
            })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-7.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4.0)), .Editable = False
            })

        ' Columns 1 to 3 keep the 3/4 last-digit labels of the 4P4NO layout.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Column 2 top, label 23, unchanged from the 4P4NO sub.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("23", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Column 2 bottom, label 24.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Column 3 top, label 33, at (2.5, -20).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 7,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("33", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Column 3 bottom, label 34.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 8,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("34", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })

        ' Label 41 replaces 43 at (7.5, -20). The negative-y node of the last column now ends in
        ' 1.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 9,
            .XY = New PointF(7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("41", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)), .Editable = False
            })

        ' Label 42 replaces 44 and closes the ten-node set. Node IDs still run 1 to 10 without
        ' gaps.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 10,
            .XY = New PointF(7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2(),
            .GL_Text = New clsGLText("42", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4.0)), .Editable = False
            })
    End Sub
End Module
