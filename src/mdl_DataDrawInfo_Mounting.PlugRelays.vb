' Builds the drawing descriptions for four DIN-rail devices by appending clsDrawInfo entries to
' the DrawInfo list of the clsObject passed in, with every coordinate measured from the device
' centre. Each routine layers filled rectangles, separator lines and a black-edged outline, calls
' SetDrawInfo_Mounting_ScrewCompact once per screw position with an X and Y offset, and adds an ID
' strip. Entries tagged State0 and State1 come in pairs that share geometry and differ only in
' colour or line end, so the State tag alone decides which one of a pair is used. The routines
' only add entries and never clear the list, so calling one twice on the same object appends every
' entry again.
Partial Module mdl_DataDrawInfo_Mounting



    'public


    Public Sub SetDrawInfo_Mounting_DINDevContactorIndAux2NC(obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -17.5, .Width = 5, .Height = 10},
                                               New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .Width = 5, .Height = 10}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Back),
                                                 .StyleShape = New clsStyleShape()})
        ' The front block fills exactly the space the two back strips leave open, so its Y1 and
        ' Height must move with theirs if the strips are resized.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 15}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Front),
                                                 .StyleShape = New clsStyleShape()})
        ' Separators at y -12.5, 7.5 and 12.5 split the strips into terminal rows, and each row
        ' later takes one screw at its midpoint; for example, the row from 12.5 to 17.5 takes the
        ' screw at 15.5. Lines pass their colour as the first clsStyleColor argument and
        ' Transparent as the second, the reverse of the filled rectangles above.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -12.5, .X2 = 2.5, .Y2 = -12.5},
                                                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .X2 = 2.5, .Y2 = 7.5},
                                                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 12.5, .X2 = 2.5, .Y2 = 12.5}},
                                                 .StyleColor = New clsStyleColor(CCContactInd_Lines, Color.Transparent),
                                                 .StyleShape = New clsStyleShape()})

        ' The outline spans the whole module, Y1 -17.5 plus Height 35 reaching 17.5, so it must be
        ' kept in step with the strip rectangles when the size changes.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -17.5, .Width = 5, .Height = 35}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        ' Screw centres lie halfway between separators: 15.5 in 12.5..17.5, 10.5 in 7.5..12.5,
        ' -15.5 in -17.5..-12.5 and -10.5 in -12.5..-7.5. X stays 0 because the module is only 5
        ' wide.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -10.5)

        ' The ID strip covers the first 4.5 units of the front block, y -7.5 to -3, with a black
        ' edge over the ID colour, and is appended after the screws.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a 20 by 15 module with no back strips and no separate outline, so the front rectangle
    ''' carries the black edge itself. Eight screws form a 4 by 2 grid spaced 5 apart in X, followed
    ''' by the ID strip and a two-state indicator.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorIndAux2NO2NC(obj As clsObject)

        ' The rectangle spans x -10 to 10 and y -7.5 to 7.5, so the outer screw columns at ±7.5
        ' sit 2.5 inside each side edge.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 15}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCContactInd_Front),
                                                 .StyleShape = New clsStyleShape()})

        ' The row at y 5.5 sits 2 units inside the edge at y 7.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 5.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 5.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 5.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 5.5)

        ' The second row at y -1 leaves 2 units clear of the ID strip, which ends at y -3.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -1)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -1)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -1)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -1)

        ' The ID strip has the same 4.5 height as the narrow contactor's strip but is 20 wide,
        ' spanning y -7.5 to -3 across the full front.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
                                                 .StyleShape = New clsStyleShape()})

        ' The indicator at x 7.5 to 9.5, y -4.5 to -3.5 sits inside the ID strip, 0.5 short of its
        ' right edge at x 10. This State0 entry and the State1 entry below use the same rectangle,
        ' so only the fill changes between the off colour and the green colour.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -4.5, .Width = 2, .Height = 1}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCContactInd_LedOff),
                                                 .StyleShape = New clsStyleShape()})

        ' Must keep the same XYWHR as the State0 entry above, or the indicator would shift
        ' position between states.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -4.5, .Width = 2, .Height = 1}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCContactInd_LedGreen),
                                                 .StyleShape = New clsStyleShape()})

    End Sub
    ''' <summary>
    ''' Draws a plug-in relay base 10 wide and 40 tall: back strips, front block, row separators,
    ''' outline, eight screws in pairs, three row labels, then the relay body with coil and one
    ''' changeover contact symbol, and finally the ID strip.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevRelayPlug1Change(obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 5},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5, .Width = 10, .Height = 15}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Back),
                                                 .StyleShape = New clsStyleShape()})
        ' The front block starts where the short back strip ends (y -15) and stops where the long
        ' one begins (y 5).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .Width = 10, .Height = 20}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Front),
                                                 .StyleShape = New clsStyleShape()})
        ' Separators at y -15, 5, 10 and 15 mark the strip boundaries. The three from 5 upward
        ' split the long strip into three 5-unit terminal rows, each later holding one screw pair
        ' and one label.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5, .X2 = 5, .Y2 = 5},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                                 .StyleColor = New clsStyleColor(CCRelayPlug_Lines, Color.Transparent),
                                                 .StyleShape = New clsStyleShape()})

        ' The outline spans y -20 to 20, the union of the back strips and the front block, drawn
        ' with a black edge and no fill.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        ' Each pair lies in one terminal row: y 18 in 15..20, 13 in 10..15, 8 in 5..10, and -18 in
        ' the single row from -20 to -15. X ±2.5 places the two screws symmetrically across the
        ' 10-wide base.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 8)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 8)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)

        ' Labels are anchored at x 4 with Center_Middle, so each label's centre sits on that
        ' point. Y 6, 11 and 16 put one label in each of the rows 5..10, 10..15 and 15..20, 2
        ' units short of that row's screw pair. GL_Text reads .StyleColor and .StyleText from the
        ' same initializer, so those two members must stay listed before GL_Text or it would
        ' receive their values from before assignment.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
                                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6}},
                                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                             .StyleText = New clsStyleText().WithDrawNodeStyle2(),
                                             .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
                                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 11}},
                                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                             .StyleText = New clsStyleText().WithDrawNodeStyle2(),
                                             .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
                                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 16}},
                                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                             .StyleText = New clsStyleText().WithDrawNodeStyle2(),
                                             .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'Relay Body
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = -10, .Width = 9, .Height = 14.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCRelayPlug_Body),
                                                 .StyleShape = New clsStyleShape()})

        ' The body set just above spans x -4.5 to 4.5 and y -10 to 4.5. The two short verticals at
        ' x 0 stop exactly at the coil rectangle's edges, y -7.5 and -5.5, so they join it without
        ' crossing. The other five segments form the fixed contact parts: an L from (-3.5,-0.5) to
        ' (-1,1), a stub at y 1.5 from -3.5 to -2.5, and an L from (-1,2) to (-3.5,3.5). This
        ' leaves a gap on x -1 between y 1 and 2.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -7.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5.5, .X2 = 0, .Y2 = -4},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -0.5, .X2 = -1, .Y2 = -0.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -0.5, .X2 = -1, .Y2 = 1},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 1.5, .X2 = -2.5, .Y2 = 1.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2, .X2 = -1, .Y2 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3.5, .X2 = -3.5, .Y2 = 3.5}},
                                                 .StyleColor = New clsStyleColor(),
                                                 .StyleShape = New clsStyleShape()})

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -7.5, .Width = 4, .Height = 2}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        ' Must keep XYWHR identical to the State0 coil above; only the fill colour differs.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -7.5, .Width = 4, .Height = 2}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                                 .StyleShape = New clsStyleShape()})

        ' The moving lever starts at (-2.5, 1.5), the end of the fixed stub. In State0 its tip
        ' goes to (-0.5, 0.5), crossing x -1 beside the segment that ends at y 1. In State1, the
        ' next entry, it goes to (-0.5, 2.5), beside the segment that starts at y 2.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -0.5, .Y2 = 0.5}},
                                        .StyleColor = New clsStyleColor(),
                                        .StyleShape = New clsStyleShape()})

        ' Only Y2 differs from the State0 lever, 2.5 instead of 0.5, tilting 1 unit to either side
        ' of the pivot height 1.5. The ID strip appended after this spans y -14.5 to -10, ending
        ' where the body begins.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -0.5, .Y2 = 2.5}},
                                .StyleColor = New clsStyleColor(),
                                .StyleShape = New clsStyleShape()})

        'ID
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = -14.5, .Width = 9, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCRelayPlug_ID),
                                                 .StyleShape = New clsStyleShape()})

    End Sub


    ''' <summary>
    ''' Uses the same base, screws, body and coil as the single-changeover routine, without row
    ''' labels. It adds a second contact on the right of the body, and each moving part again comes
    ''' as a State0/State1 pair.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevRelayPlug2Change(obj As clsObject)

        ' The frame geometry repeats the 1Change routine entry for entry, and the two routines
        ' share no helper for it. A change to the base in one must be repeated in the other.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 5},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5, .Width = 10, .Height = 15}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Back),
                                                 .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .Width = 10, .Height = 20}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Front),
                                                 .StyleShape = New clsStyleShape()})
        ' The separators sit on the same strip boundaries as in the 1Change routine: y -15, 5, 10
        ' and 15.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5, .X2 = 5, .Y2 = 5},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                                 .StyleColor = New clsStyleColor(CCRelayPlug_Lines, Color.Transparent),
                                                 .StyleShape = New clsStyleShape()})

        ' The outline again spans y -20 to 20 over the whole base.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        ' Screw pairs sit in the same four rows as in the 1Change routine, y 18, 13, 8 and -18 at
        ' x ±2.5. No labels are added for them here.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 8)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 8)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)


        'Relay Body
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = -10, .Width = 9, .Height = 14.5}},
                                                .StyleColor = New clsStyleColor(Color.Black, CCRelayPlug_Body),
                                                .StyleShape = New clsStyleShape()})

        ' The first seven segments repeat the coil leads and left contact of the 1Change symbol.
        ' The last five add a right contact whose uprights run along x 3.5, the outer side, while
        ' the stub from x 2 to 1 at y 1.5 sits inside. Its lever therefore starts at (2, 1.5), and
        ' the gap on x 3.5 runs from y 1 to 2.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -7.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5.5, .X2 = 0, .Y2 = -4},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -0.5, .X2 = -1, .Y2 = -0.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -0.5, .X2 = -1, .Y2 = 1},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 1.5, .X2 = -2.5, .Y2 = 1.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2, .X2 = -1, .Y2 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3.5, .X2 = -3.5, .Y2 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -0.5, .X2 = 1, .Y2 = -0.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -0.5, .X2 = 3.5, .Y2 = 1},
                                                         New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 1.5, .X2 = 1, .Y2 = 1.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2, .X2 = 3.5, .Y2 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 3.5, .X2 = 1, .Y2 = 3.5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})


        ' The coil pair is unchanged from the 1Change routine: an outline-only rectangle in State0
        ' and a CCGold fill in State1, both at y -7.5 to -5.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -7.5, .Width = 4, .Height = 2}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                         .StyleShape = New clsStyleShape()})


        ' Must keep the same XYWHR as the State0 coil above it.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -7.5, .Width = 4, .Height = 2}},
                                         .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                         .StyleShape = New clsStyleShape()})

        ' Each state entry now holds two segments, one per contact, so both levers change with the
        ' same state. The left tip goes to y 0.5 as before. The right lever runs from (4, 0.5) to
        ' its start point (2, 1.5), so its tip at x 4 lies just past the upright at x 3.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -0.5, .Y2 = 0.5},
                                                                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 0.5, .X2 = 2, .Y2 = 1.5}},
                        .StyleColor = New clsStyleColor(),
                        .StyleShape = New clsStyleShape()})


        ' In State1 both tips move to y 2.5. The right segment lists its start point first, (2,
        ' 1.5) to (4, 2.5), tilting 1 unit on the other side of height 1.5. The ID strip that
        ' follows spans y -14.5 to -10, the same as in the 1Change routine.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -0.5, .Y2 = 2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 1.5, .X2 = 4, .Y2 = 2.5}},
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape()})


        'ID
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = -14.5, .Width = 9, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCRelayPlug_ID),
                                                 .StyleShape = New clsStyleShape()})


    End Sub


End Module
