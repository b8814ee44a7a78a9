' Fills a drawing object's DrawInfo collection with the primitives for two multi-column switch
' symbols: one with three columns 5 units apart at x = -5, 0 and 5, and one with four columns at x
' = -7.5, -2.5, 2.5 and 7.5. Each sub takes an existing clsObject and appends clsDrawInfo entries
' tagged with a State. There are State0, State1 and State2 variants of a slanted contact line and
' the outlined quadrilateral around it, plus Always entries for the fixed leads, short bars and
' circles. Neither sub reads or clears what obj already holds, so each call only adds entries.
Partial Module mdl_DataDrawInfo_Wiring
    ''' <summary>
    ''' Appends fourteen entries: four per state (three loops and one multi-segment line) and two
    ''' Always entries. Every column repeats the same shapes shifted by 5 in x, so editing one
    ''' column means editing the matching coordinates in the other two. A clsStyleColor and
    ''' clsStyleShape are created fresh for every entry, so no style object is shared between
    ''' entries.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker3P(obj As clsObject)

        ' First State0 loop, for the column at x = -5; only X1/Y1 are set, giving four corners.
        ' Its corner average is (-5.9, 0.5), and the State0 line from (-7.5,-3) to (-5,2.5) passes
        ' x = -5 + 2.5*(0.5-2.5)/5.5 ≈ -5.91 at y = 0.5, so the loop sits centred on and tilted
        ' with that line.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 3},
                    New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 2},
                    New clsDrawInfoXYWHR With {.X1 = -5.8, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -7.8, .Y1 = -1}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' Same State0 quadrilateral as the first, with every X increased by 5 for the column at x
        ' = 0 (for example -6 becomes -1 and -7.8 becomes -2.8).
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3},
                    New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2},
                    New clsDrawInfoXYWHR With {.X1 = -0.8, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -2.8, .Y1 = -1}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State0 quadrilateral for the column at x = 5, again the first loop's X values plus 10,
        ' with the Y values unchanged.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 3},
                    New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 2},
                    New clsDrawInfoXYWHR With {.X1 = 4.2, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = 2.2, .Y1 = -1}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State0 contact lines, one segment per column, each from (pole-2.5, -3) up to (pole,
        ' 2.5). The top end lands exactly where the Always upper lead starts at y = 2.5, so the
        ' line pivots there and its tilt of 2.5 over a rise of 5.5 is what sets this state apart.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' State1 loop for x = -5 is narrower in tilt than the State0 one. Its corner average is
        ' (-5.2, 0.35), and the State1 line from (-5.5,-3) to (-5,2.5) passes about -5 +
        ' 0.5*(0.35-2.5)/5.5 ≈ -5.2 there, so it stays centred on the steeper line.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -4.4, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -6.4, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State1 loop for the column at x = 0: the x = -5 State1 corners shifted by +5 in X, Y
        ' values unchanged.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -1.4, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State1 loop for the column at x = 5: the x = -5 State1 corners shifted by +10 in X.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5.6, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = 3.6, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State1 contact lines keep the same top pivot at (pole, 2.5) but start only 0.5 left of
        ' the pole at y = -3, giving a nearly vertical line. The State2 line pieces below are cut
        ' from these same segments.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 4.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' State2 reuses the State1 corners exactly for x = -5. It differs only in being built with
        ' clsStyleColor(Color.Black, CCRed) instead of WithBlackTransparent, so any change to the
        ' State1 outline should be mirrored here.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -4.4, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -6.4, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor(Color.Black, CCRed),
                .StyleShape = New clsStyleShape
            })

        ' State2 loop for x = 0, identical in shape to its State1 counterpart and using the same
        ' Black/CCRed colour pair as the other State2 loops.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -1.4, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor(Color.Black, CCRed),
                .StyleShape = New clsStyleShape
            })

        ' State2 loop for x = 5, identical in shape to its State1 counterpart, with the
        ' Black/CCRed colour pair.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5.6, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = 3.6, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor(Color.Black, CCRed),
                .StyleShape = New clsStyleShape
            })

        ' State2 splits each State1 contact line into two pieces with a gap between y = -0.6 and y
        ' = 1.3. Worked for x = -5: the State1 line moves 0.5/5.5 ≈ 0.091 in x per unit of y. At y
        ' = -0.6 that gives -5.5 + 2.4*0.091 ≈ -5.28, stored as -5.3. At y = 1.3 it gives ≈ -5.11,
        ' stored as -5.1. Both pieces therefore stay on the State1 line.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -3, .X2 = -5.3, .Y2 = -0.6},
                    New clsDrawInfoXYWHR With {.X1 = -5.1, .Y1 = 1.3, .X2 = -5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = -0.3, .Y2 = -0.6},
                    New clsDrawInfoXYWHR With {.X1 = -0.1, .Y1 = 1.3, .X2 = 0, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 4.5, .Y1 = -3, .X2 = 4.7, .Y2 = -0.6},
                    New clsDrawInfoXYWHR With {.X1 = 4.9, .Y1 = 1.3, .X2 = 5, .Y2 = 2.5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' Always entries are drawn for every state: per column, a horizontal bar 1.4 wide centred
        ' on the pole at y = -2.5, a lower lead from y = -5 up to that bar, and an upper lead from
        ' y = 2.5 to 5. That leaves the region from -2.5 to 2.5 to the state-dependent contact and
        ' loop.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5.7, .Y1 = -2.5, .X2 = -4.3, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 2.5, .X2 = -5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -0.7, .Y1 = -2.5, .X2 = 0.7, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 4.3, .Y1 = -2.5, .X2 = 5.7, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -5, .X2 = 5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 2.5, .X2 = 5, .Y2 = 5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' One circle per column centred at y = -1.8 with RadiusX 0.7, so its lowest point is -1.8
        ' - 0.7 = -2.5 and it sits on the bar at y = -2.5. Only RadiusX is set on these entries.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = Enum_DrawInfoPrimitive.Circle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -1.8, .RadiusX = 0.7}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

    End Sub

    ''' <summary>
    ''' Four-column version of the sub above, appending fourteen entries, with poles at -7.5, -2.5,
    ''' 2.5 and 7.5 (still 5 apart) and the same Y values throughout. Loops are defined for the
    ''' first three columns only. The column at x = 7.5 gets contact lines, leads, a bar and a
    ''' circle but no quadrilateral in any state.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuseLoadBreaker3PN(obj As clsObject)

        ' State0 loop for the column at x = -7.5. The corners are the three-column x = -5 loop
        ' shifted by -2.5 in X, for example -6 becomes -8.5 and -7.8 becomes -10.3.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 3},
                    New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2},
                    New clsDrawInfoXYWHR With {.X1 = -8.3, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -10.3, .Y1 = -1}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State0 loop for the column at x = -2.5: the previous loop's X values plus 5.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 3},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2},
                    New clsDrawInfoXYWHR With {.X1 = -3.3, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -5.3, .Y1 = -1}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State0 loop for the column at x = 2.5, the last column that gets a loop in this sub.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 3},
                    New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2},
                    New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -0.3, .Y1 = -1}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' Four State0 contact lines, one per column, each from (pole-2.5, -3) to (pole, 2.5). Here
        ' the fourth segment, for x = 7.5, does have a matching line even though no loop
        ' accompanies it.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' State1 loop for x = -7.5, matching the three-column State1 loop shifted by -2.5 in X.
        ' Its centre stays on the State1 line from (-8,-3) to (-7.5,2.5).
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -6.9, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -8.9, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State1 loop for the column at x = -2.5, +5 in X from the previous one.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State1 loop for the column at x = 2.5.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

        ' State1 contact lines for all four columns, each from (pole-0.5, -3) to (pole, 2.5),
        ' sharing the top pivot with the State0 lines.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' State2 loop for x = -7.5: same corners as its State1 counterpart, built with
        ' clsStyleColor(Color.Black, CCRed) rather than WithBlackTransparent.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -6.9, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -8.9, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor(Color.Black, CCRed),
                .StyleShape = New clsStyleShape
            })

        ' State2 loop for x = -2.5, identical in shape to its State1 counterpart.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor(Color.Black, CCRed),
                .StyleShape = New clsStyleShape
            })

        ' State2 loop for x = 2.5, identical in shape to its State1 counterpart; no State2 loop
        ' exists for x = 7.5.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                    New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                    New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}
                },
                .StyleColor = New clsStyleColor(Color.Black, CCRed),
                .StyleShape = New clsStyleShape
            })

        ' State2 lines, with the first three columns split into two pieces each with a gap from y
        ' = -0.6 to 1.3, traced as in the three-column sub (for x = -7.5: -8 + 2.4*0.091 ≈ -7.78,
        ' stored as -7.8). The seventh segment, (7,-3) to (7.5,2.5), is left whole and equals the
        ' State1 line for x = 7.5, so this entry has seven segments rather than eight.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.8, .Y2 = -0.6},
                    New clsDrawInfoXYWHR With {.X1 = -7.6, .Y1 = 1.3, .X2 = -7.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},
                    New clsDrawInfoXYWHR With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.2, .Y2 = -0.6},
                    New clsDrawInfoXYWHR With {.X1 = 2.4, .Y1 = 1.3, .X2 = 2.5, .Y2 = 2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' Always geometry for all four columns: a bar from pole-0.7 to pole+0.7 at y = -2.5, a
        ' lower lead from y = -5 to -2.5 and an upper lead from y = 2.5 to 5. That gives twelve
        ' segments in three per-column groups.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5},
                    New clsDrawInfoXYWHR With {.X1 = 6.8, .Y1 = -2.5, .X2 = 8.2, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = -2.5},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 5}
                },
                .StyleColor = New clsStyleColor(),
                .StyleShape = New clsStyleShape
            })

        ' Four circles of RadiusX 0.7 at y = -1.8, one per column including x = 7.5. Each bottom
        ' edge touches its bar at y = -2.5.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = Enum_DrawInfoPrimitive.Circle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.8, .RadiusX = 0.7},
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.8, .RadiusX = 0.7}
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })

    End Sub

End Module
