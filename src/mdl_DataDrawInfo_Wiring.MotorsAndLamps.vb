' Builds the vector symbols for several wiring components (fuses, a thermal relay, motors and
' signal lamps) by appending clsDrawInfo entries to the DrawInfo collection of the clsObject
' passed in. Each routine only adds entries and never removes or replaces any, so the object's
' collection should hold no earlier symbol geometry when one is called. Every entry carries a
' State tag (State0, State1, State2 or Always), a primitive kind, a list of clsDrawInfoXYWHR
' coordinate records and its styles. Where a shape must look different per state, the same
' geometry is repeated under each State tag with a different StyleColor. All coordinates are in a
' local frame around the symbol's origin, with connection leads ending on y = ±5 or ±10.
Partial Module mdl_DataDrawInfo_Wiring


    ''' <summary>
    ''' Four-pole fuse with four narrow bodies on a 5-unit pitch at x = -7.5, -2.5, 2.5 and 7.5,
    ''' each with its own conductor. State0 and State1 share the body geometry but differ in its
    ''' style and in the inner conductor segment, which is given only under State0.
    ''' </summary>
    Sub SetDrawInfo_Wiring_ProtectionFuse4P(obj As clsObject)
        ' Bodies are given by corner plus size. X1 = -8.7 with Width 2.4 spans -8.7 to -6.3,
        ' centred on x = -7.5, and Y1 = -2.5 with Height 5 spans -2.5 to 2.5. Each later rectangle
        ' is shifted by 5 so its centre sits on the next pole. Changing the pitch means editing
        ' the X1 values here, in the State1 copy and in both line lists together.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -8.7, .Y1 = -2.5, .Width = 2.4, .Height = 5},
                                                New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = -2.5, .Width = 2.4, .Height = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 6.3, .Y1 = -2.5, .Width = 2.4, .Height = 5}
                                            },
                                            .StyleColor = New clsStyleColor().WithBlackTransparent,
                                            .StyleShape = New clsStyleShape()})
        ' The inner conductor runs from y = -1.5 to 1.5, inside the body. Its ends meet the Always
        ' leads exactly at ±1.5, so each pole reads as one continuous line. It is tagged State0
        ' only, so the State1 entries leave the span between -1.5 and 1.5 without a conductor.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                            .Primitive = Enum_DrawInfoPrimitive.Line,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .X2 = -7.5, .Y2 = 1.5},
                                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5, .X2 = -2.5, .Y2 = 1.5},
                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.5, .X2 = 2.5, .Y2 = 1.5},
                                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5, .X2 = 7.5, .Y2 = 1.5}
                                            },
                                            .StyleColor = New clsStyleColor(),
                                            .StyleShape = New clsStyleShape()})
        ' Same four rectangles as the State0 entry, coordinate for coordinate, but styled with
        ' Color.Black and CCRed instead of WithBlackTransparent. The two lists must stay identical
        ' or the outline will shift between states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -8.7, .Y1 = -2.5, .Width = 2.4, .Height = 5},
                                                New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = -2.5, .Width = 2.4, .Height = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 6.3, .Y1 = -2.5, .Width = 2.4, .Height = 5}
                                            },
                                            .StyleColor = New clsStyleColor(Color.Black, CCRed),
                                            .StyleShape = New clsStyleShape()})
        ' Leads belonging to every state, two per pole: from the outer edge y = -5 to -1.5 and
        ' from 1.5 to 5, giving eight segments for four poles. They cross the body edge at ±2.5
        ' and stop 1 unit inside it, where the State0 inner segment takes over.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                            .Primitive = Enum_DrawInfoPrimitive.Line,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -1.5},
                                                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.5, .X2 = -7.5, .Y2 = 5},
                                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -1.5},
                                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -2.5, .Y2 = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -1.5},
                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.5, .X2 = 2.5, .Y2 = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = -1.5},
                                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 1.5, .X2 = 7.5, .Y2 = 5}
                                            },
                                            .StyleColor = New clsStyleColor(),
                                            .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Three-pole thermal relay with one shared body and, on each pole at x = -5, 0 and 5, a lead
    ''' with a rectangular jog to the right. As with the fuse, State0 and State1 differ only in the
    ''' body's style.
    ''' </summary>
    Sub SetDrawInfo_Wiring_ProtectionThermalRelay3P(obj As clsObject)
        ' X1 = -6.25 with Width 15 spans -6.25 to 8.75, so the body covers all three poles plus
        ' the jog of the rightmost one, which reaches x = 7.5. Height 5 gives y = -2.5 to 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = -2.5, .Width = 15, .Height = 5}
                                            },
                                            .StyleColor = New clsStyleColor().WithBlackTransparent,
                                            .StyleShape = New clsStyleShape()})
        ' Same rectangle as the State0 entry, restyled with Color.Black and CCRed; both must keep
        ' equal X1, Y1, Width and Height.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = -2.5, .Width = 15, .Height = 5}
                                            },
                                            .StyleColor = New clsStyleColor(Color.Black, CCRed),
                                            .StyleShape = New clsStyleShape()})
        ' Fifteen segments, five per pole, each pole tracing the same path offset by 5 in x. For
        ' the pole at x = 0 the path runs (0,-5) to (0,-1.25) to (2.5,-1.25) to (2.5,1.25) to
        ' (0,1.25) to (0,5). Each segment ends where the next one starts, so moving a vertex means
        ' editing both segments that share it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                            .Primitive = Enum_DrawInfoPrimitive.Line,
                                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -1.25},
                                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.25, .X2 = -2.5, .Y2 = -1.25},
                                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.25, .X2 = -2.5, .Y2 = 1.25},
                                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.25, .X2 = -5, .Y2 = 1.25},
                                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.25, .X2 = -5, .Y2 = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.25, .X2 = 2.5, .Y2 = -1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.25, .X2 = 2.5, .Y2 = 1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.25, .X2 = 0, .Y2 = 1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.25, .X2 = 0, .Y2 = 5},
                                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -5, .X2 = 5, .Y2 = -1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -1.25, .X2 = 7.5, .Y2 = -1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.25, .X2 = 7.5, .Y2 = 1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 1.25, .X2 = 5, .Y2 = 1.25},
                                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 1.25, .X2 = 5, .Y2 = 5}
                                            },
                                            .StyleColor = New clsStyleColor(),
                                            .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Motor symbol with three terminals entering from the top: a circle labelled M and 3~, an
    ''' outer arc on the right with a lead running up from it, and, under State1 and State2, an
    ''' inner arc with a triangle at one end. Only the circle's style and the position of that
    ''' triangle change between states; leads, outer arc and labels are tagged Always.
    ''' </summary>
    Sub SetDrawInfo_Wiring_ActuatorMAT3T(obj As clsObject)
        ' Terminal leads start at y = -10. The middle one ends at -7.5, the top of the radius-7.5
        ' circle. The outer ones at x = ±5 end at -5.5, because the circle at x = 5 lies at y =
        ' -sqrt(7.5² - 5²) ≈ -5.59, so they reach just inside the outline. The last two segments
        ' go from (8.75, 0), on the outer arc's radius, out to x = 10 and then up to y = -10,
        ' level with the terminal ends.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                           .Primitive = Enum_DrawInfoPrimitive.Line,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .X2 = -5, .Y2 = -5.5},
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -10, .X2 = 0, .Y2 = -7.5},
                                                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -10, .X2 = 5, .Y2 = -5.5},
                                                New clsDrawInfoXYWHR With {.X1 = 8.75, .Y1 = 0, .X2 = 10, .Y2 = 0},
                                                New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = 0, .X2 = 10, .Y2 = -10}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlackTransparent,
                                           .StyleShape = New clsStyleShape()})

        ' Outer arc of radius 8.75, 1.25 beyond the circle. ArcStart 330 plus ArcSize 60 runs to
        ' 390, past 360, so the arc straddles 0 degrees, which on this radius, measured from the
        ' +x axis, is the point (8.75, 0) where the side lead starts. Both RadiusX and RadiusY are
        ' set here, while the Circle entries set RadiusX alone.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                           .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 8.75, .RadiusY = 8.75, .ArcStart = 330, .ArcSize = 60}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlackTransparent,
                                           .StyleShape = New clsStyleShape()})


        ' State0 body circle, centred at the origin with radius 7.5 given through RadiusX only,
        ' styled WithBlackTransparent. State1 and State2 each add their own copy rather than
        ' sharing this entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                           .Primitive = Enum_DrawInfoPrimitive.Circle,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlackTransparent,
                                           .StyleShape = New clsStyleShape()})

        ' State1 copy of the body circle, styled with Color.Black and CCWhite. The inner arc and
        ' triangle that follow are also tagged State1 and complete this state's look.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                           .Primitive = Enum_DrawInfoPrimitive.Circle,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}
                                           },
                                           .StyleColor = New clsStyleColor(Color.Black, CCWhite),
                                           .StyleShape = New clsStyleShape()})

        ' Inner arc of radius 5 from 225 to 315 degrees (225 plus ArcSize 90). Measured from the
        ' +x axis, 315 degrees lies at about (3.54, -3.54). That is where the following State1
        ' triangle has its right-angle corner, at (3.5, -3.5), with its other points at (3.5,
        ' -4.5) and (2.5, -3.5). The 225-degree end, near (-3.54, -3.54), is left to State2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                           .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 225, .ArcSize = 90}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlackTransparent,
                                           .StyleShape = New clsStyleShape()})
        'Manual  Ein
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                           .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -3.5},
                                                New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -4.5},
                                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3.5}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlack,
                                           .StyleShape = New clsStyleShape()})
        ' State2 repeats the State1 circle and inner arc exactly. The two states are told apart
        ' only by which end of the arc carries the triangle, since the State2 triangle mirrors the
        ' State1 points in x.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                           .Primitive = Enum_DrawInfoPrimitive.Circle,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}
                                           },
                                           .StyleColor = New clsStyleColor(Color.Black, CCWhite),
                                           .StyleShape = New clsStyleShape()})

        ' Same arc as the State1 entry, 225 to 315 degrees at radius 5. The triangle that follows
        ' uses x = -3.5 and -2.5, so it marks the 225-degree end instead.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                           .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 225, .ArcSize = 90}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlackTransparent,
                                           .StyleShape = New clsStyleShape()})
        'Manual  Ein
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                           .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -3.5},
                                                New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -4.5},
                                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlack,
                                           .StyleShape = New clsStyleShape()})
        ' Motor label "M" at the circle's centre in 32 pt Arial, centred. The GL_Text constructor
        ' reads .StyleColor and .StyleText from the object being initialised, and VB assigns
        ' initializer members in the order written. These two must therefore stay listed before
        ' GL_Text, or it would read them before they are set here.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                           .Primitive = Enum_DrawInfoPrimitive.Text,
                                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0}
                                           },
                                           .StyleColor = New clsStyleColor().WithBlackTransparent,
                                           .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt32, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                           .GL_Text = New clsGLText("M", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' Second label "3~" at y = 3.5, below the centre in 18 pt, so it sits under the larger M
        ' inside the radius-7.5 circle. The same member-order rule applies to this initializer.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Text,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 3.5}
                             },
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt18, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("3~", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
    End Sub
    ''' <summary>
    ''' Variant of the previous motor with a second set of three terminals leaving from the bottom.
    ''' Every other entry matches the previous routine value for value, so a change to the shared
    ''' parts has to be made in both routines.
    ''' </summary>
    Sub SetDrawInfo_Wiring_ActuatorMAT6T(obj As clsObject)

        ' The first three and last two segments equal the previous routine's. The three added
        ' segments mirror the top leads across y = 0: the outer ones at x = ±5 run from 5.5 and
        ' the middle one from 7.5 (the circle's bottom), all down to y = 10.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Line,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .X2 = -5, .Y2 = -5.5},
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -10, .X2 = 0, .Y2 = -7.5},
                                        New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -10, .X2 = 5, .Y2 = -5.5},
                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5.5, .X2 = -5, .Y2 = 10},
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 7.5, .X2 = 0, .Y2 = 10},
                                        New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5.5, .X2 = 5, .Y2 = 10},
                                        New clsDrawInfoXYWHR With {.X1 = 8.75, .Y1 = 0, .X2 = 10, .Y2 = 0},
                                        New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = 0, .X2 = 10, .Y2 = -10}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent,
                                   .StyleShape = New clsStyleShape()})

        ' Same outer arc as in the three-terminal motor: radius 8.75 from 330 through 390 degrees,
        ' meeting the side lead at (8.75, 0).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 8.75, .RadiusY = 8.75, .ArcStart = 330, .ArcSize = 60}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent,
                                   .StyleShape = New clsStyleShape()})


        ' State0 body circle, radius 7.5 given by RadiusX only, styled WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent,
                                   .StyleShape = New clsStyleShape()})

        ' State1 body circle with Color.Black and CCWhite, paired with the State1 arc and triangle
        ' that follow.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}
                                   },
                                   .StyleColor = New clsStyleColor(Color.Black, CCWhite),
                                   .StyleShape = New clsStyleShape()})

        ' Radius-5 arc from 225 to 315 degrees. Its 315-degree end, at about (3.54, -3.54), is
        ' where the following State1 triangle has its right-angle corner at (3.5, -3.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                   .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 225, .ArcSize = 90}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent,
                                   .StyleShape = New clsStyleShape()})
        'Manual  Ein
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                   .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -3.5},
                                        New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -4.5},
                                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3.5}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlack,
                                   .StyleShape = New clsStyleShape()})
        ' State2 circle and arc repeat State1; only the triangle moves to the opposite end of the
        ' arc.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}
                                   },
                                   .StyleColor = New clsStyleColor(Color.Black, CCWhite),
                                   .StyleShape = New clsStyleShape()})

        ' Arc identical to the State1 one. The triangle after it mirrors the State1 points in x,
        ' so it marks the 225-degree end near (-3.54, -3.54).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                   .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 225, .ArcSize = 90}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent,
                                   .StyleShape = New clsStyleShape()})
        'Manual  Ein
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                   .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -3.5},
                                        New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -4.5},
                                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlack,
                                   .StyleShape = New clsStyleShape()})
        ' "M" label at the origin in 32 pt. StyleColor and StyleText precede GL_Text because its
        ' constructor reads them from this same initializer.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Text,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0}
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent,
                                   .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt32, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                   .GL_Text = New clsGLText("M", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' "3~" label 3.5 below the centre in 18 pt, under the M; it uses the same initializer
        ' ordering.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Text,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 3.5}
                             },
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt18, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("3~", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Signal lamp made of a radius-2.5 circle with a cross inside and vertical leads to y = ±5.
    ''' The four lamp routines differ only in the colour passed for State1.
    ''' </summary>
    Sub SetDrawInfo_Wiring_SignalingLampRed(obj As clsObject)
        ' Only RadiusX is set, so the centre is whatever X1 and Y1 hold when left unset. The leads
        ' end at y = ±2.5, which meets this circle only when its centre is at the origin.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor().WithBlackTransparent,
              .StyleShape = New clsStyleShape()})

        ' Same circle under State1, styled with Color.Black and CCRed. Its radius must match the
        ' State0 entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor(Color.Black, CCRed),
              .StyleShape = New clsStyleShape()})

        ' Leads run from ±5 to ±2.5, the circle's top and bottom. The cross diagonals run from
        ' (-1.7,-1.7) to (1.7,1.7) and from (1.7,-1.7) to (-1.7,1.7). Their ends lie sqrt(1.7² +
        ' 1.7²) ≈ 2.40 from the centre, just inside the 2.5 radius, so the cross stays clear of
        ' the outline. The entry is tagged Always, so it belongs to every state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                              .Primitive = Enum_DrawInfoPrimitive.Line,
                              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                                  New clsDrawInfoXYWHR With {.X1 = -1.7, .Y1 = -1.7, .X2 = 1.7, .Y2 = 1.7},
                                  New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -1.7, .X2 = -1.7, .Y2 = 1.7}
                              },
                              .StyleColor = New clsStyleColor(),
                              .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Same lamp geometry as the red lamp, with CCYellow as the State1 colour.
    ''' </summary>
    Sub SetDrawInfo_Wiring_SignalingLampYellow(obj As clsObject)
        ' State0 circle, radius 2.5 by RadiusX alone, styled WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor().WithBlackTransparent,
              .StyleShape = New clsStyleShape()})

        ' State1 circle styled with Color.Black and CCYellow; keep its radius equal to the State0
        ' one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor(Color.Black, CCYellow),
              .StyleShape = New clsStyleShape()})

        ' Leads to ±5 and the ±1.7 cross, identical to the red lamp's, ending about 2.40 from the
        ' centre.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                              .Primitive = Enum_DrawInfoPrimitive.Line,
                              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                                  New clsDrawInfoXYWHR With {.X1 = -1.7, .Y1 = -1.7, .X2 = 1.7, .Y2 = 1.7},
                                  New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -1.7, .X2 = -1.7, .Y2 = 1.7}
                              },
                              .StyleColor = New clsStyleColor(),
                              .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Same lamp geometry as the red lamp, with CCGreen as the State1 colour.
    ''' </summary>
    Sub SetDrawInfo_Wiring_SignalingLampGreen(obj As clsObject)
        ' State0 circle, radius 2.5 by RadiusX alone, styled WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor().WithBlackTransparent,
              .StyleShape = New clsStyleShape()})

        ' State1 circle styled with Color.Black and CCGreen; its radius must match the State0
        ' entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor(Color.Black, CCGreen),
              .StyleShape = New clsStyleShape()})

        ' Leads and cross identical to the other lamps; the lead ends at ±2.5 depend on the 2.5
        ' radius above.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                              .Primitive = Enum_DrawInfoPrimitive.Line,
                              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                                  New clsDrawInfoXYWHR With {.X1 = -1.7, .Y1 = -1.7, .X2 = 1.7, .Y2 = 1.7},
                                  New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -1.7, .X2 = -1.7, .Y2 = 1.7}
                              },
                              .StyleColor = New clsStyleColor(),
                              .StyleShape = New clsStyleShape()})
    End Sub

    ''' <summary>
    ''' Same lamp geometry as the red lamp, with CCBlue as the State1 colour.
    ''' </summary>
    Sub SetDrawInfo_Wiring_SignalingLampBlue(obj As clsObject)
        ' State0 circle, radius 2.5 by RadiusX alone, styled WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor().WithBlackTransparent,
              .StyleShape = New clsStyleShape()})

        ' State1 circle styled with Color.Black and CCBlue; its radius must match the State0
        ' entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.RadiusX = 2.5}
                         },
              .StyleColor = New clsStyleColor(Color.Black, CCBlue),
              .StyleShape = New clsStyleShape()})

        ' Leads and cross identical to the other lamps. If the circle radius changes, the lead
        ' ends at ±2.5 and the ±1.7 diagonals must change with it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                              .Primitive = Enum_DrawInfoPrimitive.Line,
                              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                                  New clsDrawInfoXYWHR With {.X1 = -1.7, .Y1 = -1.7, .X2 = 1.7, .Y2 = 1.7},
                                  New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -1.7, .X2 = -1.7, .Y2 = 1.7}
                              },
                              .StyleColor = New clsStyleColor(),
                              .StyleShape = New clsStyleShape()})
    End Sub


End Module
