' Builds the drawing descriptors for terminal-strip symbols by appending clsDrawInfo entries to a
' clsObject's DrawInfo list: two grounding bars, with five and ten clamp cells, plus stacked
' outgoing and incoming line terminals with one to five cells. Each routine adds to obj.DrawInfo
' with Add and never removes entries itself, so calling one twice on the same object leaves each
' of its own shapes in the list twice, and a Nothing obj fails on the first obj.DrawInfo access.
' All coordinates are fixed local values around the origin, every entry uses State Always, and
' screw heads come from SetDrawInfo_Mounting_ScrewCompact called at the centre of each clamp cell.
' The outgoing and incoming terminals share one cell layout and differ only in the rectangle
' colour, the edge that carries the direction marker and the sign of the screw's 0.5 X offset.
Partial Module mdl_DataDrawInfo_Mounting


    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Fundamenterde hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_GroundingTerminal5(ByVal obj As clsObject)

        '##############################################
        '#DrawInfo Part 1: Grundkörper des Objekts #
        '##############################################

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -20.5, .Y1 = -3, .Width = 8, .Height = 6},
                      New clsDrawInfoXYWHR With {.X1 = -12.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 12.5, .Y1 = -3, .Width = 8, .Height = 6}},
                      .StyleColor = New clsStyleColor(Color.Black, CCGold),
                      .StyleShape = New clsStyleShape})

        ' The rectangle entry above builds a bar from X -20.5 to 20.5, 41 units long: an 8x6 end
        ' block, five 5x5 clamp cells from -12.5 to 12.5, then a second 8x6 end block. The end
        ' blocks span Y -3..3 and so stand 0.5 beyond the cells, which span Y -2.5..2.5. Each
        ' circle here is centred on an end block, -20.5 + 8 / 2 = -16.5 and mirrored to +16.5, and
        ' its diameter of 5 leaves 0.5 clearance to the block's top and bottom edges.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Circle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -16.5, .Y1 = 0, .RadiusX = 2.5},
                      New clsDrawInfoXYWHR With {.X1 = 16.5, .Y1 = 0, .RadiusX = 2.5}},
                      .StyleColor = New clsStyleColor(Color.Black, CCSilver),
                      .StyleShape = New clsStyleShape})

        ' A six-point loop centred on the left circle at (-16.5, 0), reaching X -18.75..-14.25
        ' (±2.25) and Y ±2, so every vertex lies inside the radius-2.5 circle. The points run
        ' around the outline in order; swapping two of them would make the loop cross itself.
        ' FromArgb with alpha 255 gives an opaque light grey.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                          .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                          New clsDrawInfoXYWHR With {.X1 = -18.75, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = -17.6, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = -15.4, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = -14.25, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = -15.4, .Y1 = 2},
                          New clsDrawInfoXYWHR With {.X1 = -17.6, .Y1 = 2}},
                          .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 217, 217, 217)),
                          .StyleShape = New clsStyleShape})

        ' Mirror image of the previous loop across X = 0, with every X negated, centred on the
        ' right circle at 16.5. Changing the size of one loop means changing both lists the same
        ' way to keep the bar symmetric.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                          .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                          New clsDrawInfoXYWHR With {.X1 = 18.75, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = 17.6, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = 15.4, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = 14.25, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = 15.4, .Y1 = 2},
                          New clsDrawInfoXYWHR With {.X1 = 17.6, .Y1 = 2}},
                          .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 217, 217, 217)),
                          .StyleShape = New clsStyleShape})

        ' One screw per clamp cell, each passed the centre of its cell: the cell from -12.5 to
        ' -7.5 centres at X -10, and the others follow at a pitch of 5 up to 10. The calls are not
        ' in X order, which only changes where each screw's entries land in obj.DrawInfo.
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 0)
        ' Centre of the leftmost clamp cell, -12.5 + 2.5 = -10.
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, 0)
        ' Centre of the middle cell, which straddles the origin from -2.5 to 2.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 0)
        ' Centre of the rightmost clamp cell, 7.5 + 2.5 = 10, next to the right end block at 12.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 10, 0)

    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Fundamenterde hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_GroundingTerminal10(ByVal obj As clsObject)

        ' Same construction as the five-cell bar, widened to ten 5x5 cells from X -25 to 25, with
        ' 8x6 end blocks at -33..-25 and 25..33, 66 units overall. Every X outside the cells moves
        ' outward by 12.5 compared with the five-cell bar, for example -20.5 - 12.5 = -33.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -33, .Y1 = -3, .Width = 8, .Height = 6},
                      New clsDrawInfoXYWHR With {.X1 = -25, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 15, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 20, .Y1 = -2.5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = 25, .Y1 = -3, .Width = 8, .Height = 6}},
                      .StyleColor = New clsStyleColor(Color.Black, CCGold),
                      .StyleShape = New clsStyleShape})

        ' End circles at ±29, the centre of each end block (-33 + 8 / 2 = -29); they keep the
        ' radius of 2.5 used on the five-cell bar.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Circle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -29, .Y1 = 0, .RadiusX = 2.5},
                      New clsDrawInfoXYWHR With {.X1 = 29, .Y1 = 0, .RadiusX = 2.5}},
                      .StyleColor = New clsStyleColor(Color.Black, CCSilver),
                      .StyleShape = New clsStyleShape})

        ' Same hexagon shape as on the five-cell bar, shifted by -12.5 to sit on the left circle
        ' at -29, for example -18.75 - 12.5 = -31.25. Its half-width stays 2.25 and its
        ' half-height 2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                          .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                          New clsDrawInfoXYWHR With {.X1 = -31.25, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = -30.1, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = -27.9, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = -26.75, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = -27.9, .Y1 = 2},
                          New clsDrawInfoXYWHR With {.X1 = -30.1, .Y1 = 2}},
                          .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 217, 217, 217)),
                          .StyleShape = New clsStyleShape})

        ' Mirror of the left hexagon across X = 0, centred on the right circle at 29.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                          .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                          New clsDrawInfoXYWHR With {.X1 = 31.25, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = 30.1, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = 27.9, .Y1 = -2},
                          New clsDrawInfoXYWHR With {.X1 = 26.75, .Y1 = 0},
                          New clsDrawInfoXYWHR With {.X1 = 27.9, .Y1 = 2},
                          New clsDrawInfoXYWHR With {.X1 = 30.1, .Y1 = 2}},
                          .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 217, 217, 217)),
                          .StyleShape = New clsStyleShape})

        ' Ten screws at the ten cell centres, from -25 + 2.5 = -22.5 up to 22.5 at a pitch of 5;
        ' this list must stay one call per rectangle cell between the end blocks.
        SetDrawInfo_Mounting_ScrewCompact(obj, -22.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, -17.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, -12.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 0)
        ' First screw right of the origin, centred in the cell from 0 to 5; this bar has a cell
        ' boundary on X = 0 instead of a cell centred there.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, 12.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, 17.5, 0)
        ' Last cell centre, 20 + 2.5 = 22.5, next to the right end block at 25.
        SetDrawInfo_Mounting_ScrewCompact(obj, 22.5, 0)

    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineOutgoing1T(ByVal obj As clsObject)

        ' One 5x5 clamp cell centred on the origin, X and Y from -2.5 to 2.5. The multi-cell
        ' versions stack n such cells along Y starting at Y1 = -2.5 * n, so the stack stays
        ' centred; for n = 3 it starts at -7.5 and ends at 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .Width = 5, .Height = 5}},
                      .StyleColor = New clsStyleColor(Color.Black, Color.RoyalBlue),
                      .StyleShape = New clsStyleShape})

        ' The screw sits 0.5 right of the cell centre, on the side away from the marker on the
        ' left edge. The incoming versions use -0.5 because their marker sits on the right edge.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 0)

        ' Three points forming a wedge: its base lies on the cell's left edge at X -2.5, Y -1..1,
        ' and its apex is 1 unit inside at (-1.5, 0), so it points in +X at the height of the
        ' screw. It uses a clsStyleColor built without arguments, unlike the coloured cell
        ' rectangles.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineOutgoing2T(ByVal obj As clsObject)

        ' Two cells stacked along Y, -5..0 and 0..5, with centres at Y -2.5 and 2.5. The screw and
        ' marker entries below all use these two centres, so moving a cell means moving its screw
        ' and marker as well.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .Width = 5, .Height = 5}},
                      .StyleColor = New clsStyleColor(Color.Black, Color.RoyalBlue),
                      .StyleShape = New clsStyleShape})

        ' Upper cell's screw at the shared +0.5 X offset and that cell's centre Y.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, -2.5)
        ' Lower cell's screw, mirrored about Y = 0 from the upper one.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 2.5)

        ' Marker for the upper cell: base from Y -3.5 to -1.5 on the left edge, apex at (-1.5,
        ' -2.5), which is the single-cell marker moved down by 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -2.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

        ' Marker for the lower cell, the same wedge moved to Y 2.5, with its base spanning
        ' 1.5..3.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 3.5}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineOutgoing3T(ByVal obj As clsObject)

        ' Three cells covering Y -7.5..7.5 with centres at -5, 0 and 5. The middle cell has
        ' exactly the coordinates of the single-cell terminal.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .Width = 5, .Height = 5}},
                    .StyleColor = New clsStyleColor(Color.Black, Color.RoyalBlue),
                    .StyleShape = New clsStyleShape})

        ' One screw per cell at the cell centres -5, 0 and 5, all at X 0.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, -5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 5)

        ' Marker for the top cell, spanning its centre ±1 (Y -6..-4) with the apex at (-1.5, -5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -6},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -4}},
                    .StyleColor = New clsStyleColor,
                    .StyleShape = New clsStyleShape})

        ' Marker for the middle cell, identical to the single-cell outgoing marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

        ' Marker for the bottom cell, Y 4..6 around the centre at 5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 4},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6}},
                    .StyleColor = New clsStyleColor,
                    .StyleShape = New clsStyleShape})
    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineOutgoing4T(ByVal obj As clsObject)
        ' Four cells covering Y -10..10 with centres at -7.5, -2.5, 2.5 and 7.5. With an even
        ' count no cell is centred on Y = 0; the two middle cells meet there.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .Width = 5, .Height = 5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .Width = 5, .Height = 5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .Width = 5, .Height = 5}},
                    .StyleColor = New clsStyleColor(Color.Black, Color.RoyalBlue),
                    .StyleShape = New clsStyleShape})

        ' Screws at the four cell centres, each 5 from the next, all offset +0.5 in X.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, -7.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, -2.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 2.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 7.5)

        ' Top marker: cell centre -7.5 ±1 for the base, apex 1 unit inside the left edge.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -8.5},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -7.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -6.5}},
                    .StyleColor = New clsStyleColor,
                    .StyleShape = New clsStyleShape})

        ' Second marker, the same wedge around Y -2.5, as on the first cell of the two-cell
        ' terminal.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5}},
                    .StyleColor = New clsStyleColor,
                    .StyleShape = New clsStyleShape})

        ' Third marker, around Y 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 3.5}},
                    .StyleColor = New clsStyleColor,
                    .StyleShape = New clsStyleShape})


        ' Bottom marker, around Y 7.5, with its base spanning 6.5..8.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6.5},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 7.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8.5}},
                    .StyleColor = New clsStyleColor,
                    .StyleShape = New clsStyleShape})
    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineOutgoing5T(ByVal obj As clsObject)
        ' Five cells covering Y -12.5..12.5, 25 units tall, with centres at -10, -5, 0, 5 and 10;
        ' here too the middle cell matches the single-cell terminal.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -12.5, .Width = 5, .Height = 5},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 5},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .Width = 5, .Height = 5},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .Width = 5, .Height = 5},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .Width = 5, .Height = 5}},
            .StyleColor = New clsStyleColor(Color.Black, Color.RoyalBlue),
            .StyleShape = New clsStyleShape})

        ' Five screws at the cell centres, top to bottom, all at X 0.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, -10)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, -5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 0)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0.5, 10)

        ' Top marker, base Y -11..-9 around the centre -10, apex at (-1.5, -10).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -11},
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -10},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -9}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})

        ' Second marker around Y -5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -6},
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -5},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -4}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})

        ' Middle marker around Y 0, the same as the single-cell version.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1},
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})

        ' Fourth marker around Y 5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 4},
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 5},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})

        ' Bottom marker around Y 10; each of the five markers spans its cell's centre ±1 and
        ' follows the cell order above.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 9},
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 10},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 11}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineIncoming1T(ByVal obj As clsObject)

        ' Same 5x5 cell centred on the origin as the single outgoing terminal, filled ForestGreen
        ' where the outgoing version uses RoyalBlue.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .Width = 5, .Height = 5}},
                      .StyleColor = New clsStyleColor(Color.Black, Color.ForestGreen),
                      .StyleShape = New clsStyleShape})

        ' The screw sits 0.5 left of centre, opposite the outgoing terminal's +0.5, so it stays on
        ' the side away from this variant's right-edge marker.
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5, 0)

        ' Wedge with its apex on the right edge at (2.5, 0) and its base 1 unit inside at X 1.5, Y
        ' -1..1. It points in +X just like the outgoing marker, but sits on the opposite edge of
        ' the cell.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -1},
                      New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 0},
                      New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 1}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

    End Sub

    '****************************************************************************************************
    '*Diese Prozedur wird die DrawInfo's zur Leitung hinzufügen
    '****************************************************************************************************
    Public Sub SetDrawInfo_Mounting_PowerLineIncoming2T(ByVal obj As clsObject)

        ' Two green cells with the same Y layout as the two-cell outgoing terminal, centres at
        ' -2.5 and 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .Width = 5, .Height = 5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .Width = 5, .Height = 5}},
                      .StyleColor = New clsStyleColor(Color.Black, Color.ForestGreen),
                      .StyleShape = New clsStyleShape})

        ' Upper cell's screw at the incoming X offset of -0.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5, -2.5)
        ' Lower cell's screw, mirrored about Y = 0.
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5, 2.5)

        ' Upper marker: apex on the right edge at (2.5, -2.5), base at X 1.5 spanning Y
        ' -3.5..-1.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -3.5},
                      New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -2.5},
                      New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -1.5}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

        ' Lower marker, the same wedge moved to Y 2.5, with its base spanning Y 1.5..3.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                      .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                      New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 1.5},
                      New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5},
                      New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 3.5}},
                      .StyleColor = New clsStyleColor,
                      .StyleShape = New clsStyleShape})

    End Sub

End Module
