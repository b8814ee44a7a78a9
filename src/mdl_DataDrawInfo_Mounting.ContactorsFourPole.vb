' Builds state-dependent vector drawings by appending clsDrawInfo entries to the DrawInfo list of
' the clsObject passed in, for four-column modules 20 wide and single-column modules 5 wide. Every
' builder appends in the same order: housing fills and divider lines, an outline, terminal screws
' through SetDrawInfo_Mounting_ScrewCompact, and the stems shown in every state. Next come entries
' tagged State0 or State1 for the shapes that change between the two states, and last the label
' band. Contact kinds differ only in how their blades are tagged. A normally open contact leans
' its blade in State0 and bridges it with a bar in State1, while a normally closed contact keeps a
' blade tagged Always and adds a tick in State0. The builders share no state and never clear the
' list, so calling one twice on the same object duplicates every shape.
Partial Module mdl_DataDrawInfo_Mounting
#Region "ObjectColors"

#End Region

#Region "LoadDrawInfo"
    ''' <summary>
    ''' Poles 1 and 2 (x -7.5 and -2.5) are drawn normally open and poles 3 and 4 (x 2.5 and 7.5)
    ''' normally closed. obj and obj.DrawInfo must not be Nothing, or the first Add throws a
    ''' NullReferenceException. Entries are only appended, never removed, so a second call doubles
    ''' every shape.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod4P2NO2NC(ByVal obj As clsObject)
        ' The two back bands cover y -20 to -10 and 10 to 20, each 20 wide from x -10, so the
        ' housing spans x -10 to 10. They leave the middle free for the front panel added next.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .Width = 20, .Height = 10}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
          .StyleShape = New clsStyleShape()})
        ' The front panel fills y -10 to 10, so the three fills meet edge to edge over the full
        ' height of 40 without overlapping.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
          .StyleShape = New clsStyleShape()})
        ' The line at y -15 splits the top band into the screw rows at y -18 and -13, and y 15
        ' does the same for the bottom band. The line at y 10 marks the edge between the front
        ' panel and the bottom band. The color pair runs in the reverse order to the fill
        ' rectangles: lines color first, transparent second.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -15, .X2 = 10, .Y2 = -15},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .X2 = 10, .Y2 = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 15, .X2 = 10, .Y2 = 15}},
          .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
          .StyleShape = New clsStyleShape()})
        ' The outline covers the whole housing, x -10 to 10 and y -20 to 20, and is appended after
        ' the fills and dividers, so it comes later in the list than they do.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 40}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        ' Screws come in pairs mirrored about y 0. Only the leftmost column gets the extra pair at
        ' y ±13. That pair sits in the row between the divider at ±15 and the front panel edge at
        ' ±10.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 13)

        ' Each pole column gets one pair at y ±18. The columns sit at x -10 + 2.5 + 5k for k from
        ' 0 to 3, giving -7.5, -2.5, 2.5 and 7.5, the centers of four 5-wide slices of the
        ' housing. The stems, blades and ticks below use the same x values, so moving a pole means
        ' changing all of them.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)

        ' After this call the method has placed ten screws: the y ±13 pair on x -7.5 plus four
        ' pairs at y ±18.
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 18)

        ' These stems show in every state. The pair on x 0 runs from -4.5 to -3 and from -1 to
        ' 0.5, ending on the top and bottom edges of the indicator rectangle (y -3 to -1). Each
        ' pole has an upper stub from y 5 to 6 and a lower stub from 8 to 9, leaving a gap of 2
        ' that only a blade bridges. Poles 3 and 4 also get a blade tagged Always, from (x+1, 5.5)
        ' to (x, 8), which makes them the normally closed pair.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 8, .X2 = -7.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 5, .X2 = 7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 5.5, .X2 = 7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 8, .X2 = 7.5, .Y2 = 9}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The indicator rectangle, x -2 to 2 and y -3 to -1, is appended twice with identical
        ' geometry, once per state. State0 uses the black/transparent style, and State1 a black
        ' edge with a CCGold fill. Moving it means editing both entries.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCGold),
          .StyleShape = New clsStyleShape()})
        ' For poles 1 and 2 the State0 blade runs from (x-1, 5.5) to the top of the lower stub at
        ' (x, 8), staying clear of the upper stub's end at (x, 6). Poles 3 and 4 get a tick from
        ' (x, 6) to (x+1, 6). Their fixed blade crosses y 6 at x+0.8 (1 - 0.5/2.5 × 1), so the
        ' tick runs past it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 6, .X2 = 3.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6, .X2 = 8.5, .Y2 = 6}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' Only poles 1 and 2 have State1 lines. The blade top moves to x-0.5, and a bar from
        ' (x-0.5, 6) to (x, 6) joins it to the upper stub end. The blade crosses y 6 at x-0.4,
        ' inside that bar. Poles 3 and 4 get no State1 entry, so only their fixed blade shows.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 6, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 6, .X2 = -2.5, .Y2 = 6}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The label band spans the top of the front panel, y -10 to -5.5, and is always the last
        ' entry appended. It ends 1 above the stem starting at y -4.5, so the two never overlap.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 4.5}},
          .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
          .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Same housing, screws and indicator as the 2NO/2NC builder. All four poles are normally
    ''' open, drawn like its poles 1 and 2. The same append-only and non-null rules apply.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod4P4NO(ByVal obj As clsObject)
        ' The housing, divider and outline entries from here to the screws repeat the 2NO/2NC
        ' builder inline. A change to their geometry or colors has to be repeated in every builder
        ' in this module.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .Width = 20, .Height = 10}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
          .StyleShape = New clsStyleShape()})
        ' The dividers sit at y -15, 10 and 15, the boundaries of the screw rows and the front
        ' panel.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -15, .X2 = 10, .Y2 = -15},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .X2 = 10, .Y2 = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 15, .X2 = 10, .Y2 = 15}},
          .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 40}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        ' These are the same ten screw positions as the 2NO/2NC builder: the ±13 pair on x -7.5
        ' plus a ±18 pair on each pole column.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 13)

        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 18)

        ' Only stems and stubs are fixed here. Every blade depends on the state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 8, .X2 = -7.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 5, .X2 = 7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 8, .X2 = 7.5, .Y2 = 9}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The indicator pair has the same geometry and colors as in the other four-pole builders.
        ' Both states therefore draw a rectangle at x -2 to 2, y -3 to -1, differing only in fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCGold),
          .StyleShape = New clsStyleShape()})
        ' In State0 every blade leans 1 to the left and stays clear of its stub.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 5.5, .X2 = 7.5, .Y2 = 8}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' In State1 every blade leans only 0.5, and a bar at y 6 joins it to the stub end.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 6, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 6, .X2 = -2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 6, .X2 = 2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = 5.5, .X2 = 7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = 6, .X2 = 7.5, .Y2 = 6}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The label band at y -10 to -5.5 is again the last entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 4.5}},
          .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
          .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Same housing, screws and indicator as the 2NO/2NC builder. Poles 1 to 3 are normally open
    ''' and pole 4 (x 7.5) is normally closed. The same append-only and non-null rules apply.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod4P3NO1NC(ByVal obj As clsObject)
        ' The housing, dividers and outline match the 2NO/2NC builder entry for entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .Width = 20, .Height = 10}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -15, .X2 = 10, .Y2 = -15},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .X2 = 10, .Y2 = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 15, .X2 = 10, .Y2 = 15}},
          .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 40}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        ' Same ten screws as the other four-pole builders, in the same call order.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 13)

        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 18)

        ' Only pole 4 gets a fixed blade here, tilted from x+1 at y 5.5, as the normally closed
        ' contact.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 8, .X2 = -7.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 5, .X2 = 7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 5.5, .X2 = 7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 8, .X2 = 7.5, .Y2 = 9}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The indicator pair is unchanged from the other four-pole builders. Only the pole blades
        ' below decide which contacts are open or closed.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCGold),
          .StyleShape = New clsStyleShape()})
        ' In State0 the blades of poles 1 to 3 lean 1 to the left, and pole 4 gets a tick at y 6
        ' from the stub to x+1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6, .X2 = 8.5, .Y2 = 6}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' In State1 the blades of poles 1 to 3 lean only 0.5 and are joined to the stub end by a
        ' bar at y 6. Pole 4 draws no State1 entry, so only its fixed blade shows.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 6, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 6, .X2 = -2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 6, .X2 = 2.5, .Y2 = 6}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The label band is appended last, as in every builder here.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 4.5}},
          .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
          .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' All four poles are normally closed. Every pole gets a blade tagged Always from (x+1, 5.5) to
    ''' (x, 8), and the only shapes that depend on state are the State0 ticks and the indicator
    ''' colors. The housing, screws and label band match the other four-pole builders. The same
    ''' non-null and append-only rules apply.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod4P4NC(ByVal obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .Width = 20, .Height = 10}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -15, .X2 = 10, .Y2 = -15},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .X2 = 10, .Y2 = 10},
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 15, .X2 = 10, .Y2 = 15}},
          .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 40}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        ' Same ten screws as the other four-pole builders.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 13)

        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)

        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 18)

        ' Each pole lists upper stub, fixed blade, lower stub in that order. For pole 1 the blade
        ' runs from (-6.5, 5.5) to (-7.5, 8), bridging the gap between the stub ends at y 6 and 8.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = -7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 5.5, .X2 = -7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 8, .X2 = -7.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 5, .X2 = 7.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 5.5, .X2 = 7.5, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 8, .X2 = 7.5, .Y2 = 9}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The indicator pair has the same geometry in both states. It is the only shape in this
        ' builder with a State1 entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
          .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCGold),
          .StyleShape = New clsStyleShape()})

        ' The State0 ticks run from each upper stub end (x, 6) to (x+1, 6), for example -7.5 to
        ' -6.5 for pole 1, crossing the fixed blade at x+0.8. No State1 line entry follows, so in
        ' State1 each pole shows only its fixed blade.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 6, .X2 = -6.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6, .X2 = -1.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 6, .X2 = 3.5, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6, .X2 = 8.5, .Y2 = 6}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' The label band comes last, y -10 to -5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 4.5}},
          .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
          .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Draws a single-column module 5 wide (x -2.5 to 2.5) centered on x 0, with the same vertical
    ''' layout as the four-pole housing. It has two normally open contacts on x 0, one spanning the
    ''' gap from y -3.5 to -1.5 and one spanning 6 to 8. It has no indicator rectangle. obj and
    ''' obj.DrawInfo must not be Nothing, and entries are only appended.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorModAux2NO(ByVal obj As clsObject)
        ' The back bands and front panel reuse the four-pole y ranges, with width 5 from x -2.5
        ' instead of 20 from x -10.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -20, .Width = 5, .Height = 10},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 10, .Width = 5, .Height = 10}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
          .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 20}},
          .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
          .StyleShape = New clsStyleShape()})
        ' The dividers at y -15, 10 and 15 span only the 5-wide housing.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -15, .X2 = 2.5, .Y2 = -15},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 10, .X2 = 2.5, .Y2 = 10},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 15, .X2 = 2.5, .Y2 = 15}},
          .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
          .StyleShape = New clsStyleShape()})
        ' The outline covers the full 5 by 40 housing.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -20, .Width = 5, .Height = 40}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        ' Four screws on x 0, one in each row formed by the dividers. These calls run bottom row
        ' first, so the screw entries land in the list in a different order from the four-pole
        ' builders.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -13)

        ' These stems show in every state. The upper pair, -4.5 to -3.5 and -1.5 to -0.5, leaves a
        ' gap of 2 that a blade bridges, where the four-pole stems instead meet the indicator
        ' rectangle. The lower pair, 5 to 6 and 8 to 9, matches the four-pole stubs.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3.5},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .X2 = 0, .Y2 = -0.5},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5, .X2 = 0, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 8, .X2 = 0, .Y2 = 9}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
        ' The State0 blades lean 1 to the left: (-1, -4) to (0, -1.5) for the upper contact and
        ' (-1, 5.5) to (0, 8) for the lower. Each starts level with the middle of its upper stub
        ' (-4 lies midway between -4.5 and -3.5) and ends on the tip of the stub below the gap.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -4, .X2 = 0, .Y2 = -1.5},
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 5.5, .X2 = 0, .Y2 = 8}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
        ' The State1 blades lean only 0.5, with a bar at each upper stub end, y -3.5 and y 6. The
        ' upper blade crosses y -3.5 at 0.5/2.5 = 0.2 of its length, at x -0.4, so the bar from
        ' -0.5 to 0 meets it. The lower blade meets its bar the same way.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -4, .X2 = 0, .Y2 = -1.5},
            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.5, .X2 = 0, .Y2 = -3.5},
            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 5.5, .X2 = 0, .Y2 = 8},
             New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 6, .X2 = 0, .Y2 = 6}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
        ' The label band is 5 wide here, y -10 to -5.5, and ends 1 above the upper stem at -4.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 4.5}},
          .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
          .StyleShape = New clsStyleShape()})
    End Sub
    ''' <summary>
    ''' Uses the same single-column housing and screws as the 2NO auxiliary builder. The upper
    ''' contact is normally open and the lower contact normally closed. The same non-null and
    ''' append-only rules apply.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorModAux1NO1NC(ByVal obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                   New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -20, .Width = 5, .Height = 10},
                   New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 10, .Width = 5, .Height = 10}},
                 .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
                 .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                   New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 20}},
                 .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
                 .StyleShape = New clsStyleShape()})
        ' The dividers at y -15, 10 and 15 match the 2NO auxiliary builder.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -15, .X2 = 2.5, .Y2 = -15},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 10, .X2 = 2.5, .Y2 = 10},
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 15, .X2 = 2.5, .Y2 = 15}},
          .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
          .StyleShape = New clsStyleShape()})
        ' The outline over x -2.5 to 2.5, y -20 to 20 is appended before the screws, as in every
        ' builder here.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -20, .Width = 5, .Height = 40}},
          .StyleColor = New clsStyleColor().WithBlackTransparent(),
          .StyleShape = New clsStyleShape()})
        ' Same four screws on x 0 and in the same bottom-first order as the 2NO auxiliary builder.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -13)

        ' These stems match the 2NO auxiliary builder, plus one blade from (1, 5.5) to (0, 8) on
        ' the lower contact. That blade keeps the lower gap bridged in both states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3.5},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .X2 = 0, .Y2 = -0.5},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5, .X2 = 0, .Y2 = 6},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 5.5, .X2 = 0, .Y2 = 8},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 8, .X2 = 0, .Y2 = 9}},
          .StyleColor = New clsStyleColor(),
          .StyleShape = New clsStyleShape()})
        ' State0 pairs the leaning upper blade, (-1, -4) to (0, -1.5), with a tick on the lower
        ' contact from the stub end (0, 6) to (1, 6). The fixed lower blade crosses y 6 at x 0.8,
        ' so the tick reaches past it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -4, .X2 = 0, .Y2 = -1.5},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 6, .X2 = 1, .Y2 = 6}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
        ' State1 affects only the upper contact: the blade top moves to x -0.5 and a bar at y -3.5
        ' joins it to the stub end. The lower contact has no State1 entry and shows only its fixed
        ' blade.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -4, .X2 = 0, .Y2 = -1.5},
            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.5, .X2 = 0, .Y2 = -3.5}},
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()})
        ' The label band is the last entry, 5 wide at y -10 to -5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
          .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 4.5}},
          .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
          .StyleShape = New clsStyleShape()})
    End Sub
#End Region

End Module
