' Builds the drawing descriptions for a family of coil and contact symbols by appending
' clsDrawInfo entries to the DrawInfo collection of a given clsObject; nothing here draws. Each
' entry pairs a state tag, a primitive kind (rectangle or line), one or more clsDrawInfoXYWHR
' coordinate records, and freshly constructed color and shape styles. Every coil method except the
' interlock shares a 5 by 2.4 body rectangle centred on the origin, repeated once per numbered
' state with a different color constructor. Those coils also add vertical leads from y = ±5 to the
' body edges and, in most variants, a marker box or pattern to the left between x = -5 and -2.5.
' Contact methods draw fixed terminal stubs tagged Always plus blade pieces tagged with numbered
' states. Every coordinate in the module lies within -5 to 5 on both axes, so all symbols share
' one 10 by 10 local frame centred on (0, 0).
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Emits the plainest coil: two body rectangles (State0 and State1) plus one Always entry
    ''' holding both leads. The rectangle's edges come from X1 + Width and Y1 + Height, so X1 = -2.5
    ''' with Width 5 spans x -2.5 to 2.5, and Y1 = -1.2 with Height 2.4 spans y -1.2 to 1.2. Nothing
    ''' here clears obj.DrawInfo first, so these entries are added alongside any already present.
    ''' Passing Nothing for obj fails with a NullReferenceException on the first DrawInfo access.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilStandard(obj As clsObject)
        ' The State0 body starts from a default clsStyleColor and applies WithBlackTransparent;
        ' the State1 body repeats the same geometry with the two-argument constructor
        ' (Color.Black, CCGold). The two states therefore differ only in color, and editing one
        ' rectangle's coordinates without the other would make them differ in shape as well.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' Same X1, Y1, Width and Height as the State0 body; only StyleColor changes.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' Line records use X2/Y2 end points rather than Width/Height. The top lead runs along x =
        ' 0 from y -5 to -1.2, and the bottom lead from 1.2 to 5, so each ends exactly on the
        ' body's top or bottom edge at ±1.2. Both segments sit in one entry and share one style.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Standard coil body and leads plus a marker box to the left holding a chevron. Entry order is
    ''' body State0, body State1, marker box, then lines, matching the other coil methods.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilLatchedMechanical(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' Marker box: X1 = -5 with Width 2.5 spans x -5 to -2.5, so its right edge coincides with
        ' the body's left edge at -2.5. Height matches the body (y -1.2 to 1.2). It is tagged
        ' Always and styled with WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 2.5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' The first two records are the usual leads. The last two start at (-5, 0), the middle of
        ' the marker box's left edge, and end at (-2.5, 1.2) and (-2.5, -1.2), the box's
        ' right-hand corners, forming a chevron that opens to the right and fills the box.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -2.5, .Y2 = 1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -2.5, .Y2 = -1.2}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Uses four numbered states instead of two. State0 and State2 get the transparent body style,
    ''' State1 and State3 the Black/CCGold style, all with identical geometry. The lead layout also
    ''' differs from the standard coil: two top leads sit at x = -1.5 and x = 1.5, while the single
    ''' bottom lead stays at x = 0.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilLatchedMagnetic1(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' State2 repeats the State0 style, and State3 (next) repeats the State1 style, so within
        ' this symbol the even states share one appearance and the odd states the other.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' Marker box at x -5 to -2.5, the same as the latched mechanical coil's.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 2.5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' The first three records are leads: top leads at x = ±1.5 from y -5 to -1.2, and the
        ' bottom lead at x = 0 from 1.2 to 5. The last three form one connected step inside the
        ' marker box: (-4.5, 0.75) to (-4, 0.75), a slanted riser down to (-3.5, -0.75), then on
        ' to (-3, -0.75). Since 0.75 < 1.2, the step stays within the box's height.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -5, .X2 = -1.5, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -5, .X2 = 1.5, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 0.75, .X2 = -4, .Y2 = 0.75},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.75, .X2 = -3.5, .Y2 = -0.75},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -0.75, .X2 = -3, .Y2 = -0.75}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Identical to the first magnetic latched coil (four state-tagged bodies, marker box, split
    ''' top leads) except for the marker content, which is a single diagonal rather than a step.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilLatchedMagnetic2(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' The State2/State3 pair again mirrors the State0/State1 styles.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 2.5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' The first three records are the same split top leads and centred bottom lead as the
        ' first magnetic variant. The fourth runs corner to corner across the marker box, from
        ' (-5, 1.2) to (-2.5, -1.2).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -5, .X2 = -1.5, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -5, .X2 = 1.5, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.2, .X2 = -2.5, .Y2 = -1.2}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Standard two-state coil with a marker box crossed by an X.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilOnDelay(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 2.5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' After the two centred leads, two diagonals join opposite corners of the marker box: (-5,
        ' -1.2) to (-2.5, 1.2) and (-5, 1.2) to (-2.5, -1.2). They cross at the box centre, x = -5
        ' + 2.5/2 = -3.75, y = 0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .X2 = -2.5, .Y2 = 1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.2, .X2 = -2.5, .Y2 = -1.2}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Standard two-state coil whose marker box has no interior lines. It is distinguished from the
    ''' on-delay box only by its style.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilOffDelay(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' Same marker box geometry as the other coils, but styled WithBlack rather than
        ' WithBlackTransparent. This style choice is the only thing in the box that separates this
        ' symbol from the others.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 2.5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlack(),
                                               .StyleShape = New clsStyleShape()})
        ' Only the two centred leads; no marker lines are added.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Splits the marker area into two narrower boxes, each Width 1.3, instead of one 2.5-wide box.
    ''' An X is drawn across the left box only.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilOnOffDelay(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' Left box: x -5 to -3.7 (−5 + 1.3), full body height, transparent style like the on-delay
        ' marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 1.3, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' Right box: x -3.7 to -2.4 (−3.7 + 1.3), sharing the x = -3.7 edge with the left box. It
        ' is styled WithBlack, like the off-delay marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -1.2, .Width = 1.3, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlack(),
                                               .StyleShape = New clsStyleShape()})
        ' The crossing diagonals span only the left box, (-5, ±1.2) to (-3.7, ∓1.2), and meet at x
        ' = -5 + 1.3/2 = -4.35, y = 0. If the box widths change, these X2 values must follow the
        ' new -3.7 edge.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .X2 = -3.7, .Y2 = 1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.2, .X2 = -3.7, .Y2 = -1.2}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Three numbered states: State0 uses the transparent body style, and State1 and State2 both
    ''' use the Black/CCGold style, so two of the three states look identical. A square-wave pattern
    ''' fills the marker box.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilIntermittent(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        ' The State2 body copies State1's style exactly, not State0's.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.2, .Width = 5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2, .Width = 2.5, .Height = 2.4}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
        ' After the two centred leads, five segments trace a connected square pulse: (-4.5, 0.75)
        ' to (-4, 0.75), down to (-4, -0.75), across to (-3.5, -0.75), up to (-3.5, 0.75), and on
        ' to (-3, 0.75). Unlike the first magnetic coil's step, the risers here are vertical
        ' because X1 equals X2 on them.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.2},
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.2, .X2 = 0, .Y2 = 5},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 0.75, .X2 = -4, .Y2 = 0.75},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.75, .X2 = -4, .Y2 = -0.75},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.75, .X2 = -3.5, .Y2 = -0.75},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -0.75, .X2 = -3.5, .Y2 = 0.75},
                                                                                           New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 0.75, .X2 = -3, .Y2 = 0.75}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Adds a single Always line entry, with no rectangle and no numbered state, so this symbol's
    ''' appearance carries no state-dependent part. It is also the only line entry in the module
    ''' styled with WithBlackTransparent; the others use a default clsStyleColor.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_CoilMecInterlock(obj As clsObject)
        ' The first four records are 0.5-long dashes along y = 0: -2 to -1.5, -1 to -0.5, 0.5 to
        ' 1, and 1.5 to 2. The last three close a triangle with corners at (-0.75, -0.75), (0.75,
        ' -0.75) and (0, 0.75). At y = 0 the triangle's sides are halfway between base and apex,
        ' at x = ±0.375, which falls inside the dash-free gap from -0.5 to 0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0, .X2 = -1.5, .Y2 = 0},
                        New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0, .X2 = -0.5, .Y2 = 0},
                        New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1.0, .Y2 = 0},
                        New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0, .X2 = 2.0, .Y2 = 0},
                        New clsDrawInfoXYWHR With {.X1 = -0.75, .Y1 = -0.75, .X2 = 0.75, .Y2 = -0.75},
                        New clsDrawInfoXYWHR With {.X1 = 0.75, .Y1 = -0.75, .X2 = 0, .Y2 = 0.75},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0.75, .X2 = -0.75, .Y2 = -0.75}
                    },
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Contact with fixed stubs and a blade that changes between State0 and State1. The Always
    ''' stubs run along x = 0 from -5 to -2.5 and from 2.5 to 5. Both blade variants end at (0,
    ''' 2.5), the top of the lower stub, so that point acts as the shared pivot.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNO(obj As clsObject)
        ' State0 blade: from (-2.5, -3) down to the pivot (0, 2.5), leaning left away from the
        ' upper stub. Its upper end at y = -3 reaches 0.5 beyond the stub end at -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
        ' State1 replaces the blade with a steeper one from (-0.5, -3) to the pivot. It also adds
        ' a short horizontal tick from (-0.6, -2.5) to (0, -2.5) that meets the upper stub's end,
        ' so this state carries two segments where State0 has one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Here the blade is tagged Always and does not move. The only state-dependent piece is a
    ''' horizontal bar in State0, and no entry in this method is tagged State1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNC(obj As clsObject)
        ' The bar runs from the upper stub's end (0, -2.5) to (2.5, -2.5), reaching the x where
        ' the blade's upper end lies.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
        ' Holds the upper stub (x = 0, y -5 to -2.5), the blade from (2.5, -3) to (0, 2.5) leaning
        ' right, and the lower stub (x = 0, y 2.5 to 5). Its three records cover everything except
        ' the State0 bar.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Three terminals: upper-left at x = -2.5, upper-right at x = 2.5, and a common lower terminal
    ''' at x = 0. The blade pivots at (0, 2.5) and leans toward the left terminal in State0 and
    ''' toward the right one in State1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactChangeover(obj As clsObject)
        ' State0 blade: (-2.25, -3) to (0, 2.5), ending 0.25 inside the left terminal's x of -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
        ' State1 mirrors State0 about x = 0: the blade runs from (2.25, -3) to the pivot. A tick
        ' from 1.9 to 2.5 at y = -2.5 mirrors the always-present left tick from -2.5 to -1.9.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
        ' Fixed parts: the left stub (x = -2.5, y -5 to -2.5) with its 0.6-long tick toward the
        ' centre, the right stub (x = 2.5, y -5 to -2.5), and the common lower stub (x = 0, y 2.5
        ' to 5). The right stub gets its tick only in State1, so the two upper terminals are not
        ' drawn symmetrically in State0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Line,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
                                               .StyleColor = New clsStyleColor(),
                                               .StyleShape = New clsStyleShape()})
    End Sub
End Module
