' Fills a clsObject's DrawInfo with the line and circle geometry for a family of switch symbols,
' one public Sub per symbol. Each Sub appends clsDrawInfo entries in a fixed pattern. A Line entry
' tagged State0 and a Line entry tagged State1 each hold one slanted stroke per pole. An Always
' Line entry holds each pole's short bar and its upper and lower leads. The load-breaker Subs add
' an Always Circle entry with one circle per pole. Poles are 5 units apart and leads run from Y -5
' to 5. No Sub reads or clears what obj.DrawInfo already holds, so a second call on the same
' object adds a second full set of entries.
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Four poles at X -7.5, -2.5, 2.5 and 7.5, centred on 0 with 5-unit spacing. obj must not be
    ''' Nothing, because its DrawInfo member is reached directly. Every entry gets its own New
    ''' clsStyleColor and New clsStyleShape, so no style object is shared between entries or between
    ''' symbols.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDisc4P(ByVal obj As clsObject)

        ' Each State0 stroke runs from (pole - 2.5, -3) to (pole, 2.5). For the first pole that is
        ' (-10,-3) to (-7.5,2.5): a sideways run of 2.5 over a height of 5.5. The lower end lands
        ' exactly on the top of that pole's lower lead at Y 2.5, so the stroke and the lead meet
        ' there.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' State1 keeps the same lower end points but starts only 0.5 left of each pole, for
        ' example (-8,-3) to (-7.5,2.5), so the stroke is almost upright. The State0 and State1
        ' lists each hold one stroke per pole in left-to-right order; adding or moving a pole
        ' means changing both lists.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Each pole gets three lines in the order bar, upper lead, lower lead. The bar is 1.4 wide
        ' at Y -2.5, spanning pole ± 0.7; for the first pole that is -8.2 to -6.8. The upper lead
        ' runs from Y -5 down to the bar, and the lower lead runs from 2.5 to 5. The stroke tops
        ' at Y -3 reach 0.5 past the bar. Only the state strokes cross the gap between Y -2.5 and
        ' 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 6.8, .Y1 = -2.5, .X2 = 8.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' One switched pole at X -2.5, plus an unswitched position at X 2.5, keeping the same 5-unit
    ''' spacing as the multi-pole symbols.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDisc1PNT(ByVal obj As clsObject)

        ' Same stroke shape as one pole of ManualSwitchDisc4P, with the pole at -2.5: the stroke
        ' runs from (-5,-3) to (-2.5,2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Shares the lower end (-2.5, 2.5) with the State0 stroke and starts 0.5 left of the pole.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The last line runs the full height from (2.5,-5) to (2.5,5). It has no bar and appears
        ' in neither state list, so that position draws the same in every state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' Three switched poles at -7.5, -2.5 and 2.5, and a fourth, unswitched position at 7.5. The
    ''' outline therefore spans the same X range as the four-pole symbols. Its line entries match
    ''' those of ManualSwitchDiscLoadBreaker3PNT, which only adds circles, so geometry edits here
    ''' usually belong there too.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDisc3PNT(ByVal obj As clsObject)

        ' Strokes are given for the three switched poles only; X 7.5 has none in either state
        ' list.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Same three poles, each stroke starting 0.5 left of its pole: -8, -3 and 2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The first nine lines repeat the bar-and-lead triples of ManualSwitchDisc4P for three
        ' poles. The tenth replaces the fourth pole's bar, leads and strokes with one straight
        ' line from (7.5,-5) to (7.5,5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' A single pole centred at X 0. It adds the Circle entry that the manual-disconnector Subs
    ''' above leave out.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker1P(ByVal obj As clsObject)

        ' With the pole at 0, the State0 stroke starts 2.5 to the left at (-2.5,-3) and ends at
        ' (0,2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The State1 stroke starts only 0.5 to the left at (-0.5,-3) and shares the same lower end
        ' (0, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The bar spans -0.7 to 0.7 at Y -2.5, with leads on X 0 above and below.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -0.7, .Y1 = -2.5, .X2 = 0.7, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Y1 -1.8 lies exactly RadiusX (0.7) below the bar at -2.5, and twice RadiusX equals the
        ' 1.4 bar width, so the circle and the bar line up. Moving the bar means moving Y1 by the
        ' same amount. This is the only place in the module that uses WithBlackTransparent instead
        ' of a plain New clsStyleColor. Circles go in an entry of their own because Primitive is
        ' set per entry, not per point.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.8, .RadiusX = 0.7}
                 }, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' Two poles at -2.5 and 2.5, symmetric about X 0.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker2P(ByVal obj As clsObject)

        ' The stroke X1 values -5 and 0 are each pole minus 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The stroke X1 values -3 and 2 are each pole minus 0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The same bar-and-lead triple is used for each pole, with the bars spanning -3.2 to -1.8
        ' and 1.8 to 3.2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' One circle per pole, with X1 equal to that pole's X. A circle list shorter than the pole
        ' count would leave a pole without one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.8, .RadiusX = 0.7}
                 }, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' Poles at -5, 0 and 5, centred on 0. This differs from the 3PNT Subs, which put three poles
    ''' at -7.5 to 2.5 and an unswitched line at 7.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker3P(ByVal obj As clsObject)

        ' Stroke X1 values are each pole minus 2.5: -7.5, -2.5 and 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Stroke X1 values are each pole minus 0.5: -5.5, -0.5 and 4.5. The X2 values stay on the
        ' poles.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 4.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Each bar spans pole ± 0.7; for example, the pole at 5 has a bar from 4.3 to 5.7. Each
        ' bar is followed by the lead above it and then the lead below it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5.7, .Y1 = -2.5, .X2 = -4.3, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 2.5, .X2 = -5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -0.7, .Y1 = -2.5, .X2 = 0.7, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 4.3, .Y1 = -2.5, .X2 = 5.7, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -5, .X2 = 5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 2.5, .X2 = 5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Circle X1 values follow the poles -5, 0 and 5, each at Y1 -1.8 with RadiusX 0.7.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -1.8, .RadiusX = 0.7}
                 }, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' The three Line entries are identical to ManualSwitchDisc4P; only the closing Circle entry
    ''' differs. A geometry change in one has to be copied to the other by hand to keep them in
    ''' step.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker4P(ByVal obj As clsObject)

        ' Same four State0 strokes as ManualSwitchDisc4P, each starting 2.5 left of its pole.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 6.8, .Y1 = -2.5, .X2 = 8.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' Four circles, one under each bar at X -7.5, -2.5, 2.5 and 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.8, .RadiusX = 0.7}
                 }, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' The line entries match ManualSwitchDisc1PNT. One circle is added for the switched pole at
    ''' -2.5, and none for the unswitched line at 2.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker1PNT(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The last line, at X 2.5, spans Y -5 to 5 and has no bar, so no circle is placed under
        ' it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The single circle sits under the bar of the pole at -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7}
                 }, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' The same lines as ManualSwitchDisc3PNT, plus three circles for the switched poles.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscLoadBreaker3PNT(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The tenth line is the straight conductor from (7.5,-5) to (7.5,5), which has no bar,
        ' leads or strokes.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = 5}
                 }, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The circles stop at X 2.5; the position at 7.5 has no bar to sit under, so it gets none.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.8, .RadiusX = 0.7}
                 }, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

    End Sub

End Module
