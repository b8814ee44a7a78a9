' Fills a component's DrawNode list with the fixed terminal points of breaker and switch symbols
' for wiring drawings, one Sub per symbol variant. Each Sub takes an existing clsObject and
' appends labelled points in ascending ID order. Points come in pairs, one pair per pole column:
' an odd-numbered point on the top row and the even-numbered point below it. Columns sit 5 units
' apart and are centred on x = 0. The top row is always y = -5, while the bottom row depends on
' the family: 5 for the ManualSwitchDiscFuseLoadBreaker group, 7.5 for the residual current
' breakers and 12.5 for the miniature breakers.
Imports System.Security.Cryptography
Imports PdfSharp.Drawing.Layout
Imports VB = Microsoft.VisualBasic

Partial Module mdl_DataDrawNode_Wiring

#Region "Wiring"
    ''' <summary>
    ''' Two pole columns at x = -2.5 and 2.5, each with a top point at y = -5 and a bottom point at
    ''' y = 5, giving IDs 1 to 4. Column k of n sits at x = (k - (n + 1) / 2) * 5; here n = 2 and k
    ''' = 1 gives (1 - 1.5) * 5 = -2.5. Nothing clears obj.DrawNode first, so a second call on the
    ''' same object adds a second set carrying the same IDs.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker2P(ByVal obj As clsObject)

        ' Inside the With block, .StyleColor and .StyleText refer to the values just assigned to
        ' this new node, so the label is handed the node's own style objects. Those two members
        ' must stay listed before .GL_Text, or the label would receive them while still unset.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Even IDs are always bottom-row points and carry Left_Bottom, while the odd top-row
        ' points carry Left_Top, so the label position follows the row rather than the column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})


    End Sub
    ''' <summary>
    ''' Three columns with n = 3: k = 1 gives (1 - 2) * 5 = -5, then 0 and 5. This produces IDs 1 to
    ''' 6 on the same y = -5 and y = 5 rows as the two-pole variant.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker3P(ByVal obj As clsObject)

        ' Each node builds fresh clsStyleColor and clsStyleText instances, so replacing or
        ' altering one terminal's style objects later does not reach its neighbours.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' Four columns at -7.5, -2.5, 2.5 and 7.5, since n = 4 and k = 1 gives (1 - 2.5) * 5 = -7.5,
    ''' with IDs 1 to 8. The coordinates, IDs and label positions are identical to the 4P variant
    ''' below.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker3PN(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        ' IDs 7 and 8 form the rightmost column, and the pairing top = 2k - 1, bottom = 2k holds
        ' here with k = 4.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' Produces the same eight points as the 3PN variant above. Each Sub carries its own literal
    ''' coordinates, so editing one layout leaves the other unchanged.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_Wiring_ManualSwitchDiscFuseLoadBreaker4P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The nodes go in ascending ID order, top before bottom within each column, and this final
        ' pair completes the x = 7.5 column.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})


    End Sub
    ''' <summary>
    ''' Uses the same two-column spacing as the two-pole switch, but the bottom row drops to y =
    ''' 7.5. Each top-to-bottom pair therefore spans 12.5 units instead of 10.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ResidualCurrentCircuitBreaker2P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Only the bottom y differs from the switch layout. The top row stays at y = -5 in every
        ' Sub here, so upper terminals share one height across all families while lower ones do
        ' not.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 7.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 7.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' Four columns as in the 4P switch, with bottom points at y = 7.5. IDs 1 to 8 alternate top
    ''' and bottom along x = -7.5, -2.5, 2.5 and 7.5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ResidualCurrentCircuitBreaker4P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 7.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 7.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 7.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 7.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' A single column at x = 0, since n = 1 and k = 1 gives (1 - 1) * 5 = 0, with only IDs 1 and
    ''' 2. The bottom point at y = 12.5 gives a span of 17.5 units, the tallest in this region.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_MiniatureCircuitBreaker1P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' The y = 12.5 bottom row is shared by every miniature breaker variant here, whatever its
        ' pole count.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' Two columns at -2.5 and 2.5 with the miniature height. Its points match the 2P miniature
    ''' variant that follows, so the two differ only in which Sub the caller picks.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_MiniatureCircuitBreaker1PN(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' Gives identical output to the 1PN variant: IDs 1 to 4, columns at -2.5 and 2.5, and rows at
    ''' -5 and 12.5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_MiniatureCircuitBreaker2P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
    ''' <summary>
    ''' Three columns at -5, 0 and 5 with the miniature height, giving six points. This matches the
    ''' 3P switch layout except that the bottom points sit at 12.5 instead of 5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_MiniatureCircuitBreaker3P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(5, -5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' ID 6 is the last node, so the numbering runs from 1 to 2n without gaps, as in every Sub
        ' in this region.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(5, 12.5),
        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1,
        .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub
#End Region ' Wiring

End Module
