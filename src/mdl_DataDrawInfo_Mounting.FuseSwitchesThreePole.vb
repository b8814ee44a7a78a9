Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Appends entries to obj.DrawInfo and never clears it, so calling this twice on the same
    ''' object duplicates every shape. The body is 30 x 40 and centred on the origin: x -15..+15, y
    ''' -20..+20. The dividers at x = -5 and +5 make three poles 10 wide, with centres at -10, 0 and
    ''' +10. Every per-pole shape is built from those centres. For a rectangle, X1 = centre - width
    ''' / 2; for example, -14 = -10 - 8 / 2. The last entry outlines the full 30 x 40 body.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevFuseSDisc3M(ByVal obj As clsObject)
        '==============================================
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = +30, .Height = +10},
                                                          New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +10, .Width = +30, .Height = +10}},
             .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Back),
             .StyleShape = New clsStyleShape()
        })
        '-----------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = +30, .Height = +20}},
             .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Front),
             .StyleShape = New clsStyleShape()
        })
        '-----------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Line,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +10, .X2 = +15, .Y2 = +10},
                                                          New clsDrawInfoXYWHR With {.X1 = -05, .Y1 = -20, .X2 = -05, .Y2 = +20},
                                                           New clsDrawInfoXYWHR With {.X1 = +05, .Y1 = -20, .X2 = +05, .Y2 = +20}},
             .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
             .StyleShape = New clsStyleShape()
        })
        '#############################################################################################################################
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, -15)
        ' With the call above, this gives six screws, one per pole in each band. The first values
        ' match the pole centres (-10, 0, +10). The second values match the band centres ±15,
        ' since the bands run -20..-10 and +10..+20.
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, +15)
        ' The middle pole's screw in the top band. The literal 00 is just 0, which lies halfway
        ' between the dividers at x = -5 and +5, so the screw is 5 units from each divider. The
        ' value -15 is 5 units below the outer edge at y = -20 and 5 units above the front panel's
        ' edge at y = -10. These calls sit in the source after the divider lines and before the
        ' first State0 fuse bodies.
        SetDrawInfo_Mounting_ScrewCompact(obj, 00, -15)
        ' The middle pole's screw in the bottom band. The horizontal line drawn earlier from (-15,
        ' +10) to (+15, +10) is the band's inner edge, and the body ends at +20. The value +15
        ' therefore leaves 5 units to each, mirroring the -15 used for the top band. If either
        ' band's height changes in the first rectangle entry, the ±15 in all six calls must change
        ' with it to stay centred.
        SetDrawInfo_Mounting_ScrewCompact(obj, 00, +15)
        ' The third pole's top screw. x = +10 is 5 units right of the divider at +5 and 5 units
        ' left of the body edge at +15, the same spacing the first pole has about -5 and -15. The
        ' calls run pole by pole from left to right, each pole's top band before its bottom band.
        SetDrawInfo_Mounting_ScrewCompact(obj, +10, -15)
        ' The last screw call. Every State-specific entry added after it keeps y within the front
        ' region -10..+10, so none reaches either screw band. The damaged grey block ends at -2 +
        ' 10.5 = +8.5, the contact strips peak at +9, and the State1/State2 lever starts at -4.5.
        ' If a later shape is grown past y = ±10, it will start to cover a band that holds screws.
        SetDrawInfo_Mounting_ScrewCompact(obj, +10, +15)
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = -04.5, .Width = +8, .Height = +5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = -04.5, .Width = +8, .Height = +5},
                                                           New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = -04.5, .Width = +8, .Height = +5}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey1),
             .StyleShape = New clsStyleShape()
        })

        ' Inner rectangle, 5 x 2.5, centred on each pole: -12.5 = -10 - 5 / 2. Like the body
        ' above, it spans y -4.5..+0.5. The State0 lever sits directly below that at +0.5..+1.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -12.5, .Y1 = -02, .Width = +5, .Height = +2.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -02.5, .Y1 = -02, .Width = +5, .Height = +2.5},
                                                           New clsDrawInfoXYWHR With {.X1 = +7.5, .Y1 = -02, .Width = +5, .Height = +2.5}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey2),
             .StyleShape = New clsStyleShape()
        })

        ' Here X1 equals the pole centre (-10, 0, +10), not a left edge as in the rectangles.
        ' "+-02" evaluates to -2.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Ellipse,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = +-02, .RadiusX = +2.5, .RadiusY = +2},
                                                          New clsDrawInfoXYWHR With {.X1 = +00, .Y1 = +-02, .RadiusX = +2.5, .RadiusY = +2},
                                                           New clsDrawInfoXYWHR With {.X1 = +10, .Y1 = +-02, .RadiusX = +2.5, .RadiusY = +2}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey3),
             .StyleShape = New clsStyleShape()
        })
        '------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
           .State = Enum_DrawInfoState.State2,
           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = -02, .Width = +4, .Height = +10.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -02, .Y1 = -02, .Width = +4, .Height = +10.5},
                                                           New clsDrawInfoXYWHR With {.X1 = +08, .Y1 = -02, .Width = +4, .Height = +10.5}},
           .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedGrey),
           .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })

        ' Red block, x -12..-8 and y +1..+5.5. It lies wholly inside the dashed grey block above
        ' it, which spans y -2..+8.5. Both are 4 wide: -12 = -10 - 4 / 2. This entry has
        ' BorderSize.None, so the only outline in this area comes from the dashed grey block.
        obj.DrawInfo.Add(New clsDrawInfo() With {
           .State = Enum_DrawInfoState.State2,
           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = +01, .Width = +4, .Height = +4.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -02, .Y1 = +01, .Width = +4, .Height = +4.5},
                                                           New clsDrawInfoXYWHR With {.X1 = +08, .Y1 = +01, .Width = +4, .Height = +4.5}},
           .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedRed),
           .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +00.5, .Width = +30, .Height = +01}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
             .StyleShape = New clsStyleShape()
        })

        ' In State1 and State2 the lever is a 2-high bar at y -4.5..-2.5, higher than the 1-high
        ' State0 bar at +0.5..+1.5. The damaged blocks start at y -2, so in State2 this bar ends
        ' half a unit above them.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -04.5, .Width = +30, .Height = +02}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
             .StyleShape = New clsStyleShape()
        })

        ' Same geometry as the State1 lever. Each entry carries a single State, so the shape is
        ' repeated; keep the two in step.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State2,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -04.5, .Width = +30, .Height = +02}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
             .StyleShape = New clsStyleShape()
        })
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.LineStrip,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = +15, .Y1 = +07}
                                                      },
             .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
             .StyleShape = New clsStyleShape()
        })

        ' Same outline as the State0 strip, but the low runs sit at y = +3.5 instead of +7. The
        ' high runs stay at +9. The high runs cover x -14..-6, -4..+4 and +6..+14. These match the
        ' 8-wide fuse bodies, leaving 2-unit gaps at the dividers and 1-unit gaps at the outer
        ' edges.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = Enum_DrawInfoPrimitive.LineStrip,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +15, .Y1 = +03.5}
                                                      },
             .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
             .StyleShape = New clsStyleShape()
        })

        ' Identical to the State1 strip. A change to either one must be made to both.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +15, .Y1 = +03.5}
                                                      },
            .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape()
        })

        ' Covers y -10..-5.5, leaving 1 unit above the fuse bodies and lever, which start at y
        ' -4.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = +30, .Height = +4.5}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_ID),
             .StyleShape = New clsStyleShape()
        })
        '-----------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = +30, .Height = +40}},
             .StyleColor = New clsStyleColor().WithBlackTransparent,
             .StyleShape = New clsStyleShape()
        })
    End Sub

    ''' <summary>
    ''' Identical to SetDrawInfo_Mounting_DINDevFuseSDisc3M except for the screw calls. Any change
    ''' to the shared shapes, states or colours must be made in both routines. Like that routine, it
    ''' only appends to obj.DrawInfo.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevFuseSDisc3MCompact(ByVal obj As clsObject)
        '==============================================
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = +30, .Height = +10},
                                                          New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +10, .Width = +30, .Height = +10}},
             .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Back),
             .StyleShape = New clsStyleShape()
        })
        '-----------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = +30, .Height = +20}},
             .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Front),
             .StyleShape = New clsStyleShape()
        })
        '-----------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Line,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +10, .X2 = +15, .Y2 = +10},
                                                          New clsDrawInfoXYWHR With {.X1 = -05, .Y1 = -20, .X2 = -05, .Y2 = +20},
                                                           New clsDrawInfoXYWHR With {.X1 = +05, .Y1 = -20, .X2 = +05, .Y2 = +20}},
             .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
             .StyleShape = New clsStyleShape()
        })
        '#############################################################################################################################
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, -15)
        ' Screws for the first two poles use the same positions as the standard layout.
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, +15)
        ' The middle pole's top screw, the same (0, -15) as in the standard routine. The middle
        ' pole still spans x -5..+5 here, since the divider lines above are unchanged. Only the
        ' third pole's screw positions differ between the two routines.
        SetDrawInfo_Mounting_ScrewCompact(obj, 00, -15)
        ' The middle pole's bottom screw, at y = +15. That is halfway between the horizontal line
        ' at +10 and the body edge at +20, exactly as in the standard layout.
        SetDrawInfo_Mounting_ScrewCompact(obj, 00, +15)

        ' The third pole (centre +10) gets two screws instead of one, each 2.5 either side of the
        ' centre: +7.5 and +12.5. That gives eight screws in total instead of six.
        SetDrawInfo_Mounting_ScrewCompact(obj, +7.5, -15)
        ' The bottom-band partner of the +7.5 top screw, so the left screw of the third pole
        ' appears in both bands like every other column. +7.5 is 2.5 right of the divider at +5, a
        ' quarter of the way across the 10-wide pole that runs from +5 to +15.
        SetDrawInfo_Mounting_ScrewCompact(obj, +7.5, +15)

        ' The right screw of the third pole, at three quarters of the way across: +5 + 0.75 × 10 =
        ' +12.5. It sits 2.5 inside the body edge at +15 and 5 units from the +7.5 screw. The
        ' middle pole's screw is 10 units from the first pole's, so the screw columns are closer
        ' together in the third pole.
        SetDrawInfo_Mounting_ScrewCompact(obj, +12.5, -15)
        ' The eighth and last screw call, closing this screw block. Every entry added after it
        ' uses the same state, primitive, coordinates and colour constant as the matching entry in
        ' SetDrawInfo_Mounting_DINDevFuseSDisc3M, in the same order. A line-by-line comparison of
        ' the two routines should therefore show differences only in this screw block.
        SetDrawInfo_Mounting_ScrewCompact(obj, +12.5, +15)
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = -04.5, .Width = +8, .Height = +5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = -04.5, .Width = +8, .Height = +5},
                                                           New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = -04.5, .Width = +8, .Height = +5}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey1),
             .StyleShape = New clsStyleShape()
        })

        ' Same as the standard variant: a 5 x 2.5 inner rectangle per pole, State0 only.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -12.5, .Y1 = -02, .Width = +5, .Height = +2.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -02.5, .Y1 = -02, .Width = +5, .Height = +2.5},
                                                           New clsDrawInfoXYWHR With {.X1 = +7.5, .Y1 = -02, .Width = +5, .Height = +2.5}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey2),
             .StyleShape = New clsStyleShape()
        })

        ' "+-02" evaluates to -2. X1 is the pole centre.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Ellipse,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = +-02, .RadiusX = +2.5, .RadiusY = +2},
                                                          New clsDrawInfoXYWHR With {.X1 = +00, .Y1 = +-02, .RadiusX = +2.5, .RadiusY = +2},
                                                           New clsDrawInfoXYWHR With {.X1 = +10, .Y1 = +-02, .RadiusX = +2.5, .RadiusY = +2}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey3),
             .StyleShape = New clsStyleShape()
        })
        '------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
           .State = Enum_DrawInfoState.State2,
           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = -02, .Width = +4, .Height = +10.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -02, .Y1 = -02, .Width = +4, .Height = +10.5},
                                                           New clsDrawInfoXYWHR With {.X1 = +08, .Y1 = -02, .Width = +4, .Height = +10.5}},
           .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedGrey),
           .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })

        ' The red block stays inside the dashed grey block above it (y +1..+5.5 within -2..+8.5).
        obj.DrawInfo.Add(New clsDrawInfo() With {
           .State = Enum_DrawInfoState.State2,
           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = +01, .Width = +4, .Height = +4.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -02, .Y1 = +01, .Width = +4, .Height = +4.5},
                                                           New clsDrawInfoXYWHR With {.X1 = +08, .Y1 = +01, .Width = +4, .Height = +4.5}},
           .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedRed),
           .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +00.5, .Width = +30, .Height = +01}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
             .StyleShape = New clsStyleShape()
        })

        ' The State1 and State2 levers share the same bar at y -4.5..-2.5; the State0 bar above
        ' sits at +0.5..+1.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -04.5, .Width = +30, .Height = +02}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
             .StyleShape = New clsStyleShape()
        })

        ' The State2 lever bar. It covers x -15..+15, so it crosses both dividers at ±5 and spans
        ' all three poles. It covers y -4.5..-2.5, since -4.5 + 2 = -2.5. Its top edge matches the
        ' top of the State0 fuse bodies at -4.5 and lies 1 unit below the ID strip's lower edge at
        ' -10 + 4.5 = -5.5. Moving this bar upward by more than 1 unit would make it overlap that
        ' strip.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State2,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -04.5, .Width = +30, .Height = +02}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
             .StyleShape = New clsStyleShape()
        })
        '#############################################################################################################################
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State0,
             .Primitive = Enum_DrawInfoPrimitive.LineStrip,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +07},
                                                          New clsDrawInfoXYWHR With {.X1 = +15, .Y1 = +07}
                                                      },
             .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
             .StyleShape = New clsStyleShape()
        })

        ' The low runs drop to y = +3.5 in State1 and State2, against +7 in State0.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = Enum_DrawInfoPrimitive.LineStrip,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +15, .Y1 = +03.5}
                                                      },
             .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
             .StyleShape = New clsStyleShape()
        })

        ' Identical to the State1 strip; keep the two in step.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = -06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +04, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +06, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +09},
                                                          New clsDrawInfoXYWHR With {.X1 = +14, .Y1 = +03.5},
                                                          New clsDrawInfoXYWHR With {.X1 = +15, .Y1 = +03.5}
                                                      },
            .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape()
        })

        ' ID strip, then a final outline of the full 30 x 40 body, as in the standard variant.
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = +30, .Height = +4.5}},
             .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_ID),
             .StyleShape = New clsStyleShape()
        })
        '-----------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = +30, .Height = +40}},
             .StyleColor = New clsStyleColor().WithBlackTransparent,
             .StyleShape = New clsStyleShape()
        })
    End Sub

End Module
