' Builds fixed outline and stroke geometry: each private routine adds one or two clsDrawInfo
' entries to the given object's DrawInfo, all tagged with the caller's state. Closed LineLoop
' outlines use one vertex per entry, and the stroke groups use separate Line segments. The
' routines share no state; they never read or remove existing entries, only add to them. Paired
' routines differ only in a few coordinates, so one can replace the other without moving the
' unchanged parts.
Partial Module mdl_DataDrawInfo_Mounting
    ''' <summary>
    ''' Nothing here clears or checks obj.DrawInfo first, so each call adds another outline for the
    ''' given state.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayContact34NO(obj As clsObject, state As Enum_DrawInfoState)
        ' Only X1 and Y1 are set, one vertex each; the fourth and fifth vertices, (-8.5, +3.5) and
        ' (+8.5, +3.5), make the long lower edge level.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = +4.0},
                  New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = +4.5},
                  New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = +4.5},
                  New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = +3.5},
                  New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = +3.5},
                  New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = +7.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = +7.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = +4.0}},
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' The last four vertices match the NO routine; only the first four are raised by 0.5, so the
    ''' right end stays put when one replaces the other.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayContact34NC(obj As clsObject, state As Enum_DrawInfoState)
        ' With the fourth vertex at (-8.5, +4) and the fifth at (+8.5, +3.5), the long lower edge
        ' climbs 0.5 over 17 units toward the left instead of lying flat.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = +4.5},
                  New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = +5},
                  New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = +5},
                  New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = +4},
                  New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = +3.5},
                  New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = +7.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = +7.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = +4.0}},
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Adds two outlines in order, a five-vertex bar in CCGrey80 and then a four-vertex bar in
    ''' CCGrey50, so the second follows the first in obj.DrawInfo.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayHMoveRight(obj As clsObject, state As Enum_DrawInfoState)
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3},
                  New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5},
                  New clsDrawInfoXYWHR With {.X1 = +8, .Y1 = -5},
                  New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = -3.5},
                  New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -2.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
            .StyleShape = New clsStyleShape()})
        ' The top pair at y = -10 matches the Left variant; only the bottom pair differs, here at
        ' x 6 to 7, so the bar leans right from its 4.5 to 5.5 top.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = +4.5, .Y1 = -10},
                  New clsDrawInfoXYWHR With {.X1 = +5.5, .Y1 = -10},
                  New clsDrawInfoXYWHR With {.X1 = +7, .Y1 = -2.5},
                  New clsDrawInfoXYWHR With {.X1 = +6, .Y1 = -2.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCGrey50),
            .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Every vertex of the first outline is the Right routine's shifted 2 units left, e.g. (+8, -5)
    ''' becomes (+6, -5).
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayHMoveLeft(obj As clsObject, state As Enum_DrawInfoState)
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -3},
                  New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -3.5},
                  New clsDrawInfoXYWHR With {.X1 = +6, .Y1 = -5},
                  New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = -3.5},
                  New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -2.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
            .StyleShape = New clsStyleShape()})
        ' The top stays at x 4.5 to 5.5, y -10, but the bottom sits at x 3 to 4, 3 units left of
        ' the Right variant, so the bar tilts about its top edge rather than sliding.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = +4.5, .Y1 = -10},
                  New clsDrawInfoXYWHR With {.X1 = +5.5, .Y1 = -10},
                  New clsDrawInfoXYWHR With {.X1 = +4, .Y1 = -2.5},
                  New clsDrawInfoXYWHR With {.X1 = +3, .Y1 = -2.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCGrey50),
            .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Thirteen separate segments from (X1, Y1) to (X2, Y2); each is 1.5 wide and drops 0.5 in y,
    ''' and the start x falls by 0.1 every second segment, from 6.5 to 6.0.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelaySpringRight(obj As clsObject, state As Enum_DrawInfoState)
        ' The color style takes no arguments, unlike the outlines above; starts run from y -9.5 to
        ' -3.5 in 0.5 steps, so the strokes span y -10 to -3.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = -9.5, .X2 = +8, .Y2 = -10},
                  New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = -9, .X2 = +8, .Y2 = -9.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.4, .Y1 = -8.5, .X2 = +7.9, .Y2 = -9},
                  New clsDrawInfoXYWHR With {.X1 = +6.4, .Y1 = -8, .X2 = +7.9, .Y2 = -8.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.3, .Y1 = -7.5, .X2 = +7.8, .Y2 = -8},
                  New clsDrawInfoXYWHR With {.X1 = +6.3, .Y1 = -7, .X2 = +7.8, .Y2 = -7.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.2, .Y1 = -6.5, .X2 = +7.7, .Y2 = -7},
                  New clsDrawInfoXYWHR With {.X1 = +6.2, .Y1 = -6, .X2 = +7.7, .Y2 = -6.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.1, .Y1 = -5.5, .X2 = +7.6, .Y2 = -6},
                  New clsDrawInfoXYWHR With {.X1 = +6.1, .Y1 = -5, .X2 = +7.6, .Y2 = -5.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.0, .Y1 = -4.5, .X2 = +7.5, .Y2 = -5},
                  New clsDrawInfoXYWHR With {.X1 = +6.0, .Y1 = -4, .X2 = +7.5, .Y2 = -4.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.0, .Y1 = -3.5, .X2 = +7.5, .Y2 = -4}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Uses exactly the six Right segments whose Y1 is a whole number, e.g. (+6.4, -8) to (+7.9,
    ''' -8.5), so the strokes span only y -9.5 to -4.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelaySpringLeft(obj As clsObject, state As Enum_DrawInfoState)
        ' Consecutive starts are 1 apart in y, twice the Right spacing, while each segment keeps
        ' its 1.5 by 0.5 shape.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = state, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) _
            From {New clsDrawInfoXYWHR With {.X1 = +6.5, .Y1 = -9, .X2 = +8, .Y2 = -9.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.4, .Y1 = -8, .X2 = +7.9, .Y2 = -8.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.3, .Y1 = -7, .X2 = +7.8, .Y2 = -7.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.2, .Y1 = -6, .X2 = +7.7, .Y2 = -6.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.1, .Y1 = -5, .X2 = +7.6, .Y2 = -5.5},
                  New clsDrawInfoXYWHR With {.X1 = +6.0, .Y1 = -4, .X2 = +7.5, .Y2 = -4.5}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
    End Sub
End Module
