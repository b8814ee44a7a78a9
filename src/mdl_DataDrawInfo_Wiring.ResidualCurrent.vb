' Builds vector symbol definitions for three switching devices by appending clsDrawInfo entries to
' the DrawInfo list of the clsObject passed in, with one Sub per device. Each entry pairs a State
' tag (State0, State1, State2 or Always) with a primitive kind, a list of clsDrawInfoXYWHR
' coordinate records, and new clsStyleColor and clsStyleShape objects; which record fields are set
' depends on the primitive. The Subs only append, so calling one twice on the same object leaves
' every entry in the list twice. Coordinates use a local frame centred on x = 0, with pole axes 5
' units apart (±2.5, plus ±7.5 for four poles) and leads starting at y = -5.
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Builds four identical pole groups, each shifted +5 in x from the last, with axes at -7.5,
    ''' -2.5, 2.5 and 7.5. State0 gets tilted outlines and slanted lines, and State1 gets narrower
    ''' outlines with near-upright lines. State2 redraws the State1 outlines with mdl_const.CCRed
    ''' and splits the State1 lines in two. Leads, bars and circles are shared under Always. Every
    ''' record list holds its four poles in left-to-right order.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker4P(obj As clsObject)
        ' This is the State0 outline for the first pole. Only X1/Y1 are set, and the points
        ' (-8.5,3), (-6.5,2), (-8.3,-2), (-10.3,-1) form a quadrilateral leaning the same way as
        ' the State0 slanted line from (-10,-3) to (-7.5,2.5) further down.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.5F, .Y1 = 3.0F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 2.0F},
                New clsDrawInfoXYWHR With {.X1 = -8.3F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -10.3F, .Y1 = -1.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This is the first pole's quadrilateral moved +5 in x: every X1 is the earlier one plus 5
        ' (-8.5 becomes -3.5, -10.3 becomes -5.3), and the Y1 values are unchanged. Reshaping one
        ' pole means editing all four entries the same way.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 3.0F},
                New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 2.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.3F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -5.3F, .Y1 = -1.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This is the third pole, shifted another +5 in x. Adding 5 to -5.3 gives the -0.3 here,
        ' so this outline crosses x = 0 while its axis sits at 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 3.0F},
                New clsDrawInfoXYWHR With {.X1 = 3.5F, .Y1 = 2.0F},
                New clsDrawInfoXYWHR With {.X1 = 1.7F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -0.3F, .Y1 = -1.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This is the fourth and last State0 outline, near the 7.5 axis. Its leftmost point, 4.7,
        ' stays clear of the third outline's rightmost point, 3.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 6.5F, .Y1 = 3.0F},
                New clsDrawInfoXYWHR With {.X1 = 8.5F, .Y1 = 2.0F},
                New clsDrawInfoXYWHR With {.X1 = 6.7F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = 4.7F, .Y1 = -1.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' One Line entry carries all four State0 slanted lines, each drawn from (X1,Y1) to
        ' (X2,Y2). Each line's top end sits on its pole axis at y = 2.5, where the upper Always
        ' lead starts, and its bottom end sits 2.5 to the left at y = -3. For the first pole that
        ' gives (-10,-3) to (-7.5,2.5). The entry uses the default clsStyleColor rather than
        ' WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10.0F, .Y1 = -3.0F, .X2 = -7.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -3.0F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -3.0F, .X2 = 2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 5.0F, .Y1 = -3.0F, .X2 = 7.5F, .Y2 = 2.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' State1 outlines lean much less than State0. The right edge runs from (-6.5,2.5) down to
        ' (-6.9,-2), a shift of only 0.4 in x over 4.5 in y, which matches the steeper State1 line
        ' below.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -6.9F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -8.9F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This is the second pole's State1 outline: the first pole's points shifted +5 in x, with
        ' the same Y1 values.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -1.9F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.9F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This is the third pole's State1 outline, again +5 in x. Its right edge runs from 3.5 at
        ' the top to 3.1 at the bottom.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = 3.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 3.1F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = 1.1F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This is the fourth pole's State1 outline. State2 repeats these same four outlines point
        ' for point.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 6.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = 8.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 8.1F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = 6.1F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' State1 slanted lines keep the same top end (axis, 2.5) as State0. Their bottom end
        ' starts only 0.5 left of the axis, e.g. (-8,-3) to (-7.5,2.5), so each line is far closer
        ' to upright than with the 2.5 offset of State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = -3.0F, .X2 = -7.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = -3.0F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.0F, .Y1 = -3.0F, .X2 = 2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.0F, .Y1 = -3.0F, .X2 = 7.5F, .Y2 = 2.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' State2 copies the State1 outline coordinates exactly. Only the StyleColor differs: it is
        ' built from System.Drawing.Color.Black and mdl_const.CCRed instead of
        ' WithBlackTransparent. Any edit to a State1 outline has to be repeated here, or the two
        ' states no longer match.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -6.9F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -8.9F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor(System.Drawing.Color.Black, mdl_const.CCRed),
            .StyleShape = New clsStyleShape()
            })
        ' This is the second pole's State2 outline. It is identical to its State1 counterpart
        ' apart from the colour pair.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -1.9F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.9F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor(System.Drawing.Color.Black, mdl_const.CCRed),
            .StyleShape = New clsStyleShape()
            })
        ' This is the third pole's State2 outline, with the same points as the third State1
        ' outline: (1.5,2.7), (3.5,2.5), (3.1,-2), (1.1,-1.8).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = 3.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 3.1F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = 1.1F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor(System.Drawing.Color.Black, mdl_const.CCRed),
            .StyleShape = New clsStyleShape()
            })
        ' This is the fourth pole's State2 outline, with the same points as the fourth State1
        ' outline. It is the last entry using the mdl_const.CCRed pair.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 6.5F, .Y1 = 2.7F},
                New clsDrawInfoXYWHR With {.X1 = 8.5F, .Y1 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 8.1F, .Y1 = -2.0F},
                New clsDrawInfoXYWHR With {.X1 = 6.1F, .Y1 = -1.8F}
                },
            .StyleColor = New clsStyleColor(System.Drawing.Color.Black, mdl_const.CCRed),
            .StyleShape = New clsStyleShape()
            })
        ' State2 draws each State1 slanted line as two pieces with a gap, giving eight records for
        ' four poles. Both pieces lie on the State1 line, which moves 0.5 in x over 5.5 in y. At y
        ' = -0.6 it is at -8 + 0.5×2.4/5.5 ≈ -7.8, and at y = 1.3 it is at ≈ -7.6; these are the
        ' inner ends used here. The gap from y = -0.6 to 1.3 is the same for every pole.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = -3.0F, .X2 = -7.8F, .Y2 = -0.6F},
                New clsDrawInfoXYWHR With {.X1 = -7.6F, .Y1 = 1.3F, .X2 = -7.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = -3.0F, .X2 = -2.8F, .Y2 = -0.6F},
                New clsDrawInfoXYWHR With {.X1 = -2.6F, .Y1 = 1.3F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.0F, .Y1 = -3.0F, .X2 = 2.2F, .Y2 = -0.6F},
                New clsDrawInfoXYWHR With {.X1 = 2.4F, .Y1 = 1.3F, .X2 = 2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.0F, .Y1 = -3.0F, .X2 = 7.2F, .Y2 = -0.6F},
                New clsDrawInfoXYWHR With {.X1 = 7.4F, .Y1 = 1.3F, .X2 = 7.5F, .Y2 = 2.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' These records are shared by every state. Each pole gets three lines: a 1.4-wide
        ' horizontal bar at y = -2.5 spanning axis ± 0.7, a lower lead from y = -5 to -2.5, and an
        ' upper lead from 2.5 to 5. The upper lead starts at y = 2.5, the top end of every slanted
        ' line, while those lines reach down to y = -3, 0.5 below the bar.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.2F, .Y1 = -2.5F, .X2 = -6.8F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = -5.0F, .X2 = -7.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = 2.5F, .X2 = -7.5F, .Y2 = 5.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.2F, .Y1 = -2.5F, .X2 = -1.8F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -5.0F, .X2 = -2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 2.5F, .X2 = -2.5F, .Y2 = 5.0F},
                New clsDrawInfoXYWHR With {.X1 = 1.8F, .Y1 = -2.5F, .X2 = 3.2F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = -5.0F, .X2 = 2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 2.5F, .X2 = 2.5F, .Y2 = 5.0F},
                New clsDrawInfoXYWHR With {.X1 = 6.8F, .Y1 = -2.5F, .X2 = 8.2F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.5F, .Y1 = -5.0F, .X2 = 7.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.5F, .Y1 = 2.5F, .X2 = 7.5F, .Y2 = 5.0F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' Each pole gets one circle at (axis, -1.8) with RadiusX 0.7, which equals the half-width
        ' of the bar at y = -2.5. RadiusY is not set, and the circle uses WithBlackTransparent
        ' like the outlines.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = -1.8F, .RadiusX = 0.7F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -1.8F, .RadiusX = 0.7F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = -1.8F, .RadiusX = 0.7F},
                New clsDrawInfoXYWHR With {.X1 = 7.5F, .Y1 = -1.8F, .RadiusX = 0.7F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
    End Sub
    ''' <summary>
    ''' This is the two-pole variant, with axes at x = -2.5 and 2.5. State0 and State1 hold only
    ''' Line entries, while the Always entries add leads, a small square, dashed lines and a band
    ''' closed by arcs. Unlike the four-pole switch above, it has no LineLoop outlines and no State2
    ''' entries.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ResidualCurrentCircuitBreaker2P(obj As clsObject)
        ' These are the State0 slanted lines, one per pole. Each rises from 2.5 left of the axis
        ' at y = -3 to the axis at y = 2.5, the same geometry as the switch's State0 lines.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -3.0F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -3.0F, .X2 = 2.5F, .Y2 = 2.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' For each pole, State1 draws a bar at y = -2.5 from 0.6 left of the axis to the axis,
        ' plus a line from (axis-0.5, -3) to (axis, 2.5). The last record, (1.5,0)-(2.0,0),
        ' extends the y = 0 dash row toward the second pole. At y = 0 that pole's State1 line is
        ' at 2 + 0.5×3/5.5 ≈ 2.27, just past the dash end at 2.0. Its State0 line there is at 0 +
        ' 2.5×3/5.5 ≈ 1.36, left of the dash.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -3.1F, .Y1 = -2.5F, .X2 = -2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = -3.0F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 1.9F, .Y1 = -2.5F, .X2 = 2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.0F, .Y1 = -3.0F, .X2 = 2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 0.0F, .X2 = 2.0F, .Y2 = 0.0F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' The Always leads run from y = -5 to -2.5 below and from 2.5 to 7.5 above. The upper
        ' leads are 2.5 longer than the switch's, so they cross the band lines at y = 4 and y = 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -5.0F, .X2 = -2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 2.5F, .X2 = -2.5F, .Y2 = 7.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = -5.0F, .X2 = 2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 2.5F, .X2 = 2.5F, .Y2 = 7.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' This is a small square to the left of the poles. X1 = -7.5 with Width 2 covers -7.5 to
        ' -5.5, and its middle, -6.5, is where the next entry places its vertical line and rising
        ' dashes. Y1 = -1 with Height 2 covers -1 to 1 around the y = 0 line.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = -1.0F, .Width = 2.0F, .Height = 2.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' Always line work, in this order: a 1-high tick at x = -8, a solid line along y = 0 from
        ' -8 to -5, and a 3-high vertical at x = -6.5. Then come six 0.5-long dashes along y = 0
        ' from -4.5 to 1.0 with 0.5 gaps, three dashes rising at x = -6.5 from y = 2 to 4.5, and
        ' three dashes along y = 4.5 from -6.5 to -4.0. Last are two lines at y = 4 and y = 5 from
        ' -3 to 3. The X2 value of -0.0 equals 0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = -0.5F, .X2 = -8.0F, .Y2 = 0.5F},
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = 0.0F, .X2 = -5.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = -1.5F, .X2 = -6.5F, .Y2 = 1.5F},
                New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 0.0F, .X2 = -4.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 0.0F, .X2 = -3.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 0.0F, .X2 = -2.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 0.0F, .X2 = -1.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -0.5F, .Y1 = 0.0F, .X2 = -0.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 0.5F, .Y1 = 0.0F, .X2 = 1.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 2.0F, .X2 = -6.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 3.0F, .X2 = -6.5F, .Y2 = 3.5F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 4.0F, .X2 = -6.5F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 4.5F, .X2 = -6.0F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 4.5F, .X2 = -5.0F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 4.5F, .X2 = -4.0F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = 4.0F, .X2 = 3.0F, .Y2 = 4.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = 5.0F, .X2 = 3.0F, .Y2 = 5.0F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' Two 180-degree arcs of radius 0.5 sit at (-3, 4.5) and (3, 4.5), starting at 90 and 270
        ' degrees respectively. The radius is half the 1.0 gap between the y = 4 and y = 5 lines
        ' of the previous entry, and X1 matches those lines' ends at ±3. Any change to the band
        ' width must move these X1 values too.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = 4.5F, .RadiusX = 0.5F, .RadiusY = 0.5F, .ArcStart = 90.0F, .ArcSize = 180.0F},
                New clsDrawInfoXYWHR With {.X1 = 3.0F, .Y1 = 4.5F, .RadiusX = 0.5F, .RadiusY = 0.5F, .ArcStart = 270.0F, .ArcSize = 180.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
    End Sub
    ''' <summary>
    ''' This is the four-pole variant of the residual-current symbol. The pole axes move to -7.5,
    ''' -2.5, 2.5 and 7.5, the square and dashed lines shift 5 units further left, and the band
    ''' widens to span -8 to 8.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ResidualCurrentCircuitBreaker4P(obj As clsObject)
        ' These State0 slanted lines use the same four records as the switch's State0 Line entry:
        ' (axis-2.5, -3) to (axis, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10.0F, .Y1 = -3.0F, .X2 = -7.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -3.0F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -3.0F, .X2 = 2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 5.0F, .Y1 = -3.0F, .X2 = 7.5F, .Y2 = 2.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' For each pole, State1 draws a 0.6-long bar at y = -2.5 ending on the axis and a line
        ' from (axis-0.5, -3) up to (axis, 2.5). Only the last pole gets the extra y = 0 dash,
        ' (6.5,0)-(7.0,0). It continues the row after the last Always dash (5.5 to 6.0) and stops
        ' short of that pole's State1 line at x ≈ 7 + 0.5×3/5.5 ≈ 7.27.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.1F, .Y1 = -2.5F, .X2 = -7.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = -3.0F, .X2 = -7.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -3.1F, .Y1 = -2.5F, .X2 = -2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -3.0F, .Y1 = -3.0F, .X2 = -2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 1.9F, .Y1 = -2.5F, .X2 = 2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.0F, .Y1 = -3.0F, .X2 = 2.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 6.9F, .Y1 = -2.5F, .X2 = 7.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.0F, .Y1 = -3.0F, .X2 = 7.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = 6.5F, .Y1 = 0.0F, .X2 = 7.0F, .Y2 = 0.0F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' Always leads for all four poles run from y = -5 to -2.5 and from 2.5 to 7.5. The upper
        ' leads reach past the band drawn between y = 4 and y = 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = -5.0F, .X2 = -7.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = 2.5F, .X2 = -7.5F, .Y2 = 7.5F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -5.0F, .X2 = -2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 2.5F, .X2 = -2.5F, .Y2 = 7.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = -5.0F, .X2 = 2.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 2.5F, .X2 = 2.5F, .Y2 = 7.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.5F, .Y1 = -5.0F, .X2 = 7.5F, .Y2 = -2.5F},
                New clsDrawInfoXYWHR With {.X1 = 7.5F, .Y1 = 2.5F, .X2 = 7.5F, .Y2 = 7.5F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' The square moves to X1 = -12.5, exactly 5 left of the two-pole position. It now covers
        ' -12.5 to -10.5, with its middle at -11.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -12.5F, .Y1 = -1.0F, .Width = 2.0F, .Height = 2.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
        ' This follows the two-pole line entry shifted 5 left: an end tick at x = -13, a solid y =
        ' 0 line from -13 to -10, and a vertical through x = -11.5. It then draws sixteen 0.5-long
        ' dashes along y = 0 from -9.5 to 6.0, plus the rising dashes at x = -11.5 and the level
        ' dashes at y = 4.5. The band lines at y = 4 and y = 5 now span -8 to 8, covering all four
        ' upper leads.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -13.0F, .Y1 = -0.5F, .X2 = -13.0F, .Y2 = 0.5F},
                New clsDrawInfoXYWHR With {.X1 = -13.0F, .Y1 = 0.0F, .X2 = -10.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -11.5F, .Y1 = -1.5F, .X2 = -11.5F, .Y2 = 1.5F},
                New clsDrawInfoXYWHR With {.X1 = -9.5F, .Y1 = 0.0F, .X2 = -9.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -8.5F, .Y1 = 0.0F, .X2 = -8.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = 0.0F, .X2 = -7.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 0.0F, .X2 = -6.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 0.0F, .X2 = -5.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 0.0F, .X2 = -4.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 0.0F, .X2 = -3.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 0.0F, .X2 = -2.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 0.0F, .X2 = -1.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -0.5F, .Y1 = 0.0F, .X2 = 0.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 0.5F, .Y1 = 0.0F, .X2 = 1.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 0.0F, .X2 = 2.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 0.0F, .X2 = 3.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 3.5F, .Y1 = 0.0F, .X2 = 4.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 4.5F, .Y1 = 0.0F, .X2 = 5.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = 5.5F, .Y1 = 0.0F, .X2 = 6.0F, .Y2 = 0.0F},
                New clsDrawInfoXYWHR With {.X1 = -11.5F, .Y1 = 2.0F, .X2 = -11.5F, .Y2 = 2.5F},
                New clsDrawInfoXYWHR With {.X1 = -11.5F, .Y1 = 3.0F, .X2 = -11.5F, .Y2 = 3.5F},
                New clsDrawInfoXYWHR With {.X1 = -11.5F, .Y1 = 4.0F, .X2 = -11.5F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -11.5F, .Y1 = 4.5F, .X2 = -11.0F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -10.5F, .Y1 = 4.5F, .X2 = -10.0F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -9.5F, .Y1 = 4.5F, .X2 = -9.0F, .Y2 = 4.5F},
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = 4.0F, .X2 = 8.0F, .Y2 = 4.0F},
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = 5.0F, .X2 = 8.0F, .Y2 = 5.0F}
                },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
            })
        ' These arcs close the band at x = -8 and x = 8, using the same 0.5 radius, y = 4.5 and
        ' start angles as the two-pole version. Their X1 values must follow the band line ends in
        ' the previous entry whenever the width changes.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.0F, .Y1 = 4.5F, .RadiusX = 0.5F, .RadiusY = 0.5F, .ArcStart = 90.0F, .ArcSize = 180.0F},
                New clsDrawInfoXYWHR With {.X1 = 8.0F, .Y1 = 4.5F, .RadiusX = 0.5F, .RadiusY = 0.5F, .ArcStart = 270.0F, .ArcSize = 180.0F}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
            })
    End Sub


End Module
