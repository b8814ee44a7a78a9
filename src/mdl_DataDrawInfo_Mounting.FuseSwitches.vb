' Appends hard-coded clsDrawInfo shape entries to a clsObject's DrawInfo list. One routine draws a
' body 10 units wide and the other a body 20 units wide, both 40 units tall and centred on the
' origin. Both routines add entries in the same order: housing bands, a dividing line, four screw
' calls, then entries tagged State0, State1 or State2 whose fuse and lever geometry differ, then
' an ID strip and a transparent full-size rectangle for mouse selection. Neither routine clears
' DrawInfo first, so calling one twice on the same object appends every entry again. All
' coordinates are literals, so resizing means editing each entry.
Partial Module mdl_DataDrawInfo_Mounting

    '----- CCFuseSDisc colors


    Public Sub SetDrawInfo_Mounting_DINDevFuseSDisc1MCompact(obj As clsObject)
        ' This entry holds two rectangles that share one style: the top band from Y -20 to -10 and
        ' the bottom band from Y 10 to 20. Each is 10 wide starting at X -5, so the body spans X
        ' -5..5. The first colour is Transparent and the second is CCFuseSDisc_Back, the reverse
        ' of the line entries below, which set the first colour and leave the second transparent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, ' Top housing part Cover
                                         .Width = 10, .Height = 10},
                                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, ' bottom housing part case
                                         .Width = 10, .Height = 10}}),
                                                      .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Back),
                                                       .StyleShape = New clsStyleShape})

        ' Fills the middle band between the two outer bands: Y -10 plus height 20 ends at Y 10, so
        ' the three rectangles tile the full 40-unit height with no gap or overlap. Every
        ' state-dependent entry below lies inside this band (Y -10..10).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, ' Top housing part Cover
                                         .Width = 10, .Height = 20}}), .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Front),
                                                    .StyleShape = New clsStyleShape})

        ' A Line entry uses X2/Y2 as its second end point instead of Width/Height; this one runs
        ' along Y 10, the seam between the middle band and the bottom band.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10,
                                         .X2 = 5, .Y2 = 10}}), .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                    .StyleShape = New clsStyleShape})

        ' The screw calls pass the same obj, so whatever they add lands in this DrawInfo list
        ' between the housing and the state entries. Y -15 and 15 are the midpoints of the top
        ' band (-20..-10) and the bottom band (10..20).
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 15)

        ' X ±2.5 places each screw pair halfway between the body centre and the side edges at ±5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 15)

        ' First of three grey State0 shapes layered inside X -4..4. This rectangle covers Y
        ' -4.5..0.5, and its bottom edge meets the top of the State0 lever bar at Y 0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4.5, ' First a small not connected part
                                         .Width = 8, .Height = 5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey1),
                                                    .StyleShape = New clsStyleShape})

        ' Sits inside the previous rectangle at X -2.5..2.5 and Y -2..0.5, sharing its bottom edge
        ' at Y 0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2, ' Second small not connected part
                                         .Width = 5, .Height = 2.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey2),
                                                    .StyleShape = New clsStyleShape})

        ' An Ellipse entry is sized by RadiusX and RadiusY instead of Width and Height. X1 = 0 is
        ' the body's horizontal middle, and Y1 = -2 is the top edge of the second grey rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Ellipse, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2, ' Third small not connected part
                                         .RadiusX = 2.5, .RadiusY = 2}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey3),
                                                    .StyleShape = New clsStyleShape})

        ' State2 uses its own two rectangles. This one spans X -2..2 and Y -2..8.5, reaching down
        ' past the lever region to just above the strip bottom at Y 9. It is given a 1-pixel
        ' dashed border through the clsStyleShape constructor.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2,
                                         .Width = 4, .Height = 10.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedGrey),
                                                    .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})

        ' Overlaps the lower part of the previous rectangle (Y 1..5.5 inside Y -2..8.5) with the
        ' same width. It passes BorderSize.None with the Dashed style, unlike the Px1 border of
        ' the grey rectangle above.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 1,
                                         .Width = 4, .Height = 4.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedRed),
                                                    .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})

        ' Lever bar for State0 only, across the full body width at Y 0.5..1.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.5, ' Switch base shape
                                         .Width = 10, .Height = 1}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
                                                    .StyleShape = New clsStyleShape})

        ' State1 and State2 each get a copy of the same lever bar, identical in geometry and
        ' colour, at Y -4.5..-2.5. That is higher than the State0 bar at Y 0.5, and moving this
        ' raised position means editing both this entry and the next.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -4.5, ' Switch part 2
                                         .Width = 10, .Height = 2}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
                                                    .StyleShape = New clsStyleShape})


        ' The same bar as the State1 entry above, repeated because each entry carries only one
        ' State value.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -4.5, ' Switch part 2
                                         .Width = 10, .Height = 2}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
                                                    .StyleShape = New clsStyleShape})

        ' Six points drawn as a connected strip. It runs in from the left edge at Y 7, down to Y 9
        ' at X -4, across to X 4, back up to Y 7 and out to the right edge, giving a notch 8 wide
        ' and 2 deep. State1 and State2 below keep the same X positions but raise the shoulders.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 7}}),
                                                      .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                     .StyleShape = New clsStyleShape})

        ' Same six X positions as the State0 strip, but the shoulders sit at Y 3.5 instead of 7.
        ' The notch is therefore 5.5 deep (3.5 to 9), while its bottom at Y 9 is unchanged.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 9},
                                                          New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 9},
                                                          New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 3.5}}),
                                                      .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                     .StyleShape = New clsStyleShape})

        ' Identical to the State1 strip. As with the lever, the copy exists because State holds a
        ' single value, so both entries must be kept in step.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 9},
                                                        New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 9},
                                                        New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 3.5}}),
                                                      .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                     .StyleShape = New clsStyleShape})

        ' Fills Y -10 to -5.5 across the full width with a black first colour, at the top of the
        ' middle band and just above the raised lever at Y -4.5. The selection rectangle that
        ' follows repeats the whole housing outline (Y -20 plus height 40 ends at 20) with the
        ' black-transparent style. It adds a clickable area the size of the whole body.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, ' Top housing part Cover
                                         .Width = 10, .Height = 4.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_ID),
                                                     .StyleShape = New clsStyleShape})
        ' This next Part is only an hidden Rectangle to select object with mouse
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, ' Housing
                                         .Width = 10, .Height = 40}}), .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                    .StyleShape = New clsStyleShape})

    End Sub


    ''' <summary>
    ''' Builds the double-width body the same way. Each shape from the single-width routine becomes
    ''' two copies centred at X -5 and X 5, while the lever bar and the ID strip stay single entries
    ''' stretched to the full 20 units.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevFuseSDisc2M(obj As clsObject)
        ' Top and bottom bands as before, now starting at X -10 with width 20, so the body spans X
        ' -10..10 at the same 40-unit height.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, ' Top housing part Cover
                                         .Width = 20, .Height = 10},
                                                      New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, ' bottom housing part case
                                         .Width = 20, .Height = 10}}), .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Back),
                                                    .StyleShape = New clsStyleShape})

        ' Middle band Y -10..10 across the doubled width; the state entries below sit inside it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, ' Top housing part Cover
                                         .Width = 20, .Height = 20}}), .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Front),
                                                    .StyleShape = New clsStyleShape})

        ' Two lines share one entry: the seam at Y 10 as in the single-width version, and a
        ' vertical line at X 0 through the full height (Y -20..20) that splits the body into two
        ' halves 10 wide.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10,
                                         .X2 = 10, .Y2 = 10},
                                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -20,
                                         .X2 = 0, .Y2 = 20}}), .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                    .StyleShape = New clsStyleShape})

        ' Screws sit at X -5 and 5, the centre of each half, at the same band midpoints Y -15 and
        ' 15 as in the single-width version.
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 15)

        SetDrawInfo_Mounting_ScrewCompact(obj, 5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15)

        ' Each rectangle is the single-width one (X -4..4) shifted by -5 and +5, giving -9..-1 and
        ' 1..9. The 2-unit gap from -1 to 1 straddles the divider at X 0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = -4.5, ' First a small not connected part
                                         .Width = 8, .Height = 5},
                                                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -4.5, ' First a small not connected part
                                         .Width = 8, .Height = 5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey1),
                                                    .StyleShape = New clsStyleShape})

        ' Shifted the same way: -2.5..2.5 becomes -7.5..-2.5 and 2.5..7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2, ' Second small not connected part
                                         .Width = 5, .Height = 2.5},
                                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -2, ' Second small not connected part
                                         .Width = 5, .Height = 2.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey2),
                                                    .StyleShape = New clsStyleShape})

        ' Ellipse positions move from X 0 to X -5 and 5, matching the other shifted shapes; the
        ' radii are unchanged.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Ellipse, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2, ' Third small not connected part
                                         .RadiusX = 2.5, .RadiusY = 2},
                                                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -2, ' Third small not connected part
                                         .RadiusX = 2.5, .RadiusY = 2}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey3),
                                                    .StyleShape = New clsStyleShape})

        ' Damaged-state rectangles shift from X -2..2 to -7..-3 and 3..7 and keep the dashed
        ' 1-pixel border. Both copies share one entry and one State value, so the two halves
        ' cannot be tagged with different states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = -2,
                                         .Width = 4, .Height = 10.5},
                                                                New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = -2,
                                         .Width = 4, .Height = 10.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedGrey),
                                                    .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})

        ' Red inner parts for the two halves, using the same offsets and the same borderless style
        ' as in the single-width version.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = 1,
                                         .Width = 4, .Height = 4.5},
                                                                New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = 1,
                                         .Width = 4, .Height = 4.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedRed),
                                                    .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})

        ' A single State0 lever bar spans both halves (X -10..10) instead of one bar per half, so
        ' both halves share one lever shape in each state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 0.5, ' Switch base shape
                                         .Width = 20, .Height = 1}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
                                                    .StyleShape = New clsStyleShape})

        ' Raised lever for State1, again one bar across the full width; the State2 entry below is
        ' its duplicate.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -4.5, ' Switch part 2
                                         .Width = 20, .Height = 2}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
                                                    .StyleShape = New clsStyleShape})


        ' Copy of the State1 bar for State2; keep its coordinates matched with the entry above.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -4.5, ' Switch part 2
                                         .Width = 20, .Height = 2}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
                                                    .StyleShape = New clsStyleShape})

        ' Ten points repeat the single-width notch for each half. From X -10 the strip drops into
        ' the left notch between -9 and -1 and comes back up to Y 7. It runs along Y 7 from -1 to
        ' 1 across the divider, then drops into the right notch between 1 and 9 before ending at X
        ' 10.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 7},
                                                       New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 7},
                                                      New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = 7}}),
                                                      .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                     .StyleShape = New clsStyleShape})

        ' Same ten X positions, with the shoulders and the middle segment at Y 3.5, so both
        ' notches are 5.5 deep. The bridge between X -1 and 1 also moves up to 3.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 3.5},
                                                      New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 9},
                                                          New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 3.5},
                                                      New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 9},
                                                          New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = 3.5}}),
                                                      .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                     .StyleShape = New clsStyleShape})

        ' Duplicate of the State1 strip for State2; the two point lists must match point for point
        ' if either changes.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 3.5},
                                                      New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 9},
                                                          New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 3.5},
                                                      New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 9},
                                                      New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 9},
                                                          New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 3.5},
                                                          New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = 3.5}}),
                                                      .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
                                                     .StyleShape = New clsStyleShape})

        ' ID strip stretched to 20 wide at the same Y -10..-5.5. The selection rectangle after it
        ' covers X -10..10 and Y -20..20, the full double-width outline.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, ' Top housing part Cover
                                         .Width = 20, .Height = 4.5}}), .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_ID),
                                                     .StyleShape = New clsStyleShape})
        ' This next Part is only an hidden Rectangle to select object with mouse
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR)({New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, ' Housing
                                         .Width = 20, .Height = 40}}), .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                    .StyleShape = New clsStyleShape})

    End Sub


End Module
