' Builds the vector drawings of several mounting parts by appending clsDrawInfo entries to the
' DrawInfo list of the clsObject each sub receives. Each entry pairs one primitive kind, one
' colour style and one shape style with a list of clsDrawInfoXYWHR coordinate records, so every
' record in a list shares that style. All coordinates are local to the part, with the origin as
' its centre or pivot. Most entries are tagged Always, a few State1 or State2, and the rotary
' selector subs take their state from the caller. The statements here only append, so the order of
' Add calls fixes the order in the list, and repeating a call duplicates shapes.
Partial Module mdl_DataDrawInfo_Mounting


    ''' <summary>
    ''' Adds a symbol built around a disc of radius 25 at the origin. Above the disc sits a two-part
    ''' block (y from -50 to -20), eight thin bars cross it, two mirrored feet lie below it (y 20 to
    ''' 27.5), and a hub marks the centre. The last four entries form two pairs: State1 and State2
    ''' each get the same arc plus one small triangle, with the triangle on the right for State1 and
    ''' mirrored to the left for State2.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_ActuatorMAT6T(obj As clsObject)

        Dim StyleColor1 As New Drawing.Color
        Dim StyleColor2 As New Drawing.Color

        ' Two blue tones for the body. StyleColor2 (0, 51, 204) is the darker and goes on the
        ' block, bars, feet and outer disc. StyleColor1 (0, 102, 255) is used only for the inner
        ' disc of radius 23.
        StyleColor1 = Drawing.Color.FromArgb(255, 0, 102, 255)
        StyleColor2 = Drawing.Color.FromArgb(255, 0, 51, 204)

        ' One entry holds two rounded rectangles that share a style. Both run from x = -12.5 to
        ' 12.5 (X1 -12.5 plus Width 25). The first spans y -32.5 to -20 and the second y -50 to
        ' -36, leaving a 3.5 gap between them. The first overlaps the top of the radius-25 disc,
        ' whose edge on the axis is at y = -25.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -12.5,
                                            .Y1 = -32.5,
                                            .Width = 25,
                                            .Height = 12.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -12.5,
                                            .Y1 = -50,
                                            .Width = 25,
                                            .Height = 14
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, StyleColor2),
                             .StyleShape = New clsStyleShape
                            })

        ' Inset panel exactly 1 unit inside the upper rectangle: it spans -11.5..11.5 by -49..-37,
        ' against -12.5..12.5 by -50..-36. If either rectangle is resized, keep that 1-unit
        ' margin, or the panel will touch or cross the outer edge.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -11.5,
                                            .Y1 = -49,
                                            .Width = 23,
                                            .Height = 12
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(255, 230, 230, 230)),
                             .StyleShape = New clsStyleShape
                            })

        ' Seven dots on the panel. Six form a 3 by 2 grid at x -7.5, -2.5, 2.5 and y -45.5, -40.5
        ' (5 apart), and the seventh sits at (8, -43), midway between the two grid rows. With
        ' radius 1.5 the extremes reach x 9.5 and y -47 and -39, all inside the panel's
        ' -11.5..11.5 by -49..-37.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -7.5,
                                            .Y1 = -45.5,
                                            .RadiusX = 1.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -2.5,
                                            .Y1 = -45.5,
                                            .RadiusX = 1.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 2.5,
                                            .Y1 = -45.5,
                                            .RadiusX = 1.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -7.5,
                                            .Y1 = -40.5,
                                            .RadiusX = 1.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -2.5,
                                            .Y1 = -40.5,
                                            .RadiusX = 1.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 2.5,
                                            .Y1 = -40.5,
                                            .RadiusX = 1.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 8,
                                            .Y1 = -43,
                                            .RadiusX = 1.5
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGoldLight),
                             .StyleShape = New clsStyleShape
                            })

        ' Uses the same seven centres as the previous entry but radius 0.5, so each dot gets a
        ' smaller concentric dot in the same colour pair. The two centre lists must be edited
        ' together, or the two sets of dots drift apart.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -7.5,
                                            .Y1 = -45.5,
                                            .RadiusX = 0.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -2.5,
                                            .Y1 = -45.5,
                                            .RadiusX = 0.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 2.5,
                                            .Y1 = -45.5,
                                            .RadiusX = 0.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -7.5,
                                            .Y1 = -40.5,
                                            .RadiusX = 0.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -2.5,
                                            .Y1 = -40.5,
                                            .RadiusX = 0.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 2.5,
                                            .Y1 = -40.5,
                                            .RadiusX = 0.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 8,
                                            .Y1 = -43,
                                            .RadiusX = 0.5
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGoldLight),
                             .StyleShape = New clsStyleShape
                            })

        ' Eight bars of height 1, spaced 4 apart from y = -14.5 to 13.5 and mirrored about y = 0;
        ' the bar at -14.5..-13.5 pairs with the one at 13.5..14.5. Their half-widths grow toward
        ' the middle: 24, 26, 27, 27.5. Every bar is wider than the disc at its height. At y =
        ' -14.5 the radius-25 circle has a half-width of only sqrt(625 - 210.25) ≈ 20.4, so each
        ' end of that bar projects about 3.6 beyond it.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -24,
                                            .Y1 = -14.5,
                                            .Width = 48,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -26,
                                            .Y1 = -10.5,
                                            .Width = 52,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -27,
                                            .Y1 = -6.5,
                                            .Width = 54,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -27.5,
                                            .Y1 = -2.5,
                                            .Width = 55,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -27.5,
                                            .Y1 = 1.5,
                                            .Width = 55,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -27,
                                            .Y1 = 5.5,
                                            .Width = 54,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -26,
                                            .Y1 = 9.5,
                                            .Width = 52,
                                            .Height = 1
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -24,
                                            .Y1 = 13.5,
                                            .Width = 48,
                                            .Height = 1
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, StyleColor2),
                             .StyleShape = New clsStyleShape
                            })

        ' Left foot below the disc: a six-point outline from y = 20 to 27.5 that reaches out to x
        ' = -22.5. Its first point (-10, 20) lies inside the disc, because at x = -10 the circle
        ' reaches y ≈ 22.9, so the foot starts within the body.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -10,
                                            .Y1 = 20
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -13,
                                            .Y1 = 20
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -14.5,
                                            .Y1 = 25
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -22.5,
                                            .Y1 = 25
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -22.5,
                                            .Y1 = 27.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -12.5,
                                            .Y1 = 27.5
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, StyleColor2),
                             .StyleShape = New clsStyleShape
                            })

        ' Right foot: the left foot's six points with every X negated and Y unchanged, in the same
        ' order. Any edit to one foot needs the mirrored edit in the other.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 10,
                                            .Y1 = 20
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 13,
                                            .Y1 = 20
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 14.5,
                                            .Y1 = 25
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 22.5,
                                            .Y1 = 25
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 22.5,
                                            .Y1 = 27.5
                                            },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 12.5,
                                            .Y1 = 27.5
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, StyleColor2),
                             .StyleShape = New clsStyleShape
                            })


        ' Outer body disc of radius 25 in the darker blue. Together with the radius-23 disc added
        ' next, it leaves a 2-unit ring between radii 23 and 25.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 0,
                                            .Y1 = 0,
                                            .RadiusX = 25
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, StyleColor2),
                             .StyleShape = New clsStyleShape
                            })

        ' Inner disc of radius 23 in the lighter StyleColor1. It is the only entry that uses
        ' StyleColor1.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 0,
                                            .Y1 = 0,
                                            .RadiusX = 23
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, StyleColor1),
                             .StyleShape = New clsStyleShape
                            })

        ' Hub of radius 6 in mid grey, centred on the same origin as both discs.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 0,
                                            .Y1 = 0,
                                            .RadiusX = 6
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(255, 125, 125, 125)),
                             .StyleShape = New clsStyleShape
                            })

        ' Small tab from x -0.75 to 0.75 and y -6.5 to -4.5. Its top edge lies above the radius-6
        ' hub, whose edge is at y = -6. Its bottom edge lies inside the radius-5 disc, whose edge
        ' is at y = -5. The tab therefore straddles both rims, and it shares the fill 204, 204,
        ' 204 with the radius-5 disc that follows.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -0.75,
                                            .Y1 = -6.5,
                                            .Width = 1.5,
                                            .Height = 2
                                            }
                                        },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(255, 204, 204, 204)),
                             .StyleShape = New clsStyleShape
                            })

        ' Radius-5 disc inside the radius-6 hub, leaving a 1-unit grey rim between them.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 0,
                                            .Y1 = 0,
                                            .RadiusX = 5
                                            }
                                        },
                            .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(255, 204, 204, 204)),
                            .StyleShape = New clsStyleShape
                           })

        ' State1 only. An open arc of radius 14.5 about the origin starts at 90 + 90 + 45 = 225
        ' degrees and sweeps 90, so it ends at 315 and its midpoint is at 270. The border is Px5
        ' solid. State2 later adds an identical arc, so both states show the same arc and differ
        ' only in their triangle.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 0,
                                            .Y1 = 0,
                                            .RadiusX = 14.5,
                                            .RadiusY = 14.5,
                                            .ArcStart = 90 + 90 + 45,
                                            .ArcSize = 90
                                            }
                                        },
                             .StyleColor = New clsStyleColor().WithWhiteTransparent,
                             .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
                            })


        ' State1 triangle: a right triangle with legs of 1.5 meeting at (11, -9.5). That corner
        ' lies sqrt(121 + 90.25) ≈ 14.5 from the origin, which is the arc's radius, so the
        ' triangle sits on the arc's circle where x is positive and y negative.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 11,
                                            .Y1 = -9.5
                                        },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 11,
                                            .Y1 = -11
                                        },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 9.5,
                                            .Y1 = -9.5
                                        }
                                    },
                             .StyleColor = New clsStyleColor().WithWhite,
                             .StyleShape = New clsStyleShape
                            })


        ' State2 copy of the State1 arc, identical in centre, radius, start and sweep. If the arc
        ' changes, both copies need the same change.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.State2,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = 0,
                                            .Y1 = 0,
                                            .RadiusX = 14.5,
                                            .RadiusY = 14.5,
                                            .ArcStart = 90 + 90 + 45,
                                            .ArcSize = 90
                                            }
                                        },
                             .StyleColor = New clsStyleColor().WithWhiteTransparent,
                             .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
                            })


        ' State2 triangle: the State1 triangle with each X negated. It sits at (-11, -9.5), on the
        ' arc's circle where x is negative.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.State2,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -11,
                                            .Y1 = -9.5
                                        },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -11,
                                            .Y1 = -11
                                        },
                                        New clsDrawInfoXYWHR With {
                                            .X1 = -9.5,
                                            .Y1 = -9.5
                                        }
                                    },
                             .StyleColor = New clsStyleColor().WithWhite,
                             .StyleShape = New clsStyleShape
                            })

    End Sub


    ''' <summary>
    ''' Adds a small part about 2.4 wide and 7.4 tall. A 2 by 4 central strip has a ring, a
    ''' six-sided outline and a dot stacked at each end, centred at (0, -2.5) and (0, 2.5). The two
    ''' ends mirror each other about y = 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_ActuatorMATTerminalLink(obj As clsObject)


        ' Strip from x -1 to 1 and y -2 to 2. Its first colour is Transparent, and the separate
        ' Line entry that follows draws its two long edges.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -1,
                    .Y1 = -2,
                    .Width = 2,
                    .Height = 4
                    }
                },
            .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCGoldLight),
            .StyleShape = New clsStyleShape
       })


        ' Two vertical lines at x = -1 and x = 1, running from y -2 to 2, which lie exactly on the
        ' strip's long edges. The short edges at y = ±2, where the end pieces meet the strip, get
        ' no line here.
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -1,
                                    .Y1 = -2,
                                    .X2 = -1,
                                    .Y2 = 2
                                    },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 1,
                                    .Y1 = -2,
                                    .X2 = 1,
                                    .Y2 = 2
                                    }
                                },
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleShape = New clsStyleShape()
                            })

        ' Open arcs of radius 1.2 around each end centre, each sweeping 180 + 68 = 248 degrees and
        ' leaving a 112-degree gap. The upper arc starts at 90 + 56 = 146 and ends at 394, which
        ' equals 34, so its gap runs from 34 to 146 and is centred on 90. The gap's ends fall at x
        ' = ±1.2·cos 34° ≈ ±0.99, matching the strip's edges at x = ±1. The lower arc starts 180
        ' degrees later, at 326, which turns its gap to face the opposite way.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .RadiusX = 1.2, .RadiusY = 1.2, .ArcStart = 90 + 56, .ArcSize = 180 + 68},
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .RadiusX = 1.2, .RadiusY = 1.2, .ArcStart = 270 + 56, .ArcSize = 180 + 68}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGoldLight),
         .StyleShape = New clsStyleShape
        })

        ' Upper six-point outline around (0, -2.5). Its corners sit at x = ±1.15 on the centre
        ' line and x = ±0.6 at y -3.5 and -1.5, so every corner is at most about 1.17 from the
        ' centre, inside the radius-1.2 arc. Its fill is CCGold, while the arc and dot use
        ' CCGoldLight.
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -1.15, .Y1 = -2.5},
                New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -3.5},
                New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = -3.5},
                New clsDrawInfoXYWHR With {.X1 = 1.15, .Y1 = -2.5},
                New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = -1.5},
                New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -1.5}
                },
             .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGold),
             .StyleShape = New clsStyleShape
            })


        ' Lower outline: the upper one reflected about y = 0, with the point order kept.
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -1.15, .Y1 = 2.5},
                New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = 1.5},
                New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = 1.5},
                New clsDrawInfoXYWHR With {.X1 = 1.15, .Y1 = 2.5},
                New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = 3.5},
                New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = 3.5}
                },
             .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGold),
             .StyleShape = New clsStyleShape
            })


        ' A radius-0.5 dot at each end centre, using the same centres as the arcs and outlines
        ' above.
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = mdlDrawInfo.Enum_DrawInfoState.Always,
             .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .RadiusX = 0.5},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .RadiusX = 0.5}
                },
             .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGoldLight),
             .StyleShape = New clsStyleShape
            })

    End Sub

    ''' <summary>
    ''' Adds an eight-point outline that is symmetric about x = 0 and a 4 by 4 square in its middle.
    ''' It then appends whatever SetDrawInfo_Mounting_ScrewCompact adds for the arguments 0, 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_AccWireNut(obj As clsObject)

        ' Tapered outline. Its half-width is 1.5 at y = -5, 2 between y = -2 and 2, and 2.5 at y =
        ' 5, so the end at y = 5 is widest. The fill alpha is 64 of 255, about a quarter opaque.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -5},
                                    New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2},
                                    New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 2},
                                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5},
                                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5},
                                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 2},
                                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -2},
                                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -5}
                                    },
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(64, 230, 243, 255)),
                             .StyleShape = New clsStyleShape
                        })

        ' Square from (-2, -2) to (2, 2). It fills exactly the band y -2..2 where the outline's
        ' sides run straight at x = ±2. Width and Height are both set to 4, even though the
        ' primitive is Square.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Square,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = -2,
                                        .Y1 = -2,
                                        .Width = 4,
                                        .Height = 4
                                        }
                                    },
                         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGold),
                         .StyleShape = New clsStyleShape
                        })

        ' Called last, so its entries follow the outline and square in the list. The arguments 0,
        ' 0 match the centre that the outline and square are built around.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 0, 0)
    End Sub


    ''' <summary>
    ''' Adds a 17 by 17 rounded square centred at the origin, a 4 by 13 strip on its right, and two
    ''' calls to the ScrewCompact helper placed on that strip. Every entry it adds itself is tagged
    ''' Always.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_PanelDevLampBase(obj As clsObject)
        ' Strip from x 8.5 to 12.5 and y -6.5 to 6.5. Its left edge at 8.5 coincides with the
        ' rounded square's right edge, so the two touch without overlapping. The strip's centre
        ' line is x = 10.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = 8.5,
                                        .Y1 = -6.5,
                                        .Width = 4,
                                        .Height = 13
                                        }
                                    },
                         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey10),
                         .StyleShape = New clsStyleShape
                        })

        ' Main body, spanning -8.5 to 8.5 on both axes.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = -8.5,
                                        .Y1 = -8.5,
                                        .Width = 17,
                                        .Height = 17
                                        }
                                    },
                         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey90),
                         .StyleShape = New clsStyleShape()
                        })

        ' Both calls use x = 10.5, the strip's centre line, with y = -2.5 and 2.5. This places the
        ' pair 5 apart, symmetric about y = 0, well within the strip's height of -6.5..6.5.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 10.5, -2.5)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 10.5, 2.5)

    End Sub


    ''' <summary>
    ''' Adds the fixed part of a rotary switch: a 20 by 20 rounded square and a radius-5 disc at the
    ''' centre. The selector subs below add the turning part about the same origin. Their heads
    ''' reach about 4.5 from the centre and their tails about 7.5, so a tail passes the disc's edge
    ''' but stays inside the square's half-width of 10.
    ''' </summary>
    Private Sub SetDrawInfo_RotarySwitchBase(obj As clsObject)

        ' Rounded square from -10 to 10 on both axes, the only entry in this sub with the Px5
        ' solid border.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey80),
         .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })

        ' Hub disc of radius 5. Every selector's head and tail meet at the origin, so each
        ' selector is drawn across this disc.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey05),
         .StyleShape = New clsStyleShape()
        })
    End Sub

    ''' <summary>
    ''' Selector pointing along -y: a dark head from y -4.5 to 0 with a white mark inside it, and a
    ''' lighter tail from 0 to 7.5, none wider than 3. Every entry takes the caller's state, so the
    ''' caller decides when this position is shown. Sel2 is this shape turned a quarter turn, and
    ''' Sel1 and Sel3 are the diagonal versions.
    ''' </summary>
    Private Sub SetDrawInfo_RotarySwitchSel0(obj As clsObject, state As mdlDrawInfo.Enum_DrawInfoState)

        ' Head spans x -1.5..1.5 and y -4.5..0.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -4.5, .Width = 3, .Height = 4.5}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey10),
         .StyleShape = New clsStyleShape
        })

        ' White mark from x -0.5 to 0.5 and y -3.5 to -1. This leaves exactly 1 unit between the
        ' mark and the head's outline on all four sides.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.5, .Width = 1, .Height = 2.5}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.White),
         .StyleShape = New clsStyleShape
        })

        ' Tail from y 0 to 7.5, meeting the head at the origin, the pivot.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .Width = 3, .Height = 7.5}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey20),
         .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Diagonal selector with its head toward +x and -y. Each part is a four-point outline rather
    ''' than a rectangle because the shape is turned 45 degrees. The head's outer corners (2.2,
    ''' -4.2) and (4.2, -2.2) have midpoint (3.2, -3.2), about 4.5 from the origin like Sel0's head.
    ''' The tail's far corners have midpoint (-5.3, 5.3), about 7.5 away like Sel0's tail.
    ''' </summary>
    Private Sub SetDrawInfo_RotarySwitchSel1(obj As clsObject, state As mdlDrawInfo.Enum_DrawInfoState)

        ' Head. Its inner edge runs from (1, 1) to (-1, -1) through the origin, across the pointer
        ' direction. These two corners are about 2.8 apart, close to Sel0's width of 3.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 2.2, .Y1 = -4.2},
            New clsDrawInfoXYWHR With {.X1 = 4.2, .Y1 = -2.2},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 1},
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -1}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey10),
         .StyleShape = New clsStyleShape
        })

        ' White mark inside the head. Its outer corners (2.2, -2.95) and (2.95, -2.2) are about
        ' 1.06 apart, near the 1-unit width of Sel0's mark.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 2.2, .Y1 = -2.95},
            New clsDrawInfoXYWHR With {.X1 = 2.95, .Y1 = -2.2},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -0.25},
            New clsDrawInfoXYWHR With {.X1 = 0.25, .Y1 = -1}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.White),
         .StyleShape = New clsStyleShape
        })

        ' Tail, sharing the edge from (-1, -1) to (1, 1) with the head and running toward -x and
        ' +y.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -1},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 1},
            New clsDrawInfoXYWHR With {.X1 = -4.3, .Y1 = 6.3},
            New clsDrawInfoXYWHR With {.X1 = -6.3, .Y1 = 4.3}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey20),
         .StyleShape = New clsStyleShape
        })

    End Sub


    ''' <summary>
    ''' Sel0 turned a quarter turn, so the head points along +x. Each rectangle here is Sel0's with
    ''' (x, y) mapped to (-y, x). For example, Sel0's head at x -1.5..1.5, y -4.5..0 becomes x
    ''' 0..4.5, y -1.5..1.5.
    ''' </summary>
    Private Sub SetDrawInfo_RotarySwitchSel2(obj As clsObject, state As mdlDrawInfo.Enum_DrawInfoState)

        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .Width = 4.5, .Height = 3}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey10),
         .StyleShape = New clsStyleShape
        })

        ' White mark from x 1 to 3.5, again 1 unit inside the head on every side.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -0.5, .Width = 2.5, .Height = 1}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.White),
         .StyleShape = New clsStyleShape
        })

        ' Tail from x -7.5 to 0, ending at the pivot.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .Width = 7.5, .Height = 3}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey20),
         .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Mirror of Sel1 about y = 0: every point has its Y negated, so the head points toward +x and
    ''' +y. The point order within each outline is kept, which reverses each outline's winding
    ''' compared with Sel1.
    ''' </summary>
    Private Sub SetDrawInfo_RotarySwitchSel3(obj As clsObject, state As mdlDrawInfo.Enum_DrawInfoState)

        ' Head: Sel1's head with Y negated, with its inner edge from (-1, 1) to (1, -1).
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 2.2, .Y1 = 4.2},
            New clsDrawInfoXYWHR With {.X1 = 4.2, .Y1 = 2.2},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -1},
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey10),
         .StyleShape = New clsStyleShape
        })

        ' White mark: Sel1's mark with Y negated, lying inside the head.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = 2.2, .Y1 = 2.95},
            New clsDrawInfoXYWHR With {.X1 = 2.95, .Y1 = 2.2},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 0.25},
            New clsDrawInfoXYWHR With {.X1 = 0.25, .Y1 = 1}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.White),
         .StyleShape = New clsStyleShape
        })

        ' Tail toward -x and -y, sharing the edge from (-1, 1) to (1, -1) with the head. Its far
        ' corners have midpoint (-5.3, -5.3), about 7.5 from the pivot.
        obj.DrawInfo.Add(New clsDrawInfo With {
         .State = state,
         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1},
            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -1},
            New clsDrawInfoXYWHR With {.X1 = -4.3, .Y1 = -6.3},
            New clsDrawInfoXYWHR With {.X1 = -6.3, .Y1 = -4.3}
            },
         .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey20),
         .StyleShape = New clsStyleShape
        })
    End Sub

End Module
