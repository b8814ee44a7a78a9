' Builds vector drawing data for a family of switching symbols with one, two or three poles by
' appending clsDrawInfo entries to an object's DrawInfo list. Each entry pairs a primitive (a
' closed outline or a set of separate line segments) with the state it belongs to. State0, State1
' and State2 each get their own outline and stroke geometry. Always entries hold the leads and the
' short crossbar shared by every state. The multi-pole variants reuse the single-pole geometry,
' shifted sideways by a pole spacing of 5 units.
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' The single-pole layout centred on x = 0 is the template that the other methods shift. For a
    ''' pole at offset dx, every X below becomes X + dx and the Y values stay the same. For example,
    ''' the first vertex (-1, 3) becomes (-3.5, 3) for dx = -2.5 and (4, 3) for dx = 5. All
    ''' coordinates stay within y from -5 to 5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuse1P(obj As clsObject)

        ' A LineLoop lists one corner per entry and uses only X1 and Y1. There are four corners
        ' here, and the loop closes back from (-2.8, -1) to (-1, 3). The bottom corners sit about
        ' 2 units left of the top ones, so this State0 quadrilateral leans the same way as the
        ' State0 stroke.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = -0.8, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -2.8, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' In a Line entry, each clsDrawInfoXYWHR is one segment from (X1, Y1) to (X2, Y2). This
        ' stroke rises from (-2.5, -3) to (0, 2.5), so its top meets the upper lead. At y = -2.5
        ' it is at x = -2.5 + 2.5 × 0.5/5.5 ≈ -2.27, which lies outside the crossbar's span of
        ' -0.7 to 0.7.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' The State1 outline keeps the top width of 2, but its lower corners move right to (0.6,
        ' -2) and (-1.4, -1.8). This makes the body stand nearly upright, and the top corners drop
        ' slightly to y = 2.7 and 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0.6, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -1.4, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' The top stays at (0, 2.5) and the foot moves to (-0.5, -3). At y = -2.5 the stroke is at
        ' x ≈ -0.45, which is inside the crossbar span of -0.7 to 0.7 drawn by the Always entry.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' State2 reuses the State1 corners exactly, so moving between those two states changes
        ' only the style and the stroke, not the outline. The style is built from Color.Black and
        ' CCRed instead of WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0.6, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -1.4, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})

        ' State2 splits the State1 stroke into two segments, leaving a gap between y = -0.6 and y
        ' = 1.3. The break points lie on the State1 line. At y = -0.6 that line is at x = -0.5 +
        ' 0.5 × 2.4/5.5 ≈ -0.28, rounded to -0.3. At y = 1.3 it is at about -0.11, rounded to
        ' -0.1. Keeping the inner ends on that line makes the two pieces stay collinear.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -0.5, .Y1 = -3, .X2 = -0.3, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = -0.1, .Y1 = 1.3, .X2 = 0, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' Always entries belong to no single state. The first segment is a crossbar 1.4 units wide
        ' at y = -2.5. The other two are leads from y = -5 to -2.5 and from 2.5 to 5, so they end
        ' at (0, -5) and (0, 5), the top and bottom of the drawing.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -0.7, .Y1 = -2.5, .X2 = 0.7, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' This layout has two poles, at x = -2.5 and x = 2.5, but only the left pole gets outlines.
    ''' The right pole gets only a stroke plus its Always leads and crossbar. Its stroke stays
    ''' unbroken in State2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuse1PN(obj As clsObject)

        ' This is the left pole's State0 outline: the single-pole corners shifted by -2.5. For
        ' example, (-1, 3) becomes (-3.5, 3) and (-2.8, -1) becomes (-5.3, -1).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.5, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = -3.3, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -5.3, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' The entry holds one segment per pole, left to right. The second segment is the
        ' single-pole State0 stroke shifted by +2.5, running from (0, -3) to (2.5, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' This is the left pole's State1 outline: the single-pole State1 corners minus 2.5 in X,
        ' so (0.6, -2) becomes (-1.9, -2).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.5, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -1.9, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -3.9, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' Compared with State0, both feet move 2 units right (-5 to -3 and 0 to 2). The tops stay
        ' at x = -2.5 and 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' The corners are the same as the left pole's State1 outline; only the style differs.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.5, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -1.9, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -3.9, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})

        ' Only the left stroke is broken here. Its break points are the single-pole values shifted
        ' by -2.5 (-0.3 becomes -2.8, -0.1 becomes -2.6). The third segment repeats the right
        ' pole's State1 stroke unchanged, so that pole looks the same in State1 and State2.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' There are six segments, three per pole. For a pole at x = p, they are a crossbar from p
        ' - 0.7 to p + 0.7 at y = -2.5 and two leads at x = p. With p = -2.5, the crossbar spans
        ' -3.2 to -1.8.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
            New clsDrawInfoXYWHR() With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Like SetDrawInfo_Wiring_ManualSwitchDiscFuse1PN, this places poles at x = -2.5 and 2.5.
    ''' Unlike that method, each pole has its own outline in every state, and both strokes break in
    ''' State2. The Always entry is identical to that method's.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuse2P(obj As clsObject)

        ' Each state adds one LineLoop entry per pole, left pole first, then one Line entry
        ' holding both poles' strokes.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.5, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = -3.3, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -5.3, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' This is the right pole's State0 outline: the single-pole corners plus 2.5 in X, so
        ' (-2.8, -1) becomes (-0.3, -1). This outline spans x from -0.3 to 3.5, and the left one
        ' spans -5.3 to -1.5, so the two do not overlap.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 1.5, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = 3.5, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = 1.7, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -0.3, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' These are the same two State0 strokes as the other two-pole method adds, one segment per
        ' pole in a single entry.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' This left-pole State1 outline is identical to the one
        ' SetDrawInfo_Wiring_ManualSwitchDiscFuse1PN adds.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.5, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -1.9, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -3.9, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' This is the right pole's State1 outline: (0.6, -2) plus 2.5 gives (3.1, -2), and (-1.4,
        ' -1.8) gives (1.1, -1.8).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 1.5, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 3.5, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 3.1, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = 1.1, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' These are the State1 strokes for both poles. The right one, starting at (2, -3), crosses
        ' y = -2.5 at about x = 2.05, which is within that pole's crossbar from 1.8 to 3.2.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' This is the left pole's State2 outline, with the same corners as in State1 but the
        ' Color.Black and CCRed style.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.5, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -1.9, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -3.9, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})
        ' This is the right pole's State2 outline. Each pole has its own entry, so the two
        ' outlines are separate loops rather than one shape.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 1.5, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 3.5, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 3.1, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = 1.1, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})

        ' There are four segments, two per pole. Each pair is the single-pole State2 break shifted
        ' by that pole's x. For example, the right pole's break points (2.2, -0.6) and (2.4, 1.3)
        ' are (-0.3, -0.6) and (-0.1, 1.3) plus 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = -3, .X2 = 2.2, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = 2.4, .Y1 = 1.3, .X2 = 2.5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' These are the same Always segments as in the other two-pole method. The upper leads meet
        ' the stroke tops at (-2.5, 2.5) and (2.5, 2.5) in every state.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
            New clsDrawInfoXYWHR() With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' This layout has three poles, at x = -5, 0 and 5, and each has an outline, a stroke and
    ''' Always parts. The middle pole is the single-pole layout unchanged.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuse3P(obj As clsObject)

        ' This is the left pole's State0 outline: the single-pole corners minus 5, so (1, 2)
        ' becomes (-4, 2). In this state the whole symbol spans x from -7.8 to 6.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = -5.8, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -7.8, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' The middle pole's State0 outline uses the same corners as the single-pole method.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = -0.8, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -2.8, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' This is the right pole's State0 outline, with corners shifted by +5, so (-0.8, -2)
        ' becomes (4.2, -2).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = 3},
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 2},
            New clsDrawInfoXYWHR() With {.X1 = 4.2, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = 2.2, .Y1 = -1}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' The three State0 strokes share one entry, left to right. Each foot is 2.5 left of its
        ' pole, so the left stroke starts at x = -7.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -7.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' This is the left pole's State1 outline: (0.6, -2) minus 5 gives (-4.4, -2).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -4.4, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -6.4, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' The middle pole's State1 outline is the same as the single-pole one.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0.6, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -1.4, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' This is the right pole's State1 outline: (-1.4, -1.8) plus 5 gives (3.6, -1.8).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.6, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = 3.6, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor().WithBlackTransparent(),
        .StyleShape = New clsStyleShape()})

        ' In the State1 strokes, each foot is 0.5 left of its pole's x, and each top is at the
        ' pole's x and y = 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 4.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' The State2 outlines reuse each pole's State1 corners with the Color.Black and CCRed
        ' style; this one is for the left pole.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -4.4, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -6.4, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})
        ' This is the middle pole's State2 outline, with the same corners as its State1 outline.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0.6, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = -1.4, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})
        ' This is the right pole's State2 outline. Because the three outlines are separate
        ' entries, each pole's loop closes on itself.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.LineLoop,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = 2.7},
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.6, .Y1 = -2},
            New clsDrawInfoXYWHR() With {.X1 = 3.6, .Y1 = -1.8}
                },
        .StyleColor = New clsStyleColor(Color.Black, CCRed),
        .StyleShape = New clsStyleShape()})

        ' There are six segments, one broken stroke per pole, each with the same gap from y = -0.6
        ' to 1.3. The pairs run left, middle, right. Each break point is the single-pole one plus
        ' the pole's x, for example (4.7, -0.6) = (-0.3 + 5, -0.6).
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State2,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5.5, .Y1 = -3, .X2 = -5.3, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = -5.1, .Y1 = 1.3, .X2 = -5, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = -0.5, .Y1 = -3, .X2 = -0.3, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = -0.1, .Y1 = 1.3, .X2 = 0, .Y2 = 2.5},
            New clsDrawInfoXYWHR() With {.X1 = 4.5, .Y1 = -3, .X2 = 4.7, .Y2 = -0.6},
            New clsDrawInfoXYWHR() With {.X1 = 4.9, .Y1 = 1.3, .X2 = 5, .Y2 = 2.5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

        ' There are nine segments: a crossbar and two leads per pole. With p = -5, the crossbar
        ' spans -5.7 to -4.3. The leads of every pole reach y = -5 and y = 5, which bound the
        ' symbol's height.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5.7, .Y1 = -2.5, .X2 = -4.3, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = -5, .Y1 = 2.5, .X2 = -5, .Y2 = 5},
            New clsDrawInfoXYWHR() With {.X1 = -0.7, .Y1 = -2.5, .X2 = 0.7, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
            New clsDrawInfoXYWHR() With {.X1 = 4.3, .Y1 = -2.5, .X2 = 5.7, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 5, .Y1 = -5, .X2 = 5, .Y2 = -2.5},
            New clsDrawInfoXYWHR() With {.X1 = 5, .Y1 = 2.5, .X2 = 5, .Y2 = 5}
                },
        .StyleColor = New clsStyleColor(),
        .StyleShape = New clsStyleShape()})

    End Sub

End Module
