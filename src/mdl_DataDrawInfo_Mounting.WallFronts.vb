' Builds vector drawing descriptions for several wall-mounted device fronts and one relay symbol
' by appending clsDrawInfo entries to the DrawInfo list of the object passed in. Each entry pairs
' a primitive (rectangle, line, line loop or circle) with one or more coordinate records and a
' color style. Each entry is also tagged either Always or with a numbered state: the state-tagged
' entries give the alternative looks of a symbol, and the Always entries are shared by every look.
' Coordinates are centered on the origin, with each front spanning x -6.5 to 6.5 and y -12.5 to
' 12.5. The Subs only append and never clear, so calling one twice on the same object gives two
' copies of each of its entries.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Two looks of a 13 by 25 face split into upper and lower halves. In State0 the upper half
    ''' uses CCGrey90 and the lower half white, and State1 swaps them. Each state also adds a
    ''' four-point outline that narrows to x ±5.25 on the side whose half is grey: the top in State0
    ''' and the bottom in State1.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrontSwitch(obj As clsObject)

            ' A rectangle runs from X1,Y1 across Width and Height: -6.5 + 13 = 6.5 and -12.5 +
            ' 12.5 = 0, so this is the upper half. The next rectangle starts at Y1 = 0 and covers
            ' 0 to 12.5.
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                            .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
            ' Points run top-left, top-right, bottom-right, bottom-left. The top edge is 10.5 wide
            ' (±5.25) and the bottom edge is the full 13, so the loop pulls in 1.25 on each side
            ' at the top.
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5.25, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.25, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = 12.5},
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 12.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

            ' State1 repeats the State0 rectangles with the two colors exchanged: white above y =
            ' 0 and CCGrey90 below.
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
            ' Mirror of the State0 loop in y: full width at the top and ±5.25 at the bottom, in
            ' the same point order.
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.25, .Y1 = 12.5},
            New clsDrawInfoXYWHR() With {.X1 = -5.25, .Y1 = 12.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

            ' The full outline (y -12.5 plus height 25 reaches 12.5) is tagged Always, so the
            ' border exists whichever state is shown and no state entry needs its own border
            ' rectangle.
            obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        End Sub
    ''' <summary>
    ''' Same State0 and State1 entries as SetDrawInfo_Mounting_WallDevFrontSwitch, plus extra Always
    ''' marks: a ring in the upper half and a bar in the lower half. Nothing ties the two Subs
    ''' together, so a change to the shared face geometry has to be made in both.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrontSwitchIO(obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                            .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5.25, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.25, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = 12.5},
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 12.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.25, .Y1 = 12.5},
            New clsDrawInfoXYWHR() With {.X1 = -5.25, .Y1 = 12.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        ' This one entry carries two rectangles: the outline and a 1 by 5.5 bar. The bar spans x
        ' -0.5 to 0.5 and y 3.5 to 9.0. Its midpoint, 6.25, is the center of the lower half (0 to
        ' 12.5), so the bar sits centered in that half.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25},
            New clsDrawInfoXYWHR() With {.X1 = -0.5, .Y1 = 3.5, .Width = 1, .Height = 5.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        ' Both circles share the center (0, -6.25), the middle of the upper half (-12.5 to 0).
        ' Only RadiusX is set, with radii 2.75 and 1.75, which leaves a ring 1 unit wide that is
        ' present in every state.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -6.25, .RadiusX = 2.75},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -6.25, .RadiusX = 1.75}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Entry for entry, this is the same list as SetDrawInfo_Mounting_WallDevFrontSwitch: the same
    ''' two state looks and the same Always outline, with no extra marks. The Subs are separate, so
    ''' editing one leaves the other unchanged.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrontPushButton(obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                            .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
        ' As in the switch, the narrow edge is at the top in State0, matching the grey upper half.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5.25, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.25, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = 12.5},
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 12.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = -12.5},
            New clsDrawInfoXYWHR() With {.X1 = 5.25, .Y1 = 12.5},
            New clsDrawInfoXYWHR() With {.X1 = -5.25, .Y1 = 12.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

    End Sub
    ''' <summary>
    ''' Three states instead of two. State0 shows the whole face white, State1 puts CCGrey90 on the
    ''' upper half only, and State2 puts it on the lower half only. In State1 and State2 the other
    ''' half gets no state entry at all; the arrows and the outline are Always.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrontPushButtonInterlocked(obj As clsObject)

        ' Height 25 covers the whole face from -12.5 to 12.5, unlike the half-height rectangles of
        ' the other fronts.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25}},
                                            .StyleColor = New clsStyleColor(Color.Transparent, Color.White),
                                         .StyleShape = New clsStyleShape()})
        ' Upper half only, from -12.5 to 0.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})
        ' Lower half only, from 0 to 12.5, the counterpart of the State1 rectangle.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = 0, .Width = 13, .Height = 12.5}},
                                         .StyleColor = New clsStyleColor(Color.Transparent, mdl_const.CCGrey90),
                                         .StyleShape = New clsStyleShape()})

        ' Six-point outline of a chevron in the upper left. It starts at an outer end, goes up to
        ' the apex (-2.5, -11) and down to the other outer end, then returns along an inner edge
        ' through (-2.5, -9.6). Each inner end sits 0.7 inward in x and 0.7 lower than its outer
        ' end, which keeps the arm thickness fixed: -5 + 0.7 = -4.3 and -8.5 + 0.7 = -7.8.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -5, .Y1 = -8.5},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -11},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -8.5},
            New clsDrawInfoXYWHR() With {.X1 = -0.7, .Y1 = -7.8},
            New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -9.6},
            New clsDrawInfoXYWHR() With {.X1 = -4.3, .Y1 = -7.8}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        ' Every point is the negation of the loop above, so (x, y) becomes (-x, -y). This chevron
        ' is therefore that one turned 180 degrees about the origin, pointing down in the lower
        ' right; for example, the apex (-2.5, -11) maps to (2.5, 11). Keep the two loops in step
        ' when editing either.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 5, .Y1 = 8.5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = 11},
            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 8.5},
            New clsDrawInfoXYWHR() With {.X1 = 0.7, .Y1 = 7.8},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = 9.6},
            New clsDrawInfoXYWHR() With {.X1 = 4.3, .Y1 = 7.8}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

        ' Outline added last and tagged Always, as in the other fronts.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                                         .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Larger symbol, 20 wide and 30 tall: a body from y -15 to 8 above a strip from 8 to 15.
    ''' Always entries give the body, strip, fixed wiring, three screws and a dashed line. Four
    ''' states then vary two things independently. The first is the short contact lines near x -7.5:
    ''' State0 and State3 share one form, State1 and State2 the other. The second is the style of a
    ''' 3 by 1.5 rectangle at (6, 5): CCGold in State1 and State3, default in State0 and State2.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevRelay1P2St1(obj As clsObject)

        ' Body rectangle from x -10 to 10 and y -15 to -15 + 23 = 8, styled with black and a fixed
        ' ARGB color. Apart from the gold rectangles, it is the only entry in this Sub with
        ' explicit colors.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -10, .Y1 = -15, .Width = 20, .Height = 23}},
                                         .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 205, 237, 250)),
                                         .StyleShape = New clsStyleShape()})
        ' Two rectangles with default style. The first is the strip from y 8 to 15, directly below
        ' the body. The second is a 1.5 square from (4.5, 5) to (6, 6.5); the wedge lines and the
        ' state rectangle starting at x 6 meet it on its right edge.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -10, .Y1 = 8, .Width = 20, .Height = 7},
            New clsDrawInfoXYWHR() With {.X1 = 4.5, .Y1 = 5, .Width = 1.5, .Height = 1.5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})
        ' Fixed wiring: vertical lines at x -7.5, 2.5 and 7.5 reach down to the strip edge at y =
        ' 8 and are joined across by the horizontal line at y = 3.5. The lines at x -7.5 and 7.5
        ' break between y 5 and 6.5, while x 2.5 runs unbroken from 3.5 to 8. The gap at -7.5
        ' holds the state contact lines, and the gap at 7.5 falls inside the state rectangle (x 6
        ' to 9, y 5 to 6.5). The last two segments form a wedge from the square's right corners to
        ' (4.5, 5.75), the midpoint of its left edge.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -7.5, .Y1 = 6.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR() With {.X1 = -7.5, .Y1 = 3.5, .X2 = -7.5, .Y2 = 5},
            New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = 3.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR() With {.X1 = 7.5, .Y1 = 3.5, .X2 = 7.5, .Y2 = 5},
            New clsDrawInfoXYWHR() With {.X1 = 7.5, .Y1 = 6.5, .X2 = 7.5, .Y2 = 8},
            New clsDrawInfoXYWHR() With {.X1 = -7.5, .Y1 = 3.5, .X2 = 7.5, .Y2 = 3.5},
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 5, .X2 = 4.5, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = 4.5, .Y1 = 5.75, .X2 = 6, .Y2 = 6.5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' Screw positions at y 10.5 inside the strip, one under each vertical line (x -7.5, 2.5,
        ' 7.5). Whatever these calls add to obj.DrawInfo lands between the fixed wiring and the
        ' dashed line in list order.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 10.5)

        ' Dashed line at y 5.75, the height of the wedge tip. It has twelve dashes, each 0.5 long
        ' with a 0.5 gap, and each dash starts 1 unit left of the previous one. The first runs
        ' from 4.25 to 3.75, just left of the square at 4.5, and the last from -6.75 to -7.25,
        ' just short of the wiring at x -7.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 4.25, .Y1 = 5.75, .X2 = 3.75, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = 3.25, .Y1 = 5.75, .X2 = 2.75, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = 2.25, .Y1 = 5.75, .X2 = 1.75, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = 1.25, .Y1 = 5.75, .X2 = 0.75, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = 0.25, .Y1 = 5.75, .X2 = -0.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -0.75, .Y1 = 5.75, .X2 = -1.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -1.75, .Y1 = 5.75, .X2 = -2.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -2.75, .Y1 = 5.75, .X2 = -3.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -3.75, .Y1 = 5.75, .X2 = -4.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -4.75, .Y1 = 5.75, .X2 = -5.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -5.75, .Y1 = 5.75, .X2 = -6.25, .Y2 = 5.75},
            New clsDrawInfoXYWHR() With {.X1 = -6.75, .Y1 = 5.75, .X2 = -7.25, .Y2 = 5.75}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' State0 contact: a slant from (-8.5, 4.5) up to (-7.5, 6.5), the lower end of the upper
        ' wire piece, plus a 0.15-long tick at y 5.75. At that height the slant is at x -8.5 +
        ' 1.25 / 2 = -7.875, inside the tick's span of -7.9 to -7.75, so the tick crosses the
        ' slant. Neither segment reaches (-7.5, 5), the top of the lower piece.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -8.5, .Y1 = 4.5, .X2 = -7.5, .Y2 = 6.5},
            New clsDrawInfoXYWHR() With {.X1 = -7.75, .Y1 = 5.75, .X2 = -7.9, .Y2 = 5.75}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' State0 rectangle from x 6 to 9 and y 5 to 6.5 with default style, covering the gap in
        ' the line at x 7.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 5, .Width = 3, .Height = 1.5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' State1 contact: the slant starts at (-8, 4.5), 0.5 further right than in State0, and the
        ' second segment runs along y 5 to (-7.5, 5), the top of the lower wire piece. At y 5 the
        ' slant is at x -8 + 0.5 / 4 = -7.875, within -8.1 to -7.5, so the two segments cross and
        ' the contact lines touch the lower piece.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = 4.5, .X2 = -7.5, .Y2 = 6.5},
            New clsDrawInfoXYWHR() With {.X1 = -8.1, .Y1 = 5, .X2 = -7.5, .Y2 = 5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' Same rectangle as in State0 but with black and CCGold, so State1 differs from State0
        ' both in the contact and in this style.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 5, .Width = 3, .Height = 1.5}},
                                         .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                         .StyleShape = New clsStyleShape()})

        ' State2 repeats the State1 contact lines exactly; only the rectangle below differs.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = 4.5, .X2 = -7.5, .Y2 = 6.5},
            New clsDrawInfoXYWHR() With {.X1 = -8.1, .Y1 = 5, .X2 = -7.5, .Y2 = 5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' Default style as in State0, so State2 combines the State1 contact with the State0
        ' rectangle.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 5, .Width = 3, .Height = 1.5}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' State3 repeats the State0 contact lines exactly.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = -8.5, .Y1 = 4.5, .X2 = -7.5, .Y2 = 6.5},
            New clsDrawInfoXYWHR() With {.X1 = -7.75, .Y1 = 5.75, .X2 = -7.9, .Y2 = 5.75}},
                                         .StyleColor = New clsStyleColor(),
                                         .StyleShape = New clsStyleShape()})

        ' CCGold as in State1, so State3 combines the State0 contact with the State1 rectangle.
        ' Together the four states cover every pairing of the two contact forms with the two
        ' rectangle styles.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 5, .Width = 3, .Height = 1.5}},
                                         .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                         .StyleShape = New clsStyleShape()})

    End Sub


End Module
