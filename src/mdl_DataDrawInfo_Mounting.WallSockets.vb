' Builds fixed vector drawings for six wall-mounted device kinds by appending clsDrawInfo entries
' to the DrawInfo list of a passed-in clsObject. Each entry pairs one primitive kind and one
' colour and shape style with a list of clsDrawInfoXYWHR geometry records, so every record in a
' list shares that style. Entries are tagged Always, State0 or State1. The State0 and State1
' entries here repeat the same geometry with a different fill, so only colour differs between
' those states. Coordinates are centred on the object's origin, and the subs only call Add and
' never clear, so calling one twice on the same object appends its entries a second time.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Draws the 1016A_L wall socket as a 13 by 25 body with three small plates, two pins per plate
    ''' and a marker. Every entry is Always, so the picture does not change with state, and the
    ''' geometry spans x -6.5..6.5 and y -12.5..12.5 around the origin.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevSocket1016A_L(ByVal obj As clsObject)
        ' The body is first in the list. X1,Y1 is the minimum corner, so -6.5 plus width 13 ends
        ' at 6.5 and -12.5 plus height 25 ends at 12.5, which centres the body on the origin.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
            .StyleShape = New clsStyleShape()
        })
        ' Three 5 by 3 plates share one CCGrey80 style. The first spans x -5.5..-0.5 and y
        ' -11.5..-8.5, centre (-3,-10), and the other two centre on (3,0) and (3,10). The pin
        ' circles below are placed against these centres, so moving a plate means moving its two
        ' circles too.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -11.5, .Width = 5, .Height = 3},
                New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = -1.5, .Width = 5, .Height = 3},
                New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 8.5, .Width = 5, .Height = 3}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
            .StyleShape = New clsStyleShape()
        })
        ' Six radius-1 circles, two per plate, each pair offset 1 either side of its plate's
        ' centre. The circles at -4 and -2 straddle x -3 at y -10, while 2 and 4 straddle x 3 at y
        ' 0 and y 10. A radius-1 circle at x -4 reaches -5, still inside the plate edge at -5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 0, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 0, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 10, .RadiusX = 1}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
            .StyleShape = New clsStyleShape()
        })
        ' Radius-2 circle at (3,-5) styled with WithWhiteTransparent. Its centre x of 3 is shared
        ' by every stroke in the next entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = -5, .RadiusX = 2}
            },
            .StyleColor = (New clsStyleColor).WithWhiteTransparent(),
            .StyleShape = New clsStyleShape()
        })
        ' Four strokes centred on x 3. The first is vertical, from y -6.5 to the circle centre at
        ' -5. Then come horizontal bars 3, 2 and 1 units wide at y -5, -4.5 and -4, each 0.5
        ' further in +Y and 1 unit shorter than the last.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = -6.5, .X2 = 3, .Y2 = -5},
                New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -5, .X2 = 4.5, .Y2 = -5},
                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -4.5, .X2 = 4, .Y2 = -4.5},
                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -4, .X2 = 3.5, .Y2 = -4}
            },
            .StyleColor = (New clsStyleColor).WithWhiteTransparent(),
            .StyleShape = New clsStyleShape()
        })

    End Sub
    ''' <summary>
    ''' Uses the same kinds of entries and styles as the 1016A_L socket, on a body twice as wide (26
    ''' by 25). The plates move to three of the four corners and the marker moves to the right half.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevSocketSchuko_F(ByVal obj As clsObject)
        ' -13 plus width 26 ends at 13, so the body is still centred on the origin, with the same
        ' y range -12.5..12.5 as the narrower socket.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -13, .Y1 = -12.5, .Width = 26, .Height = 25}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
            .StyleShape = New clsStyleShape()
        })
        ' Plates sit at top right (x 7..12), bottom left (x -12..-7) and bottom right, with y
        ' either -11.5..-8.5 or 8.5..11.5. Their centres are (9.5,-10), (-9.5,10) and (9.5,10),
        ' and each plate sits 1 unit in from the body's edges at ±13 and ±12.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +7, .Y1 = -11.5, .Width = 5, .Height = 3},
                New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = +8.5, .Width = 5, .Height = 3},
                New clsDrawInfoXYWHR With {.X1 = +7, .Y1 = +8.5, .Width = 5, .Height = 3}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
            .StyleShape = New clsStyleShape()
        })
        ' As in the narrower socket, each pair straddles its plate centre by 1: 8.5 and 10.5
        ' around 9.5, and -10.5 and -8.5 around -9.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = -10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = +10.5, .Y1 = -10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = -10.5, .Y1 = +10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = +10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = +10, .RadiusX = 1},
                New clsDrawInfoXYWHR With {.X1 = +10.5, .Y1 = +10, .RadiusX = 1}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
            .StyleShape = New clsStyleShape()
        })
        ' The marker circle is the 1016A_L one moved by (+6.5,+10): 3 + 6.5 = 9.5 and -5 + 10 = 5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = +5, .RadiusX = 2}
            },
            .StyleColor = (New clsStyleColor).WithWhiteTransparent(),
            .StyleShape = New clsStyleShape()
        })
        ' Each stroke is the matching 1016A_L stroke shifted by the same (+6.5,+10); for example
        ' (3,-6.5) becomes (9.5,3.5). The bars therefore still shrink from 3 to 1 units in the +Y
        ' direction, and editing one marker without the other makes the two sockets disagree.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = +3.5, .X2 = +9.5, .Y2 = +5},
                New clsDrawInfoXYWHR With {.X1 = +8, .Y1 = +5, .X2 = +11, .Y2 = +5},
                New clsDrawInfoXYWHR With {.X1 = +8.5, .Y1 = +5.5, .X2 = +10.5, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +9, .Y1 = +6, .X2 = +10, .Y2 = +6}
            },
            .StyleColor = (New clsStyleColor).WithWhiteTransparent(),
            .StyleShape = New clsStyleShape()
        })

    End Sub

    ''' <summary>
    ''' Front view of the 1016A_L socket: a plain outline that is always present, plus a centre dot
    ''' and four arcs. The dot and arcs exist twice, once tagged State0 with CCGrey05 and once
    ''' tagged State1 with CCRed.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrontSocket1016A_L(ByVal obj As clsObject)
        ' Same -6.5..6.5 by -12.5..12.5 box as the wall view, but as a plain Rectangle with
        ' default colour.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = -12.5, .Width = 13, .Height = 25}
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
        ' Centre dot of radius 1.5 at the origin for State0. The State1 entry further down repeats
        ' it with CCRed fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = +1.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
            .StyleShape = New clsStyleShape()
        })
        ' The lower two arcs are the upper two turned 180 degrees about the origin: y flips sign
        ' and each start grows by 180, so 130 becomes 310 and 334 becomes 514, wrapped to 154. The
        ' 1.5 arcs sweep 280 degrees, leaving 80 degree gaps centred on 90 (upper) and 270
        ' (lower). The 1.25 arcs leave 128 degree gaps centred on 270 (upper) and 90 (lower), so
        ' each pair's openings face opposite ways.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = -7.5, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 130, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = -6, .RadiusX = 1.25, .RadiusY = 1.25, .ArcStart = 334, .ArcSize = 232},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +7.5, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 310, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6, .RadiusX = 1.25, .RadiusY = 1.25, .ArcStart = 154, .ArcSize = 232}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
            .StyleShape = New clsStyleShape()
        })
        ' State1 copy of the centre dot. Only the fill differs from the State0 one, so geometry
        ' edits must be made in both.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = +1.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCRed),
            .StyleShape = New clsStyleShape()
        })
        ' Identical arc list to the State0 entry, filled CCRed; the two lists must be kept in
        ' step.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = -7.5, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 130, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = -6, .RadiusX = 1.25, .RadiusY = 1.25, .ArcStart = 334, .ArcSize = 232},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +7.5, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 310, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6, .RadiusX = 1.25, .RadiusY = 1.25, .ArcStart = 154, .ArcSize = 232}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCRed),
            .StyleShape = New clsStyleShape()
        })
    End Sub
    ''' <summary>
    ''' Front view of the Schuko_F socket: a 26 by 25 outline, a 10.5 radius disc with two side
    ''' tabs, and two small CCGold bars. It also has a state-coloured centre dot with four arcs laid
    ''' along the x axis.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrontSocketSchuko_F(ByVal obj As clsObject)
        ' Same -13..13 by -12.5..12.5 box as the wall Schuko_F view.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -13, .Y1 = -12.5, .Width = 26, .Height = 25}
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' Side tabs 2.5 wide and 9 tall, at x -12..-9.5 and 9.5..12 and y -4.5..4.5. Their border
        ' colour is Color.Transparent, so their outlines come only from the Line entry below,
        ' which leaves out the inner edge.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = -4.5, .Width = 2.5, .Height = 9},
                New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = -4.5, .Width = 2.5, .Height = 9}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCGrey90),
            .StyleShape = New clsStyleShape()
        })

        ' The disc is filled like the tabs and has a transparent border. Its outline comes from
        ' the two arcs below, which skip the parts where the tabs join.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 10.5}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCGrey90),
            .StyleShape = New clsStyleShape()
        })

        ' Two 1 by 2.5 bars on the y axis. The top one spans y -10.5..-8, starting on the disc
        ' edge, and the bottom one spans 8..10.5, ending on it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -10.5, .Width = 1, .Height = 2.5},
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +8, .Width = 1, .Height = 2.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape()
        })
        ' Three strokes per tab trace its top, outer side and bottom, from x ±9.5 out to ±12 and
        ' back. The inner edge at ±9.5 is left open so the tab reads as one shape with the disc.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = -4.5, .X2 = -12, .Y2 = -4.5},
                New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = -4.5, .X2 = -12, .Y2 = +4.5},
                New clsDrawInfoXYWHR With {.X1 = -12, .Y1 = +4.5, .X2 = -9.5, .Y2 = +4.5},
                New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = -4.5, .X2 = +12, .Y2 = -4.5},
                New clsDrawInfoXYWHR With {.X1 = +12, .Y1 = -4.5, .X2 = +12, .Y2 = +4.5},
                New clsDrawInfoXYWHR With {.X1 = +12, .Y1 = +4.5, .X2 = +9.5, .Y2 = +4.5}
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
        ' The start angles 25.5 and 205.5 make the arc ends meet the tab corners. Taking angles
        ' from +X toward +Y, 10.5 times cos 25.5 is about 9.48 and 10.5 times sin 25.5 about 4.52,
        ' close to (9.5,4.5). Each 129 degree arc ends at 154.5 or 334.5, leaving 51 degree gaps
        ' centred on 180 and 0, where the tabs sit.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 10.5, .RadiusY = 10.5, .ArcStart = 180 + 25.5, .ArcSize = 129},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 10.5, .RadiusY = 10.5, .ArcStart = +25.5, .ArcSize = 129}
            },
            .StyleColor = (New clsStyleColor).WithBlackTransparent(),
            .StyleShape = New clsStyleShape()
        })

        ' State0 centre dot, with the same size and fill as in the 1016A_L front view.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = +1.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
            .StyleShape = New clsStyleShape()
        })

        ' The 1016A_L front-view arc pattern turned by -90 degrees, so the pairs lie on the x
        ' axis: 130 minus 90 gives the start 40. The right pair is the left pair turned 180
        ' degrees, so 40 becomes 220 and 240 becomes 420, wrapped to 60. Here both radii are 1.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 40, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 60 + 180, .ArcSize = 180 + 60},
                New clsDrawInfoXYWHR With {.X1 = +7.5, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 220, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = +6, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 60, .ArcSize = 180 + 60}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
            .StyleShape = New clsStyleShape()
        })

        ' State1 counterpart of the centre dot, with CCRed fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = +1.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCRed),
            .StyleShape = New clsStyleShape()
        })

        ' Copy of the State0 arc list with CCRed fill; both lists must change together.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 40, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 60 + 180, .ArcSize = 180 + 60},
                New clsDrawInfoXYWHR With {.X1 = +7.5, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 220, .ArcSize = 360 - 80},
                New clsDrawInfoXYWHR With {.X1 = +6, .Y1 = +0, .RadiusX = 1.5, .RadiusY = 1.5, .ArcStart = 60, .ArcSize = 180 + 60}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCRed),
            .StyleShape = New clsStyleShape()
        })

    End Sub


    ''' <summary>
    ''' Draws the LightBulb: a glass shape whose fill depends on state, with a neck, a hatched base
    ''' and a cap stacked in +Y below it. Only the glass depends on state; everything else is tagged
    ''' Always.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevLightBulb(ByVal obj As clsObject)
        ' ArcClosed of radius 10 sweeping 216 degrees from 162 to 378, that is 18, leaving a 144
        ' degree gap centred on 90. Taking angles from +X toward +Y, the ends fall at (±9.51,
        ' 3.09), which the neck outline below picks up at (±9.5, 3).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.ArcClosed,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 10, .RadiusY = 10, .ArcStart = 180 - 18, .ArcSize = 360 - 144}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
            .StyleShape = New clsStyleShape()
        })

        ' Same closed arc for State1, with Color.Khaki fill instead of CCGrey90; its geometry must
        ' match the State0 one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.ArcClosed,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 10, .RadiusY = 10, .ArcStart = 180 - 18, .ArcSize = 360 - 144}
            },
            .StyleColor = New clsStyleColor(Color.Black, Color.Khaki),
            .StyleShape = New clsStyleShape()
        })

        ' Four-point loop tapering from 19 wide at y 3, where it meets the glass arc ends, to 10
        ' wide at y 20, where the base rectangle starts.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = +3},
                New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = +3},
                New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = +20},
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +20}
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
        ' Base rectangle at x -5..5, y 20..27.5. Its height of 7.5 is five steps of 1.5, which the
        ' hatch lines below rely on.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +20, .Width = 10, .Height = 7.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
            .StyleShape = New clsStyleShape()
        })
        ' Five slanted strokes, each dropping 1.5 in y from left to right. The first runs from
        ' (-5,21.5) to (5,20) and the last from (-5,27.5) to (5,26), so together they cover the
        ' base from its top edge at 20 to its bottom at 27.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +21.5, .X2 = +5, .Y2 = +20},
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +23, .X2 = +5, .Y2 = +21.5},
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +24.5, .X2 = +5, .Y2 = +23},
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +26, .X2 = +5, .Y2 = +24.5},
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +27.5, .X2 = +5, .Y2 = +26}
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
        ' Cap loop narrowing from 10 wide at y 27.5 to 5 wide at y 30, styled with WithBlack.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +27.5},
                New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = +27.5},
                New clsDrawInfoXYWHR With {.X1 = +2.5, .Y1 = +30},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = +30}
            },
            .StyleColor = (New clsStyleColor).WithBlack(),
            .StyleShape = New clsStyleShape()
        })
        ' Thin 5 by 0.5 strip at y 30..30.5 closing the cap's narrow end.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = +30, .Width = 5, .Height = 0.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
            .StyleShape = New clsStyleShape()
        })

    End Sub

    ''' <summary>
    ''' Draws the JBox1 as a filled rounded panel with an inset thick frame and matching details at
    ''' its four corners, all tagged Always.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevJBox1(ByVal obj As clsObject)
        ' Outer panel at x -36..36, y -26.5..26.5 (72 by 53), filled with an opaque Color.FromArgb
        ' colour since alpha is 255.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -36, .Y1 = -26.5, .Width = 72, .Height = 53}
            },
            .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 164, 192, 244)),
            .StyleShape = New clsStyleShape()
        })
        ' Frame inset by 2.5 on every side (67 by 48, x -33.5..33.5, y -24..24), with a
        ' transparent fill so the panel shows through. It is the only entry in this module passing
        ' a non-default clsStyleShape, with border size Px5 and Solid.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -33.5, .Y1 = -24, .Width = 67, .Height = 48}
            },
            .StyleColor = New clsStyleColor(Color.FromArgb(255, 18, 68, 161), Color.Transparent),
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })
        ' Four radius-1.5 circles at (±32, ±22.5), each 1.5 in from the frame's x and y edges and
        ' drawn in the frame colour.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -32, .Y1 = -22.5, .RadiusX = 1.5},
                New clsDrawInfoXYWHR With {.X1 = +32, .Y1 = -22.5, .RadiusX = 1.5},
                New clsDrawInfoXYWHR With {.X1 = -32, .Y1 = +22.5, .RadiusX = 1.5},
                New clsDrawInfoXYWHR With {.X1 = +32, .Y1 = +22.5, .RadiusX = 1.5}
            },
            .StyleColor = New clsStyleColor(Color.FromArgb(255, 18, 68, 161), Color.FromArgb(255, 18, 68, 161)),
            .StyleShape = New clsStyleShape()
        })
        ' Two 1.5 squares per corner. If X1,Y1 is read as the minimum corner, as the rectangles in
        ' this module use it, the top-left pair covers x -32..-30.5 at y -24..-22.5 and x
        ' -33.5..-32 at y -22.5..-21, each touching the frame edge. The other corners mirror this
        ' pair across both axes, which is why the bottom rows use 24 - 1.5 and 24 - 3.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Square,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -32, .Y1 = -24, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = -32 - 1.5, .Y1 = -24 + 1.5, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = +32 - 1.5, .Y1 = -24, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = +32, .Y1 = -24 + 1.5, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = -32, .Y1 = +24 - 1.5, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = -32 - 1.5, .Y1 = +24 - 3, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = +32 - 1.5, .Y1 = +24 - 1.5, .Width = 1.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = +32, .Y1 = +24 - 3, .Width = 1.5, .Height = 1.5}
            },
            .StyleColor = New clsStyleColor(Color.FromArgb(255, 18, 68, 161), Color.FromArgb(255, 18, 68, 161)),
            .StyleShape = New clsStyleShape()
        })

        ' Radius-0.5 circles on the same four centres, in a darker opaque colour. They are
        ' concentric with the radius-1.5 circles and added after them in the list.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -32, .Y1 = -22.5, .RadiusX = 0.5},
                New clsDrawInfoXYWHR With {.X1 = +32, .Y1 = -22.5, .RadiusX = 0.5},
                New clsDrawInfoXYWHR With {.X1 = -32, .Y1 = +22.5, .RadiusX = 0.5},
                New clsDrawInfoXYWHR With {.X1 = +32, .Y1 = +22.5, .RadiusX = 0.5}
            },
            .StyleColor = New clsStyleColor(Color.FromArgb(255, 11, 39, 91), Color.FromArgb(255, 11, 39, 91)),
            .StyleShape = New clsStyleShape()
        })


    End Sub


End Module
