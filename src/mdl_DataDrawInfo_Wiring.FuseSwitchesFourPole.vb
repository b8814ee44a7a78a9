' Builds the vector symbols for two four-pole switch variants by appending fixed drawing entries
' to an object's DrawInfo collection. Each entry pairs a state tag (State0, State1, State2 or
' Always) with a primitive. LineLoop entries list four corner points using only X1/Y1, while Line
' entries list independent segments from X1/Y1 to X2/Y2. Both methods place the poles on one grid,
' at x = -7.5, -2.5, 2.5 and 7.5 with a pitch of 5, and carry an identical Always block of
' terminal leads. Their code differs only in whether the pole at x = 7.5 gets a rectangle in every
' state and a split link in State2.
Partial Module mdl_DataDrawInfo_Wiring


    ''' <summary>
    ''' Appends 13 entries. Each state gets three rectangles on the first three poles plus one Line
    ''' entry holding all four links, and the shared Always block comes last. The pole at x = 7.5
    ''' gets a link but no rectangle in any state, and its link stays whole in State2 while the
    ''' other three are split. Nothing here clears obj.DrawInfo first, and a Nothing obj fails on
    ''' the first obj.DrawInfo access.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuse3PN(obj As clsObject)

        ' State0 rectangle for the pole at x = -7.5, drawn as a tilted parallelogram. Its opposite
        ' edges are equal and opposite vectors: (2, -1) across the top and (-2, 1) across the
        ' bottom, with sides of (-1.8, -4) and (1.8, 4). The corners are listed consecutively
        ' around the outline, so swapping two neighbours would make the outline cross itself.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = -8.3, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -10.3, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' This is the first rectangle shifted right by the pole pitch of 5, for example -8.5 + 5 =
        ' -3.5 and -10.3 + 5 = -5.3, so it sits on the pole at x = -2.5. The shift must stay exact
        ' for every corner, or the rectangles no longer line up along the row.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = -3.3, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -5.3, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Third State0 rectangle, shifted another 5 to the pole at x = 2.5, so its lower-left
        ' corner lands at -5.3 + 5 = -0.3. No fourth rectangle follows in this method, so the pole
        ' at x = 7.5 shows only its link in State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -0.3, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' State0 links, one segment per pole, each rising from y = -3 to the point (x, 2.5) where
        ' the Always block's upper lead starts. The bottom end sits 2.5 left of the pole, for
        ' example -7.5 - 2.5 = -10.0, which gives a steep diagonal that passes through the
        ' rectangle's centre. That centre, the corner average, is (-8.4, 0.5), and the link at y =
        ' 0.5 lies at x = -10 + 2.5 × 3.5/5.5 ≈ -8.41.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -10.0, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 5.0, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}     ' N - lewo
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
            })

        ' ' State1 - Włączony - prawa strona przy lewej stronie, lewa strona przy prawej stronie
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -6.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -8.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Second State1 rectangle, the first one moved right by 5 (-8.5 → -3.5, -8.9 → -3.9).
        ' Unlike the State0 shape it is almost upright: its top edge is (2, -0.2) and its side
        ' edge is (-0.4, -4.5), following the near-vertical State1 link.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Third State1 rectangle, on the pole at x = 2.5. As in State0, this method stops at three
        ' rectangles and leaves the pole at x = 7.5 without one.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' State1 links end at the same upper points (x, 2.5) as in State0 but start only 0.5 left
        ' of the pole, for example -7.5 - 0.5 = -8.0, so each stroke leans 0.5 over a rise of 5.5.
        ' The midpoint of the first link, (-7.75, -0.25), lies close to its rectangle's centre x
        ' of (-8.5 - 6.5 - 6.9 - 8.9)/4 = -7.7.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.0, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 2.0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 7.0, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}     ' N - lewo
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
            })

        ' ' State2 - Wyłączony - prawa strona w lewo, lewa strona w prawo
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -6.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -8.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' Second State2 rectangle. Like the first, it copies the matching State1 rectangle's
        ' corners exactly and differs only in a style built from Color.Black and CCRed instead of
        ' WithBlackTransparent. Any position change to a State1 rectangle needs the same change
        ' here, or the outline jumps when the state switches.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' Third and last State2 rectangle in this method, placed exactly like the third State1
        ' rectangle, 5 to the right of the second. Each entry builds its own clsStyleColor and
        ' clsStyleShape, so no style object is shared between entries.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' State2 links follow the State1 strokes but are cut into two pieces, with a gap between y
        ' = -0.6 and y = 1.3. The cut points are the State1 line rounded to 0.1: from (-8.0, -3) x
        ' grows by 0.5/5.5 per unit of y, so at y = -0.6 x ≈ -7.78 → -7.8, and at y = 1.3 x ≈
        ' -7.61 → -7.6. The pole at x = 7.5 keeps one unbroken segment, giving seven segments here
        ' against eight in the 4P method.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.0, .Y1 = -3, .X2 = -7.8, .Y2 = -0.6},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -7.6, .Y1 = 1.3, .X2 = -7.5, .Y2 = 2.5},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 2.0, .Y1 = -3, .X2 = 2.2, .Y2 = -0.6},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 2.4, .Y1 = 1.3, .X2 = 2.5, .Y2 = 2.5},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 7.0, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}     ' N - lewo
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
            })

        ' Always entry, identical to the one in the 4P method. For each pole it draws a bar 1.4
        ' wide at y = -2.5 centred on the pole (-8.2 to -6.8 around -7.5), a lower lead from y =
        ' -5 up to that bar, and an upper lead from y = 2.5 to 5. Every state's link ends exactly
        ' where the upper lead starts, so moving a pole means changing this block and all the link
        ' endpoints together.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},    ' PE
                             New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5.0, .X2 = -7.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5.0},
                             New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},    ' PE
                             New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5.0, .X2 = -2.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5.0},
                             New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},      ' PE
                             New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5.0, .X2 = 2.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5.0},
                             New clsDrawInfoXYWHR With {.X1 = 6.8, .Y1 = -2.5, .X2 = 8.2, .Y2 = -2.5},      ' PE
                             New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5.0, .X2 = 7.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 5.0}
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
             })

    End Sub

    ''' <summary>
    ''' Appends 16 entries in the same order as the 3PN method: each state gets four rectangles and
    ''' one Line entry, then the shared Always block follows. The extra rectangle sits on the pole
    ''' at x = 7.5, and in State2 that pole's link is split like the others, so all four poles are
    ''' drawn alike in every state. Nothing here clears obj.DrawInfo first.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDiscFuse4P(obj As clsObject)

        ' First State0 rectangle, with the same coordinates as in the 3PN method. The four State0
        ' rectangles here step right by 5 per pole, so the first corner's x runs -8.5, -3.5, 1.5,
        ' 6.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = -8.3, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -10.3, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Second State0 rectangle, on the pole at x = -2.5. Every corner equals the first
        ' rectangle's corner plus 5 in x with y unchanged, so (-10.3, -1) becomes (-5.3, -1).
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = -3.3, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -5.3, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Third State0 rectangle, at x = 2.5. Its lower-left corner -0.3 crosses zero only because
        ' it is -5.3 + 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -0.3, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Fourth State0 rectangle, the one the 3PN method omits. It is the third rectangle moved
        ' by 5, so (1.5, 3) becomes (6.5, 3) and (-0.3, -1) becomes (4.7, -1), which puts its
        ' centre at (6.6, 0.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 3},
                             New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 2},
                             New clsDrawInfoXYWHR With {.X1 = 6.7, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 4.7, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' State0 links, with the same coordinates as in the 3PN method. The fourth runs from (5.0,
        ' -3) to (7.5, 2.5), starting 2.5 left of its pole, and at y = 0.5 it is at x ≈ 6.59,
        ' through the fourth rectangle's centre.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -10.0, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 5.0, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}    '4p - lewo
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
            })

        ' ' State1 - Włączony - prawa strona przy lewej stronie, lewa strona przy prawej stronie
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -6.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -8.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Second State1 rectangle. Like every State1 rectangle in this method, it matches its 3PN
        ' counterpart and sits 5 to the right of the one before.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Third State1 rectangle at x = 2.5, with the same corners as the third State1 rectangle
        ' of the 3PN method.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' Fourth State1 rectangle, present only in this method. It is the third moved by 5 (3.1 →
        ' 8.1, 1.1 → 6.1), keeping the near-upright shape used around this pole's State1 link from
        ' (7.0, -3) to (7.5, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = 8.1, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 6.1, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor().WithBlackTransparent,
                         .StyleShape = New clsStyleShape()
            })

        ' State1 links, each starting 0.5 left of its pole at y = -3 and ending at (x, 2.5). All
        ' four segments match the 3PN State1 links.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.0, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 2.0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 7.0, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}     ' N - lewo
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
            })

        ' ' State2 - Wyłączony - prawa strona w lewo, lewa strona w prawo
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -6.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -8.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' Second State2 rectangle. State2 rectangles repeat the State1 corners exactly and differ
        ' only in the style built from Color.Black and CCRed, so any position change in one state
        ' must be copied to the other.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = -1.9, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = -3.9, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' Third State2 rectangle, at the same place as the third State1 rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = 3.1, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 1.1, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' Fourth State2 rectangle, which gives the pole at x = 7.5 the same Color.Black/CCRed
        ' outline as the other three. The 3PN method has no entry in this position.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 2.7},
                             New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 2.5},
                             New clsDrawInfoXYWHR With {.X1 = 8.1, .Y1 = -2},
                             New clsDrawInfoXYWHR With {.X1 = 6.1, .Y1 = -1.8}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCRed),
                         .StyleShape = New clsStyleShape()
            })

        ' State2 links: all four poles are split at y = -0.6 and y = 1.3, giving eight segments.
        ' The fourth pair is the first pair shifted by 15: -8.0 + 15 = 7.0, -7.8 + 15 = 7.2 and
        ' -7.6 + 15 = 7.4, so every gap has the same height of 1.9.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.0, .Y1 = -3, .X2 = -7.8, .Y2 = -0.6},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -7.6, .Y1 = 1.3, .X2 = -7.5, .Y2 = 2.5},   ' L1 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -3, .X2 = -2.8, .Y2 = -0.6},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = -2.6, .Y1 = 1.3, .X2 = -2.5, .Y2 = 2.5},   ' L2 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 2.0, .Y1 = -3, .X2 = 2.2, .Y2 = -0.6},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 2.4, .Y1 = 1.3, .X2 = 2.5, .Y2 = 2.5},    ' L3 - lewo
                             New clsDrawInfoXYWHR With {.X1 = 7.0, .Y1 = -3, .X2 = 7.2, .Y2 = -0.6},     ' N - lewo
                             New clsDrawInfoXYWHR With {.X1 = 7.4, .Y1 = 1.3, .X2 = 7.5, .Y2 = 2.5}     ' N - lewo
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
            })

        ' Always entry, matching the 3PN method coordinate for coordinate, with twelve segments,
        ' three per pole. Keeping both copies equal is what keeps the two symbols' terminals and
        ' bars in the same places.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -8.2, .Y1 = -2.5, .X2 = -6.8, .Y2 = -2.5},    ' PE
                             New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5.0, .X2 = -7.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5.0},
                             New clsDrawInfoXYWHR With {.X1 = -3.2, .Y1 = -2.5, .X2 = -1.8, .Y2 = -2.5},    ' PE
                             New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5.0, .X2 = -2.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5.0},
                             New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.5, .X2 = 3.2, .Y2 = -2.5},      ' PE
                             New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5.0, .X2 = 2.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5.0},
                             New clsDrawInfoXYWHR With {.X1 = 6.8, .Y1 = -2.5, .X2 = 8.2, .Y2 = -2.5},      ' PE
                             New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5.0, .X2 = 7.5, .Y2 = -2.5},
                             New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 5.0}
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
             })

    End Sub

End Module
