Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' This builds the first wall relay symbol by appending to obj.DrawInfo. Entries tagged Always
    ''' carry the common parts. Entries tagged State0 to State3 hold only what differs per state,
    ''' and their line ends are placed to meet the Always wires, so both sets must be edited
    ''' together. The housing spans x -15 to 15 and y -17.5 to 5.5 (30 - 7 = 23 high). The 7-high
    ''' terminal strip from the '8P entry starts at y = 11/2 = 5.5, so housing and strip together
    ''' span 30. All coordinates use VB's / operator, which always divides as Double, so 25 / 2
    ''' gives 12.5; the integer operator \ would give 12 and shift the geometry.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevRelay1P2St2(ByVal obj As clsObject)
        '1P
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, _
                                                                                                                    .Y1 = -17.5, _
                                                                                                                    .Width = 30, _
                                                                                                                    .Height = 30 - 7}}, _
                                               .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 205, 237, 250)), _
                                               .StyleShape = New clsStyleShape})
        '8P
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -30 / 2, _
                                                                                                                    .Y1 = 11 / 2, _
                                                                                                                    .Width = 30, _
                                                                                                                    .Height = 7}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -7.2 / 6, _
                                                                                                                .Y1 = -7 / 2, _
                                                                                                                .Width = 2.4, _
                                                                                                                .Height = 5 / 2}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})

        ' These are the wires for the symbol. The outer pair runs up from the terminal strip edge
        ' at y = 11/2 = 5.5 to y = -8.5 and turns inward, stopping at x = -2.5 and x = 2.5; the
        ' per-state contact blade sits in that gap. The inner pair runs up to y = 1.5 and turns in
        ' to x = ±1.2 (7.2/6). Those are the side edges of the rectangle drawn in every state,
        ' which spans x -1.2 to 1.2 and y -1 to 4. The last two segments form a peak from (-1.2,
        ' -1) up to (0, -3.5) and back down, filling the small rectangle from the '8P entry, which
        ' has the same width and spans y -3.5 to -1. The value 7.2/6 and its double 7.2/3 appear
        ' in all these places and must change together.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -25 / 2, _
                                                                                                                       .Y1 = 11 / 2, _
                                                                                                                       .X2 = -25 / 2, _
                                                                                                                       .Y2 = 11 / 2 - 14}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -25 / 2, _
                                                                                                                       .Y1 = 11 / 2 - 14, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 11 / 2 - 14}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 25 / 2, _
                                                                                                                       .Y1 = 11 / 2, _
                                                                                                                       .X2 = 25 / 2, _
                                                                                                                       .Y2 = 11 / 2 - 14}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 25 / 2, _
                                                                                                                       .Y1 = 11 / 2 - 14, _
                                                                                                                       .X2 = 5 / 2, _
                                                                                                                       .Y2 = 11 / 2 - 14}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -5 / 2, _
                                                                                                                       .Y1 = 11 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 11 / 2 - 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -5 / 2, _
                                                                                                                       .Y1 = 11 / 2 - 4, _
                                                                                                                       .X2 = -7.2 / 6, _
                                                                                                                       .Y2 = 11 / 2 - 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 5 / 2, _
                                                                                                                       .Y1 = 11 / 2, _
                                                                                                                       .X2 = 5 / 2, _
                                                                                                                       .Y2 = 11 / 2 - 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 5 / 2, _
                                                                                                                       .Y1 = 11 / 2 - 4, _
                                                                                                                       .X2 = 7.2 / 6, _
                                                                                                                       .Y2 = 11 / 2 - 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -7.2 / 6, _
                                                                                                                       .Y1 = -1, _
                                                                                                                       .X2 = 0, _
                                                                                                                       .Y2 = -7 / 2}, _
                                                                                           New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                       .Y1 = -7 / 2, _
                                                                                                                       .X2 = 7.2 / 6, _
                                                                                                                       .Y2 = -1}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})
        ' The screw positions match the four wire x values, ±12.5 and ±2.5, and y = 8 lies inside
        ' the terminal strip (5.5 to 12.5). Moving a wire means moving its screw.
        SetDrawInfo_Mounting_ScrewCompact(obj, -25 / 2, 8)
        ' Evaluates to x = -2.5, the inner left wire, which drops from the strip edge at y = 5.5
        ' to y = 1.5 and turns right to x = -1.2, the left edge of the rectangle drawn in every
        ' state. The strip spans y 5.5 to 12.5, so its middle is 9 and y = 8 is 1 less than that
        ' middle. All four calls share the 8, so changing it moves every screw, and it must stay
        ' between 5.5 and 12.5 to remain inside the strip.
        SetDrawInfo_Mounting_ScrewCompact(obj, -5 / 2, 8)
        ' x = 2.5, the mirror of the previous call. The inner right wire runs from y = 5.5 to 1.5
        ' and turns left to x = 1.2, the rectangle's right edge. These two inner screws belong to
        ' wires that end on Always geometry only. No State0 to State3 entry touches x = ±2.5
        ' between y 1.5 and 5.5, so these screws look the same in every state.
        SetDrawInfo_Mounting_ScrewCompact(obj, 5 / 2, 8)
        ' x = 12.5, the outer right wire, which runs to y = -8.5 and turns in to x = 2.5. In all
        ' four states the blade's right end is (5 / 2, -17 / 2), exactly that wire's end, so this
        ' screw is joined to the blade whatever the state. The outer left screw at x = -12.5
        ' reaches the blade only through the drop from y = -8.5 to -9.1 that State1 and State2
        ' add.
        SetDrawInfo_Mounting_ScrewCompact(obj, 25 / 2, 8)

        ' These are linkage dashes on x = 0, five of them from y = -4 to -8.5, each 0.5 long with
        ' 0.5 gaps. They start 0.5 above the peak at y = -3.5 and end level with the horizontal
        ' wires at y = -8.5. The open-contact states add a sixth dash below that.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                    .Y1 = -4, _
                                                                                                                    .X2 = 0, _
                                                                                                                    .Y2 = -4.5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                       .Y1 = -5, _
                                                                                                                       .X2 = 0, _
                                                                                                                       .Y2 = -5.5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                       .Y1 = -6, _
                                                                                                                       .X2 = 0, _
                                                                                                                       .Y2 = -6.5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                       .Y1 = -7, _
                                                                                                                       .X2 = 0, _
                                                                                                                       .Y2 = -7.5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                       .Y1 = -8, _
                                                                                                                       .X2 = 0, _
                                                                                                                       .Y2 = -8.5}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})

        '9
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.2 / 6, _
                                                                                                                   .Y1 = -1, _
                                                                                                                   .Width = 7.2 / 3, _
                                                                                                                   .Height = 10 / 2}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})
        ' State0 and State3 draw the open contact. The blade swings down from (2.5, -8.5) to (-3,
        ' -11) and does not reach the left wire's end at (-2.5, -8.5). At x = 0 the open blade is
        ' at about y = -9.64, so the dash from -9 to -9.5 carries the linkage on toward the blade
        ' without touching it. This geometry is repeated unchanged in State3; only the fill of
        ' that state's rectangle differs.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.0, _
                                                                                                                   .Y1 = -11, _
                                                                                                                   .X2 = 5 / 2, _
                                                                                                                   .Y2 = -17 / 2}, _
                                                                                                New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                   .Y1 = -9, _
                                                                                                                   .X2 = 0, _
                                                                                                                   .Y2 = -9.5}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})

        '9A
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, _
                                           .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.2 / 6, _
                                                                                                               .Y1 = -1, _
                                                                                                               .Width = 7.2 / 3, _
                                                                                                               .Height = 10 / 2}}, _
                                           .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCGold), _
                                           .StyleShape = New clsStyleShape})
        ' State1 and State2 draw the closed contact. The blade runs from (-3, -9) to (2.5, -8.5),
        ' so it ends where the right wire's horizontal run ends. At x = -2.5 the blade sits at
        ' about y = -8.95, and the short drop from (-2.5, -8.5) to (-2.5, -9.1) crosses it there,
        ' joining the left wire to the blade. If the blade's left end moves, this drop must still
        ' cross it. The extra linkage dash from y = -9 to -9.5 is left out here because the closed
        ' blade passes x = 0 at about y = -8.73, so that dash would cut through it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.0, _
                                                                                                                       .Y1 = -9, _
                                                                                                                       .X2 = 5 / 2, _
                                                                                                                       .Y2 = -17 / 2}, _
                                                                                                New clsDrawInfoXYWHR With {.X1 = -5 / 2, _
                                                                                                                        .Y1 = -17 / 2, _
                                                                                                                        .X2 = -5 / 2, _
                                                                                                                        .Y2 = -18.2 / 2}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})

        '9
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.2 / 6, _
                                                                                                                  .Y1 = -1, _
                                                                                                                  .Width = 7.2 / 3, _
                                                                                                                  .Height = 10 / 2}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})
        ' These are the same closed-contact lines as State1. This state differs from State1 only
        ' in that its rectangle keeps the plain style instead of gold.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.0, _
                                                                                                                  .Y1 = -9, _
                                                                                                                  .X2 = 5 / 2, _
                                                                                                                  .Y2 = -17 / 2}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -5 / 2, _
                                                                                                                       .Y1 = -17 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = -18.2 / 2}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})

        '9A3
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State3, _
                                           .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.2 / 6, _
                                                                                                               .Y1 = -1, _
                                                                                                               .Width = 7.2 / 3, _
                                                                                                               .Height = 10 / 2}}, _
                                           .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCGold), _
                                           .StyleShape = New clsStyleShape})
        ' These are the same open-contact lines as State0. Together the four states cover every
        ' pairing of rectangle fill with blade position: State0 plain and open, State1 gold and
        ' closed, State2 plain and closed, State3 gold and open. Editing one open or closed set
        ' means editing its twin the same way, or the blade will shift between states that should
        ' differ only in fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State3, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.0, _
                                                                                                                       .Y1 = -11, _
                                                                                                                       .X2 = 5 / 2, _
                                                                                                                       .Y2 = -17 / 2}, _
                                                                                                New clsDrawInfoXYWHR With {.X1 = 0, _
                                                                                                                    .Y1 = -9, _
                                                                                                                    .X2 = 0, _
                                                                                                                    .Y2 = -9.5}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' Builds a second wall relay symbol by appending to obj.DrawInfo. The Always entries draw a
    ''' housing (x -10 to 10, y -15 to 8), a 7-high strip (y 8 to 15), wires, screws and dashes.
    ''' Then each of State0 to State7 adds one Line and one Rectangle entry. Together the states
    ''' cover every pairing of blades with the fill of the rectangle at x 6 to 9: State0 and State7
    ''' have both blades open, State1 and State2 both closed, State3 and State4 left closed and
    ''' right open, State5 and State6 left open and right closed. Each twin pair differs only in
    ''' fill.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevRelay2P4St1(ByVal obj As clsObject)
        '2P
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, _
                                                                                                                    .Y1 = -15, _
                                                                                                                    .Width = 20, _
                                                                                                                    .Height = 30 - 7}}, _
                                               .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 205, 237, 250)), _
                                               .StyleShape = New clsStyleShape})
        '4P
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, _
                                                                                                                    .Y1 = 8, _
                                                                                                                    .Width = 20, _
                                                                                                                    .Height = 7}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 9 / 2, _
                                                                                                                .Y1 = 5, _
                                                                                                                .Width = 1.5, _
                                                                                                                .Height = 1.5}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})

        ' These are the wires for the lower half. The bus at y = 3.5 joins all four wires. The
        ' wires at x = -7.5 and x = -2.5 break between y = 5 and y = 6.5, where the per-state
        ' blades go. The wire at x = 7.5 breaks over the same span because the '13 rectangle (x 6
        ' to 9, y 5 to 6.5) fills that stretch. Only the wire at x = 2.5 runs unbroken from the
        ' bus to the terminal strip at y = 8. The last two segments form an arrow with its tip at
        ' (4.5, 5.75), inside the 1.5 by 1.5 square from the '4P entry. The value 5.75 is that
        ' square's middle height and also the height of the linkage dashes, so moving the square
        ' means moving the arrow and the dashes too.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15 / 2, _
                                                                                                                       .Y1 = 13 / 2, _
                                                                                                                       .X2 = -15 / 2, _
                                                                                                                       .Y2 = 8}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -15 / 2, _
                                                                                                                       .Y1 = 7 / 2, _
                                                                                                                       .X2 = -15 / 2, _
                                                                                                                       .Y2 = 5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -5 / 2, _
                                                                                                                       .Y1 = 13 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 8}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -5 / 2, _
                                                                                                                       .Y1 = 7 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 5 / 2, _
                                                                                                                       .Y1 = 7 / 2, _
                                                                                                                       .X2 = 5 / 2, _
                                                                                                                       .Y2 = 8}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 15 / 2, _
                                                                                                                       .Y1 = 7 / 2, _
                                                                                                                       .X2 = 15 / 2, _
                                                                                                                       .Y2 = 5}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 15 / 2, _
                                                                                                                       .Y1 = 13 / 2, _
                                                                                                                       .X2 = 15 / 2, _
                                                                                                                       .Y2 = 8}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -15 / 2, _
                                                                                                                       .Y1 = 7 / 2, _
                                                                                                                       .X2 = 15 / 2, _
                                                                                                                       .Y2 = 7 / 2}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                       .Y1 = 5, _
                                                                                                                       .X2 = 9 / 2, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 9 / 2, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = 6, _
                                                                                                                       .Y2 = 6.5}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})
        ' The screws sit on the four wire x values, ±7.5 and ±2.5, at y = 10.5 inside the terminal
        ' strip (8 to 15). Moving a wire means moving its screw.
        SetDrawInfo_Mounting_ScrewCompact(obj, -15 / 2, 10.5)
        ' x = -2.5, the wire whose break from y 5 to 6.5 holds the right blade; the blade always
        ' ends on the wire's upper piece at (-2.5, 6.5). Closed states 1, 2, 5 and 6 start the
        ' blade at (-3, 4.5) and add a tick from x -3.1 to -2.5 at y = 5. The blade passes y = 5
        ' at x = -2.875, so the tick crosses it and reaches the lower piece's end at (-2.5, 5).
        ' Open states 0, 3, 4 and 7 start at (-3.5, 4.5) with no tick. The left blade repeats this
        ' 5 further left: -8 and -8.1 when closed, -8.5 when open.
        SetDrawInfo_Mounting_ScrewCompact(obj, -5 / 2, 10.5)
        ' x = 2.5, the only wire with no break, so its screw is joined to the bus at y = 3.5 in
        ' every state. Near x = -2.5 the dashes meet the right blade differently by state. At y =
        ' 5.75 the closed blade, from (-3, 4.5) to (-2.5, 6.5), is at x = -3 + 0.5 × 1.25 / 2 =
        ' -2.6875, inside the gap from -2.25 to -2.75. The open blade, from (-3.5, 4.5), is at x =
        ' -2.875, on the dash from -2.75 to -3.25.
        SetDrawInfo_Mounting_ScrewCompact(obj, 5 / 2, 10.5)
        ' x = 7.5, whose wire stops at y = 5 and restarts at 6.5 around the rectangle that every
        ' state draws at x 6 to 9. The arrow's two strokes start at (6, 5) and (6, 6.5), which are
        ' that rectangle's left corners and also the right corners of the 1.5 square from x 4.5 to
        ' 6. Moving the rectangle's left edge or height therefore means moving the arrow. States
        ' 1, 3, 5 and 7 fill the rectangle with mdl_const.CCGold and a black first color, and
        ' states 0, 2, 4 and 6 use the plain style.
        SetDrawInfo_Mounting_ScrewCompact(obj, 15 / 2, 10.5)

        ' These are linkage dashes at y = 23/4 = 5.75, each 0.5 long with 0.5 gaps, running from x
        ' = 4.25 down to x = -7.25. The start sits 0.25 left of the small square's edge at x =
        ' 4.5, level with the arrow tip drawn inside it. The gaps from 2.25 to 2.75 and from -2.25
        ' to -2.75 straddle the wires at x = 2.5 and x = -2.5, so no dash lies on a wire. Shifting
        ' the pattern by half a step would put dashes on both wires. The last dash stops 0.25
        ' short of the left wire at x = -7.5, and states with the left blade open add a stub from
        ' -7.75 to -7.9 to reach that blade.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 17 / 4, _
                                                                                                                    .Y1 = 23 / 4, _
                                                                                                                    .X2 = 15 / 4, _
                                                                                                                    .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 13 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = 11 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 9 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = 7 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 5 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = 3 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = 1 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -1 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -3 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -5 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -7 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -9 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -11 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -13 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -15 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -17 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -19 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -21 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -23 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -25 / 4, _
                                                                                                                       .Y2 = 23 / 4}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -27 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -29 / 4, _
                                                                                                                       .Y2 = 23 / 4}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})

        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, _
                                            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -7 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -5 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -31 / 4, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -15.8 / 2, _
                                                                                                                       .Y2 = 23 / 4}}, _
                                            .StyleColor = New clsStyleColor, _
                                            .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})
        '12A
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, _
                                           .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -16 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -16.2 / 2, _
                                                                                                                    .Y1 = 10 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 10 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -6 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -5 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -6.2 / 2, _
                                                                                                                    .Y1 = 10 / 2, _
                                                                                                                    .X2 = -5 / 2, _
                                                                                                                    .Y2 = 10 / 2}}, _
                                           .StyleColor = New clsStyleColor, _
                                           .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCGold), _
                                                .StyleShape = New clsStyleShape})

        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, _
                                            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -16 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -16.2 / 2, _
                                                                                                                    .Y1 = 10 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 10 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -6 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -5 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -6.2 / 2, _
                                                                                                                    .Y1 = 10 / 2, _
                                                                                                                    .X2 = -5 / 2, _
                                                                                                                    .Y2 = 10 / 2}}, _
                                            .StyleColor = New clsStyleColor, _
                                            .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})


        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State3, _
                                            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -16 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -16.2 / 2, _
                                                                                                                    .Y1 = 10 / 2, _
                                                                                                                    .X2 = -15 / 2, _
                                                                                                                    .Y2 = 10 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -7 / 2, _
                                                                                                                    .Y1 = 9 / 2, _
                                                                                                                    .X2 = -5 / 2, _
                                                                                                                    .Y2 = 13 / 2}}, _
                                            .StyleColor = New clsStyleColor, _
                                            .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State3, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCGold), _
                                                .StyleShape = New clsStyleShape})

        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State4, _
                                           .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -16 / 2, _
                                                                                                                   .Y1 = 9 / 2, _
                                                                                                                   .X2 = -15 / 2, _
                                                                                                                   .Y2 = 13 / 2}, _
                                                                                       New clsDrawInfoXYWHR With {.X1 = -16.2 / 2, _
                                                                                                                   .Y1 = 10 / 2, _
                                                                                                                   .X2 = -15 / 2, _
                                                                                                                   .Y2 = 10 / 2}, _
                                                                                       New clsDrawInfoXYWHR With {.X1 = -7 / 2, _
                                                                                                                   .Y1 = 9 / 2, _
                                                                                                                   .X2 = -5 / 2, _
                                                                                                                   .Y2 = 13 / 2}}, _
                                           .StyleColor = New clsStyleColor, _
                                           .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State4, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})


        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State5, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17 / 2, _
                                                                                                                       .Y1 = 9 / 2, _
                                                                                                                       .X2 = -15 / 2, _
                                                                                                                       .Y2 = 13 / 2}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -6 / 2, _
                                                                                                                       .Y1 = 9 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 13 / 2}, _
                                                                                          New clsDrawInfoXYWHR With {.X1 = -6.2 / 2, _
                                                                                                                       .Y1 = 10 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 10 / 2}, _
                                                                                           New clsDrawInfoXYWHR With {.X1 = -15.5 / 2, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -15.8 / 2, _
                                                                                                                       .Y2 = 23 / 4}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State5, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCGold), _
                                                .StyleShape = New clsStyleShape})

        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State6, _
                                           .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17 / 2, _
                                                                                                                   .Y1 = 9 / 2, _
                                                                                                                   .X2 = -15 / 2, _
                                                                                                                   .Y2 = 13 / 2}, _
                                                                                        New clsDrawInfoXYWHR With {.X1 = -6 / 2, _
                                                                                                                   .Y1 = 9 / 2, _
                                                                                                                   .X2 = -5 / 2, _
                                                                                                                   .Y2 = 13 / 2}, _
                                                                                          New clsDrawInfoXYWHR With {.X1 = -6.2 / 2, _
                                                                                                                       .Y1 = 10 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 10 / 2}, _
                                                                                           New clsDrawInfoXYWHR With {.X1 = -15.5 / 2, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -15.8 / 2, _
                                                                                                                       .Y2 = 23 / 4}}, _
                                           .StyleColor = New clsStyleColor, _
                                           .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State6, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor, _
                                                .StyleShape = New clsStyleShape})


        '12
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State7, _
                                               .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, _
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17 / 2, _
                                                                                                                       .Y1 = 9 / 2, _
                                                                                                                       .X2 = -15 / 2, _
                                                                                                                       .Y2 = 13 / 2}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -7 / 2, _
                                                                                                                       .Y1 = 9 / 2, _
                                                                                                                       .X2 = -5 / 2, _
                                                                                                                       .Y2 = 13 / 2}, _
                                                                                            New clsDrawInfoXYWHR With {.X1 = -15.5 / 2, _
                                                                                                                       .Y1 = 23 / 4, _
                                                                                                                       .X2 = -15.8 / 2, _
                                                                                                                       .Y2 = 23 / 4}}, _
                                               .StyleColor = New clsStyleColor, _
                                               .StyleShape = New clsStyleShape})
        '13
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State7, _
                                                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, _
                                                .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6, _
                                                                                                                        .Y1 = 5, _
                                                                                                                        .Width = 3, _
                                                                                                                        .Height = 3 / 2}}, _
                                                .StyleColor = New clsStyleColor(Color.Black, mdl_const.CCGold), _
                                                .StyleShape = New clsStyleShape})

    End Sub

End Module
