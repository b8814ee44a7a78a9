' Builds wiring-diagram symbols by appending drawing entries to the DrawInfo list of the clsObject
' passed in; nothing is returned. Each Sub works on its own and creates clsDrawInfo entries, each
' holding a primitive kind (LineStrip, Line or Circle), a State tag (Always, State0 or State1) and
' a list of clsDrawInfoXYWHR point records in a local frame around the origin, with all
' coordinates within ±7.5. No Sub reads or clears DrawInfo. Calling one twice on the same object,
' or calling several on it, leaves all their entries side by side in the list. Every entry gets
' its own newly created clsStyleColor and clsStyleShape, so changing one entry's style never
' touches another. A Nothing argument fails with a NullReferenceException on the first
' obj.DrawInfo access.
Partial Module mdl_DataDrawInfo_Wiring


#Region "ggf überlöschen"

    ''' <summary>
    ''' Five stacked outgoing markers, one row each at Y = -5, -2.5, 0, 2.5 and 5. Each row is a
    ''' lead from X=0 to X=2.5, followed by a closed arrow-shaped pentagon whose tip points to +X at
    ''' X=7.5. Each pentagon spans the row's Y ±1.2, which is 2.4 tall. Rows are 2.5 apart, so
    ''' neighbours keep a 0.1 gap: the row at -5 reaches -3.8, and the row at -2.5 starts at -3.7.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineOutgoing5T(ByVal obj As clsObject)
        ' Point order for every row: the lead ends at the back edge (2.5, y), then goes down to
        ' y-1.2, along to the shoulder at X=5, out to the tip (7.5, y), back to y+1.2, and down to
        ' (2.5, y) again. The back edge is therefore stroked in two halves, and the outline closes
        ' on the point where the lead joined it; dropping the eighth point would leave the upper
        ' half of the back edge open.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -6.2},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -6.2},
                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -3.8},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3.8},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Same outline moved to row Y = -2.5; every Y in the list is the row value plus 0, -1.2 or
        ' +1.2, e.g. -2.5 - 1.2 = -3.7.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3.7},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -3.7},
                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -1.3},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.3},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -2.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Centre row at Y = 0, symmetric about the X axis with corners at ±1.2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 0}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 2.5, spanning 1.3 to 3.7; it mirrors the row at -2.5 across the X axis.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.3},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 1.3},
                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 3.7},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 3.7},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Outermost row Y = 5, reaching 6.2, the largest Y used by this marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 3.8},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 3.8},
                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 5},
                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 6.2},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 6.2},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub

    ''' <summary>
    ''' Single incoming marker placed on the -X side of the origin. The lead runs from the origin to
    ''' X=-2.5, where the pentagon's tip sits, and the flat back edge lies at X=-7.5. The arrow
    ''' still points toward +X, like the outgoing marker, but now it points at the origin instead of
    ''' away from it.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineIncoming1T(ByVal obj As clsObject)
        ' Seven points are enough because the outline starts and ends at the tip (-2.5, y), which
        ' is also the lead's end. Vertex order is tip, lower shoulder (-5, y-1.2), lower back
        ' corner (-7.5, y-1.2), upper back corner, upper shoulder, and tip again. The shoulders
        ' sit at the back edge's Y, so the rear half is a rectangle and only the front half
        ' tapers.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub

    ''' <summary>
    ''' Two rows at Y = -1 and Y = 1.5, 2.5 apart like every multi-row marker in this module. The
    ''' pair is centred on Y = 0.25 rather than on the origin, and the four-row variant below uses
    ''' the same offset row pattern.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineIncoming2T(ByVal obj As clsObject)
        ' Row Y = -1; its outline spans Y -2.2 to 0.2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 1.5; its outline starts at 0.3, which leaves a 0.1 gap to the previous row's top
        ' at 0.2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.7},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 2.7},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub

    ''' <summary>
    ''' Three rows centred on the origin at Y = -2.5, 0 and 2.5. The middle entry has the same point
    ''' list as the one in SetDrawInfo_Wiring_PowerLineIncoming1T, so the one-row and three-row
    ''' markers share their centre row position.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineIncoming3T(ByVal obj As clsObject)
        ' Row Y = -2.5, outline from -3.7 to -1.3.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3.7},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -3.7},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.3},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.3},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Centre row, identical to the one-row marker's only entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 2.5, outline from 1.3 to 3.7, mirroring the first row.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 3.7},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.7},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub

    ''' <summary>
    ''' Four rows at Y = -3.5, -1, 1.5 and 4. These are the two rows of
    ''' SetDrawInfo_Wiring_PowerLineIncoming2T plus one further row 2.5 out on each side, so this
    ''' set is also centred on Y = 0.25. The outer outlines span -4.7 to -2.3 and 2.8 to 5.2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineIncoming4T(ByVal obj As clsObject)
        ' Row Y = -3.5; its top at -2.3 is 0.1 below the next row's bottom at -2.2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -4.7},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -4.7},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2.3},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.3},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = -1, the same point list as the first row of the two-row marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 1.5, the same point list as the second row of the two-row marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.7},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 2.7},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 4, the largest row offset among the one- to four-row incoming markers.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 4},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 4},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 2.8},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.8},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 4}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub

    ''' <summary>
    ''' Five rows at Y = -5, -2.5, 0, 2.5 and 5, the same row values as
    ''' SetDrawInfo_Wiring_PowerLineOutgoing5T. An incoming and an outgoing five-row marker
    ''' therefore have matching row heights, with their arrows pointing the same way (+X). The outer
    ''' outlines reach ±6.2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineIncoming5T(ByVal obj As clsObject)
        ' Row Y = -5, outline from -6.2 to -3.8.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -6.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -6.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -3.8},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3.8},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = -2.5, identical to the first row of the three-row marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3.7},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -3.7},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.3},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.3},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Centre row, identical to the one-row marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.2},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 2.5, identical to the last row of the three-row marker.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.3},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 3.7},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.7},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Row Y = 5, outline from 3.8 to 6.2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.8},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 3.8},
                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 6.2},
                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 6.2},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5}
                                    },
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub
#End Region





    ''' <summary>
    ''' Outlet symbol made of a radius-2.5 ring with a State0 and a State1 variant, three small dots
    ''' inside it, and three leads. The leads stop at distance 2.5 from the origin, at (0, ±2.5) and
    ''' (2.5, 0). That is exactly where a radius-2.5 circle centred on the origin passes, so
    ''' changing RadiusX without moving the lead ends opens a gap or makes an overlap.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ConnectionEleOutlet(ByVal obj As clsObject)
        ' State0 ring takes its colours from WithBlackTransparent. Only RadiusX is assigned here,
        ' so the centre is whatever X1 and Y1 a new clsDrawInfoXYWHR starts with.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.RadiusX = 2.5}},
            .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

        ' State1 ring has the same geometry and differs only in its colour pair, built from
        ' Color.Black and mdl_const.CCWhite. Keeping both state entries geometrically identical
        ' means the symbol changes only its colours between states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.RadiusX = 2.5}},
            .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCWhite), .StyleShape = New clsStyleShape})

        ' One Circle entry carries three point records, so a single entry yields three dots of
        ' radius 0.5. They sit at (0,-1.5), (1.5,0) and (0,1.5), each 1.5 from the centre, so each
        ' reaches 2.0 and stays 0.5 inside the ring. There is no dot on the -X side, matching the
        ' missing lead there.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .RadiusX = 0.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0, .RadiusX = 0.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.5, .RadiusX = 0.5}},
            .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})

        ' In Line entries each record is one segment from (X1,Y1) to (X2,Y2). These three segments
        ' are leads from the ring out to Y = -5, Y = 5 and X = 5, the same ±5 reach as the switch
        ' leads.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                                                            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 0, .X2 = 5, .Y2 = 0}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub


    ''' <summary>
    ''' On-off switch with a single blade pivoting at (0, 2.5), the inner end of the +Y lead. The
    ''' blade has a State0 entry and a State1 entry, while both leads are tagged Always and stay the
    ''' same in either state.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchSPST(ByVal obj As clsObject)
        ' State0 blade runs from the pivot to (-2.5, -3). At Y=-2.5 it lies at X = -2.5 +
        ' 2.5·0.5/5.5 ≈ -2.27, about 2.27 left of the -Y lead's end at (0, -2.5), which draws the
        ' open gap.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' State1 blade is nearly vertical, from (-0.5, -3) to the pivot. At Y=-2.5 it sits at X ≈
        ' -0.45. The short bar along Y=-2.5 from X=-0.6 to 0 crosses it there and joins the blade
        ' to the lead end. The bar must keep covering that X for the blade to appear connected.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Fixed leads on the Y axis from ±5 to ±2.5. Both blade variants start at (0, 2.5), so
        ' moving this lead also means moving the pivot in the State0 and State1 entries.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub


    ''' <summary>
    ''' Two-pole version: two blades like the single-pole one, pivoting at (-2.5, 2.5) and (2.5,
    ''' 2.5), joined by a dashed line along Y=0. Each state entry holds both blades and their dashes
    ''' together, so in this symbol the two poles always change state as a pair.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchDPST(ByVal obj As clsObject)
        ' State0 blades run to (-5,-3) and (0,-3). At Y=0 they lie at X ≈ -3.64 and X ≈ 1.36
        ' (start + 2.5·3/5.5). The five dashes, each 0.5 long with 0.5 gaps, run from -3.4 to 1.1,
        ' so they fit between the blades without touching either one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                                                             New clsDrawInfoXYWHR With {.X1 = -3.4, .Y1 = 0, .X2 = -2.9, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = -2.4, .Y1 = 0, .X2 = -1.9, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = -1.4, .Y1 = 0, .X2 = -0.9, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = -0.4, .Y1 = 0, .X2 = 0.1, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = 0, .X2 = 1.1, .Y2 = 0}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' State1 blades are nearly vertical, from (-3,-3) and (2,-3), and cross Y=0 at about -2.73
        ' and 2.27. The dashes shift accordingly to run from -2.5 to 2. The bars on Y=-2.5
        ' (-3.1..-2.5 and 1.9..2.5) cover the blades' X there, about -2.95 and 2.05, and end on
        ' the inner tips of the -Y leads.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.1, .Y1 = -2.5, .X2 = -2.5, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .X2 = -2, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .X2 = -1, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .X2 = 0, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1, .Y2 = 0},
                                                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0, .X2 = 2, .Y2 = 0}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Four fixed leads, a -Y and a +Y pair at X=-2.5 and at X=2.5. Their inner ends at Y=±2.5
        ' are the pivots and the contact points used by both state entries.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                                                            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub


    ''' <summary>
    ''' Changeover switch. Its State0 and State1 blade entries are the same point lists as in
    ''' SetDrawInfo_Wiring_SwitchSPST; only the Always entry adds a second contact on the -X side. A
    ''' change to the blade in one of the two Subs therefore leaves the two symbols differing.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchSPDT(ByVal obj As clsObject)
        ' The blade crosses Y=-2.5 at X ≈ -2.27, which lies inside the second contact's bar (X -5
        ' to -2.1). So in this symbol the State0 blade meets the second contact instead of leaving
        ' the gap that the single-pole switch shows.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' State1 blade and bar meet the contact on the Y axis exactly as in the single-pole
        ' switch, and at X ≈ -0.45 the blade is well clear of the second contact's bar end at
        ' -2.1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The first two records are the single-pole leads. The last two form the second contact: a
        ' lead down X=-5 from -5 to -2.5, then a bar along Y=-2.5 to X=-2.1. That bar stops 2.1
        ' short of the first contact's end at (0,-2.5), so the two contacts never touch each
        ' other.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                                                            New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -2.5},
                                                            New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.5, .X2 = -2.1, .Y2 = -2.5}},
            .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    End Sub

End Module
