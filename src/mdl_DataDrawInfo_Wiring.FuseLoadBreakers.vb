' Builds the vector drawing for three related variants by appending clsDrawInfo entries to the
' DrawInfo collection of the clsObject passed in; none of the subs clears that collection first,
' so their entries follow whatever it already holds. Each entry pairs a state (State0, State1,
' State2 or Always) with a primitive and a list of clsDrawInfoXYWHR records. Line entries read
' each record as a segment from (X1,Y1) to (X2,Y2), LineLoop entries use only X1/Y1 as successive
' vertices, and Circle entries use X1/Y1 as centre with RadiusX. Per state, a quadrilateral and a
' slanted line change position, while the Always entries (short bars, vertical leads and circles)
' stay fixed. Coordinates are centred on the origin with leads ending at y = ±5, and the two-path
' variants repeat the single-path geometry at x = -2.5 and x = 2.5.
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Single path centred on x = 0; each of State0, State1 and State2 gets one quadrilateral,
    ''' added first under the Hintergrund note, plus one line. In every state the line ends at
    ''' (0,2.5), where the upper lead starts, so only its lower end moves with the state.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker1P(obj As clsObject)


        'Hintergrund
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3},
                        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2},
                        New clsDrawInfoXYWHR With {.X1 = -0.8, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -2.8, .Y1 = -1}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' The State0 line runs from (-2.5,-3) to (0,2.5), leaning 2.5 units left of the lead axis
        ' over its 5.5 units of height; it uses the default clsStyleColor.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' The State1 outline is more upright than in State0: its top edge runs from (-1,2.7) to
        ' (1,2.5) and its bottom edge from (0.6,-2) to (-1.4,-1.8). State2 repeats exactly these
        ' four vertices, so a shape change here must be copied there.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -1.4, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' The State1 line from (-0.5,-3) to (0,2.5) is nearly vertical, moving only 0.5 in x over
        ' 5.5 in y.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' Same outline as State1 but styled with clsStyleColor(Color.Black, CCRed) instead of
        ' WithBlackTransparent, so State2 differs from State1 by this style and by the gap in the
        ' line below.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -1.4, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor(Color.Black, CCRed), .StyleShape = New clsStyleShape()})

        ' Both segments lie on the State1 line with a gap between them. That line has dx/dy =
        ' 0.5/5.5 ≈ 0.091, so at y = -0.6 x = -0.5 + 2.4·0.091 ≈ -0.28, rounded to -0.3, and at y
        ' = 1.3 x ≈ -0.11, rounded to -0.1. Moving the State1 line means recomputing these four
        ' points.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = -0.3, .Y2 = -0.6},
                        New clsDrawInfoXYWHR With {.X1 = -0.1, .Y1 = 1.3, .X2 = 0, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' Always entries belong to every state: a bar at y = -2.5 from x = -0.7 to 0.7, a lower
        ' lead from y = -5 to -2.5 and an upper lead from 2.5 to 5. The moving line in each state
        ' ends at the upper lead's start, (0,2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -0.7, .Y1 = -2.5, .X2 = 0.7, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})
        ' Centred at (0,-1.8) with RadiusX 0.7, the circle spans y = -2.5 to -1.1, so its bottom
        ' touches the bar from the previous entry, whose width of 1.4 equals the circle's
        ' diameter. Only RadiusX is set.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.8, .RadiusX = 0.7}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Two paths at x = -2.5 and x = 2.5. The left path is the 1P geometry shifted by -2.5 in x,
    ''' e.g. quadrilateral vertex (-1,3) becomes (-3.5,3), and it alone has a quadrilateral. The
    ''' right path, shifted by +2.5, has only its line, bar, leads and circle, and its line stays
    ''' unbroken in State2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker1PN(obj As clsObject)


        'Hintergrund
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 3},
                        New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2},
                        New clsDrawInfoXYWHR With {.X1 = -3.3, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -5.3, .Y1 = -1}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' The left line (-5,-3)–(-2.5,2.5) and the right line (0,-3)–(2.5,2.5) are the 1P State0
        ' line shifted by -2.5 and +2.5, so both lean by the same 2.5 in x.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' The left path's State1 outline is the 1P State1 outline shifted by -2.5; the State2
        ' entry repeats these vertices.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' Both State1 lines are the 1P State1 line shifted by ±2.5, ending on the upper leads at
        ' (-2.5,2.5) and (2.5,2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' The State2 style applies only to the left quadrilateral, because this variant has none
        ' on the right.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor(Color.Black, CCRed), .StyleShape = New clsStyleShape()})

        ' Only the left line is split, at y = -0.6 and 1.3, with the 1P x values minus 2.5. The
        ' third record is the unbroken right line, identical to its State1 entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},
                        New clsDrawInfoXYWHR With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' There are three records per path (bar, lower lead, upper lead), first at x = -2.5 and
        ' then at x = 2.5, so the leads end at (±2.5,±5). This list and the circle list below
        ' match those in the 2P sub.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                        New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                                                  New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})
        ' One circle per path, both at y = -1.8 with RadiusX 0.7, touching the bars at y = -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.8, .RadiusX = 0.7}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Uses the same lines, bars, leads and circles as 1PN, but gives each path its own
    ''' quadrilateral in every state and splits both lines in State2, adding one more entry per
    ''' state than 1PN.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker2P(obj As clsObject)


        'Hintergrund
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 3},
                        New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2},
                        New clsDrawInfoXYWHR With {.X1 = -3.3, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -5.3, .Y1 = -1}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' The right State0 quadrilateral is the left one shifted by +5 in x, e.g. (-3.5,3) becomes
        ' (1.5,3) and (-5.3,-1) becomes (-0.3,-1). Keeping that +5 offset keeps the two paths
        ' alike.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 3},
                        New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2},
                        New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -0.3, .Y1 = -1}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' These are the same two State0 lines as in 1PN.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' Left State1 quadrilateral; its State2 entry repeats these vertices.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' The right State1 quadrilateral is the left one plus 5 in x, e.g. (-3.9,-1.8) becomes
        ' (1.1,-1.8).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape()})

        ' These are the same State1 lines as in 1PN.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' The left State2 quadrilateral gets the Color.Black/CCRed style, and the next entry gives
        ' the right one the same style.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor(Color.Black, CCRed), .StyleShape = New clsStyleShape()})

        ' The right State2 quadrilateral repeats the vertices of its State1 entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                        New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                        New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}},
                        .StyleColor = New clsStyleColor(Color.Black, CCRed), .StyleShape = New clsStyleShape()})

        ' Each path's line is split with a gap from y = -0.6 to 1.3. The right records are the
        ' left ones plus 5 in x, e.g. (-2.8,-0.6) becomes (2.2,-0.6).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},
                        New clsDrawInfoXYWHR With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.2, .Y2 = -0.6},
                        New clsDrawInfoXYWHR With {.X1 = 2.4, .Y1 = 1.3, .X2 = 2.5, .Y2 = 2.5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' These are the same bars and leads as in 1PN, in the same order: bar, lower lead, upper
        ' lead for each path.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                        New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}},
                        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape()})

        ' Circles at (±2.5,-1.8) with RadiusX 0.7, matching 1PN and touching the bars at y = -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.8, .RadiusX = 0.7}},
                        .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub


End Module
