' Builds contact and switch symbols by appending clsDrawInfo entries to a clsObject's DrawInfo.
' Each entry pairs a primitive kind, either straight Line segments or ArcOpen arcs, with a list of
' clsDrawInfoXYWHR coordinates. Each entry is tagged State0, State1 or Always, so one symbol holds
' two alternative blade positions next to its fixed parts. All symbols share one local grid:
' connection stubs run from y -5 to -2.5 and from 2.5 to 5, every blade ends at y = 2.5, and
' multi-pole symbols place poles 5 units apart, symmetric about x = 0. No Sub clears obj.DrawInfo
' first; each only calls Add, in a fixed order, with fresh style objects, and every arc entry uses
' WithBlackTransparent.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Menu
Imports ValleTro.mdlAttribute
Imports ValleTro.mdlDrawInfo

Partial Module mdl_DataDrawInfo_Wiring

#Region "Kontakt / Schalter"

    ''' <summary>
    ''' Changeover symbol with two upper stubs at x = -2.5 and x = 2.5 and one lower stub at x = 0.
    ''' The blade's foot stays at (0, 2.5), and its top leans to x = -2.25 in State0 and to x = 2.25
    ''' in State1. A double bar and a pair of opposed arcs to the left of the blade move with it.
    ''' The left seat at y = -2.5 (x -2.5 to -1.9) sits in the Always block, while the right seat
    ''' (1.9 to 2.5) is only in the State1 block.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactChangeoverOnOffDelay(obj As clsObject)

        ' State0 blade plus a two-line bar at y = ±0.4 running from x = -5 to the blade. The bar
        ' ends come from the blade line, whose x changes by 2.25 over 5.5 in y. At y = -0.4 that
        ' gives -2.25 + 2.25 × 2.6 / 5.5 ≈ -1.19, stored as -1.2. At y = 0.4 it gives ≈ -0.86,
        ' stored as -0.9.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -2.25,
                    .Y1 = -3,
                    .X2 = 0,
                    .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -5,
                    .Y1 = -0.4,
                    .X2 = -1.2,
                    .Y2 = -0.4
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -5,
                    .Y1 = 0.4,
                    .X2 = -0.9,
                    .Y2 = 0.4
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' Two opposed arcs: one sweeps 140 to 220 degrees, the other 320 to 40 degrees (320 + 80
        ' wraps past 360). Their X1 values, -1.5 and -8.5, lie RadiusX = 3.5 either side of x =
        ' -5, where the State0 bar starts. Moving the bar's left end therefore means moving both
        ' X1 values by the same amount.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -1.5,
                    .Y1 = 0,
                    .RadiusX = 3.5,
                    .RadiusY = 3,
                    .ArcStart = 140,
                    .ArcSize = 80
                },
               New clsDrawInfoXYWHR With {
                    .X1 = -8.5,
                    .Y1 = 0,
                    .RadiusX = 3.5,
                    .RadiusY = 3,
                    .ArcStart = 320,
                    .ArcSize = 80
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape()
        })

        ' State1 blade, mirrored to lean from (2.25, -3) to the same foot at (0, 2.5), plus the
        ' short right-hand seat from 1.9 to 2.5 at y = -2.5. The bar's left end moves from -5 to
        ' -4, and its right ends follow the new blade. At y = -0.4 the blade is at about 1.19 and
        ' at y = 0.4 about 0.86, against stored ends of 1.1 and 0.8.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = 1.9,
                    .Y1 = -2.5,
                    .X2 = 2.5,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2.25,
                    .Y1 = -3,
                    .X2 = 0,
                    .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -4,
                    .Y1 = -0.4,
                    .X2 = 1.1,
                    .Y2 = -0.4
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -4,
                    .Y1 = 0.4,
                    .X2 = 0.8,
                    .Y2 = 0.4
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' Same arcs as the State0 pair, shifted right by exactly 1 (X1 -0.5 and -7.5). Their X1
        ' values stay 3.5 either side of the bar's new left end at x = -4; radii and sweep angles
        ' are unchanged.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -0.5,
                    .Y1 = 0,
                    .RadiusX = 3.5,
                    .RadiusY = 3,
                    .ArcStart = 140,
                    .ArcSize = 80
                },
               New clsDrawInfoXYWHR With {
                    .X1 = -7.5,
                    .Y1 = 0,
                    .RadiusX = 3.5,
                    .RadiusY = 3,
                    .ArcStart = 320,
                    .ArcSize = 80
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = -5,
                    .X2 = -2.5,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = -2.5,
                    .X2 = -1.9,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2.5,
                    .Y1 = -5,
                    .X2 = 2.5,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = 2.5,
                    .X2 = 0,
                    .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })


    End Sub

    ''' <summary>
    ''' Single-pole symbol on x = 0. The blade foot stays at (0, 2.5) and its top sits at x = -2.5
    ''' in State0 and x = -0.5 in State1. The Always block holds both stubs, four 0.5-long dashes
    ''' along y = 0 starting at x 0, 1, 2 and 3, and a five-segment outline symmetric about y = 0.
    ''' That outline's middle edge runs at x = 4 from y -0.7 to 0.7, and its outer edges step back
    ''' to x = 5 and out to y = ±1.4. Only the part of the dash run that meets the blade changes
    ''' with the state.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNOThermal(obj As clsObject)

        ' State0 blade plus one extra dash from -1 to -0.5 at y = 0. This blade crosses y = 0 at x
        ' = -2.5 + 2.5 × 3 / 5.5 ≈ -1.14. The extra dash therefore starts at the blade and keeps
        ' the 0.5 on, 0.5 off rhythm of the Always dashes that begin at x = 0.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = -3,
                    .X2 = 0,
                    .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -1,
                    .Y1 = 0,
                    .X2 = -0.5,
                    .Y2 = 0
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1 blade, nearly upright from (-0.5, -3) to (0, 2.5), with a short seat at y = -2.5
        ' from -0.6 to 0. Here the blade crosses y = 0 at about -0.5 + 0.5 × 3 / 5.5 ≈ -0.23,
        ' right beside the first Always dash at x = 0, so no extra dash is added in this state.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -0.6,
                    .Y1 = -2.5,
                    .X2 = 0,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -0.5,
                    .Y1 = -3,
                    .X2 = 0,
                    .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = -5,
                    .X2 = 0,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = 2.5,
                    .X2 = 0,
                    .Y2 = 5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = 0,
                    .X2 = 0.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 1,
                    .Y1 = 0,
                    .X2 = 1.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2,
                    .Y1 = 0,
                    .X2 = 2.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 3,
                    .Y1 = 0,
                    .X2 = 3.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = -1.4,
                    .X2 = 5,
                    .Y2 = -0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = -0.7,
                    .X2 = 4,
                    .Y2 = -0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 4,
                    .Y1 = -0.7,
                    .X2 = 4,
                    .Y2 = 0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = 0.7,
                    .X2 = 4,
                    .Y2 = 0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = 1.4,
                    .X2 = 5,
                    .Y2 = 0.7
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })


    End Sub

    ''' <summary>
    ''' Single-pole symbol on x = 0 with no State1 entries. The blade from (2.5, -3) to (0, 2.5),
    ''' both stubs, the dashes and the stepped outline at x 4 to 5 all sit in the Always block. The
    ''' first dash starts at 1.1 because the blade crosses y = 0 at 2.5 − 2.5 × 3 / 5.5 ≈ 1.14. The
    ''' later dashes and the outline use the same coordinates as
    ''' SetDrawInfo_Wiring_AuxContactNOThermal.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNCThermal(obj As clsObject)

        ' The only state-tagged piece: a horizontal seat along y = -2.5 from the stub top at x = 0
        ' to x = 2.5, the x where the blade's top leans. There is no State1 counterpart for it in
        ' this Sub.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = -2.5,
                    .X2 = 2.5,
                    .Y2 = -2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = -5,
                    .X2 = 0,
                    .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = 2.5,
                    .X2 = 0,
                    .Y2 = 5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2.5,
                    .Y1 = -3,
                    .X2 = 0,
                    .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 1.1,
                    .Y1 = 0,
                    .X2 = 1.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2,
                    .Y1 = 0,
                    .X2 = 2.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 3,
                    .Y1 = 0,
                    .X2 = 3.5,
                    .Y2 = 0
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = -1.4,
                    .X2 = 5,
                    .Y2 = -0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = -0.7,
                    .X2 = 4,
                    .Y2 = -0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 4,
                    .Y1 = -0.7,
                    .X2 = 4,
                    .Y2 = 0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = 0.7,
                    .X2 = 4,
                    .Y2 = 0.7
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = 1.4,
                    .X2 = 5,
                    .Y2 = 0.7
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })


    End Sub

#End Region

#Region "Leistungsschalter"

    ''' <summary>
    ''' Two-pole symbol with poles at x = -2.5 and x = 2.5. Each blade ends at (pole x, 2.5), and
    ''' its top sits 2.5 left of the pole in State0 and 0.5 left in State1. The 3- and 4-pole Subs
    ''' and the manual switch Subs reuse the same per-pole offsets. A change to the blade geometry
    ''' here has to be copied there to keep the symbols matching.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerContact2P(obj As clsObject)
        ' State0 blades: tops at pole x − 2.5, which gives (-5, -3) for the pole at -2.5 and (0,
        ' -3) for the pole at 2.5, each ending at its own pole at y = 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = -3,
                .X2 = -2.5,
                .Y2 = 2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = -3,
                .X2 = 2.5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1 blades: tops moved to pole x − 0.5, giving -3 and 2, so each blade stands almost
        ' upright, 0.5 left of its upper stub.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -3,
                .Y1 = -3,
                .X2 = -2.5,
                .Y2 = 2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 2,
                .Y1 = -3,
                .X2 = 2.5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' One half-circle per pole, with X1 at the pole's x and Y1 at -3, the height of the blade
        ' tops. The 90-degree start and 180-degree sweep are the same for every pole. These
        ' entries are tagged Always rather than per state, so their coordinates do not change with
        ' the blade.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2.5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape()
        })

        ' Connection stubs for both poles. Each pole gets one segment from y -5 to -2.5 and one
        ' from 2.5 to 5, leaving the band from -2.5 to 2.5 to the blade and half-circle.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = -5,
                    .X2 = -2.5,
                    .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = 2.5,
                    .X2 = -2.5,
                    .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                    .X1 = 2.5,
                    .Y1 = -5,
                    .X2 = 2.5,
                    .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                    .X1 = 2.5,
                    .Y1 = 2.5,
                    .X2 = 2.5,
                    .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

    End Sub

    ''' <summary>
    ''' Three-pole version with poles at x = -5, 0 and 5. Entries are added in the same order and
    ''' with the same per-pole offsets as SetDrawInfo_Wiring_PowerContact2P, plus one more pole. A
    ''' change to the blade, arc or stub pattern has to be repeated in each of these Subs.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerContact3P(obj As clsObject)
        ' State0 blade tops at pole x − 2.5: -7.5, -2.5 and 2.5 for poles -5, 0 and 5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -7.5,
                .Y1 = -3,
                .X2 = -5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = -3,
                .X2 = 0,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 2.5,
                .Y1 = -3,
                .X2 = 5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1 blade tops at pole x − 0.5: -5.5, -0.5 and 4.5, each blade still ending on its
        ' pole at y = 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -5.5,
                .Y1 = -3,
                .X2 = -5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -0.5,
                .Y1 = -3,
                .X2 = 0,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 4.5,
                .Y1 = -3,
                .X2 = 5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })


        ' Per-pole half-circles at y = -3 for x = -5, 0 and 5, tagged Always. The block after this
        ' one adds upper and lower stubs for the same three x values, six segments in all.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 0,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = -5,
                .X2 = -5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = 2.5,
                .X2 = -5,
                .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = -5,
                .X2 = 0,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = 2.5,
                .X2 = 0,
                .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 5,
                .Y1 = -5,
                .X2 = 5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 5,
                .Y1 = 2.5,
                .X2 = 5,
                .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
    End Sub


    ''' <summary>
    ''' Four-pole version with poles at x = -7.5, -2.5, 2.5 and 7.5, still 5 apart and symmetric
    ''' about x = 0, which puts the outer poles 15 units apart. The four entries follow the 2P and
    ''' 3P order: State0 blades, State1 blades, Always half-circles, then Always stubs with two
    ''' segments per pole.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerContact4P(obj As clsObject)

        ' State0 tops at pole x − 2.5: -10, -5, 0 and 5. The leftmost blade reaches x = -10, the
        ' widest x extent in this Sub.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -10,
                .Y1 = -3,
                .X2 = -7.5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = -3,
                .X2 = -2.5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = -3,
                .X2 = 2.5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 5,
                .Y1 = -3,
                .X2 = 7.5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1 tops at pole x − 0.5: -8, -3, 2 and 7.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -8,
                .Y1 = -3,
                .X2 = -7.5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -3,
                .Y1 = -3,
                .X2 = -2.5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 2,
                .Y1 = -3,
                .X2 = 2.5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 7,
                .Y1 = -3,
                .X2 = 7.5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' Half-circles at y = -3 for all four pole x values, each with radius 0.5 and the same
        ' 90-degree start and 180-degree sweep.
        obj.DrawInfo.Add(New clsDrawInfo() With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = -7.5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = -2.5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 2.5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = 7.5,
                    .Y1 = -3,
                    .RadiusX = 0.5,
                    .RadiusY = 0.5,
                    .ArcStart = 90,
                    .ArcSize = 180
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -7.5,
                .Y1 = -5,
                .X2 = -7.5,
                .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -7.5,
                .Y1 = 2.5,
                .X2 = -7.5,
                .Y2 = 5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = -5,
                .X2 = -2.5,
                .Y2 = -2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = 2.5,
                .X2 = -2.5,
                .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 2.5,
                .Y1 = -5,
                .X2 = 2.5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 2.5,
                .Y1 = 2.5,
                .X2 = 2.5,
                .Y2 = 5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 7.5,
                .Y1 = -5,
                .X2 = 7.5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 7.5,
                .Y1 = 2.5,
                .X2 = 7.5,
                .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
    End Sub

#End Region

#Region "Schalter"

    ''' <summary>
    ''' Disconnect symbol with one pole at x = 0. Its blade geometry matches the power contact Subs:
    ''' top 2.5 left of the pole in State0, 0.5 left in State1, foot at y = 2.5. The Always block
    ''' ends the upper stub with a 1.4-wide crossbar from x -0.7 to 0.7 at y = -2.5, and this Sub
    ''' adds no arc entry.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDisc1P(obj As clsObject)
        ' State0: blade top at (-2.5, -3), leaning away from the upper stub and its crossbar.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = -3,
                .X2 = 0.0,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1: blade top at (-0.5, -3), just left of the crossbar's centre at x = 0.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -0.5,
                .Y1 = -3,
                .X2 = 0,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -0.7,
                .Y1 = -2.5,
                .X2 = 0.7,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = -5,
                .X2 = 0,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = 2.5,
                .X2 = 0,
                .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

    End Sub

    ''' <summary>
    ''' Two-pole disconnect with poles at x = ±2.5. The Always block gives each pole a crossbar
    ''' spanning pole x ± 0.7 at y = -2.5 (-3.2 to -1.8 and 1.8 to 3.2), followed by its two stubs.
    ''' That makes three segments per pole, six in all.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDisc2P(obj As clsObject)
        ' State0 blades with tops at -5 and 0, 2.5 left of each pole.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = -3,
                .X2 = -2.5,
                .Y2 = 2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = -3,
                .X2 = 2.5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1 blades with tops at -3 and 2, 0.5 left of each pole.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -3,
                .Y1 = -3,
                .X2 = -2.5,
                .Y2 = 2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 2,
                .Y1 = -3,
                .X2 = 2.5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
               New clsDrawInfoXYWHR With {
                .X1 = -3.2,
                .Y1 = -2.5,
                .X2 = -1.8,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = -5,
                .X2 = -2.5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = 2.5,
                .X2 = -2.5,
                .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 1.8,
                .Y1 = -2.5,
                .X2 = 3.2,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 2.5,
                .Y1 = -5,
                .X2 = 2.5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 2.5,
                .Y1 = 2.5,
                .X2 = 2.5,
                .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
    End Sub


    ''' <summary>
    ''' Three-pole disconnect with poles at -5, 0 and 5. Each pole gets the same
    ''' crossbar-plus-two-stubs triple in the Always block, for nine segments. The crossbars span
    ''' -5.7 to -4.3, -0.7 to 0.7 and 4.3 to 5.7, each pole x ± 0.7.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ManualSwitchDisc3P(obj As clsObject)

        ' State0 blade tops at -7.5, -2.5 and 2.5, each 2.5 left of its pole.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -7.5,
                .Y1 = -3,
                .X2 = -5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -2.5,
                .Y1 = -3,
                .X2 = 0,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 2.5,
                .Y1 = -3,
                .X2 = 5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        ' State1 blade tops at -5.5, -0.5 and 4.5; the foot of each blade stays on its pole at y =
        ' 2.5.
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -5.5,
                .Y1 = -3,
                .X2 = -5,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = -0.5,
                .Y1 = -3,
                .X2 = 0,
                .Y2 = 2.5
                },
                New clsDrawInfoXYWHR With {
                .X1 = 4.5,
                .Y1 = -3,
                .X2 = 5,
                .Y2 = 2.5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })

        'Verdraahtung
        obj.DrawInfo.Add(New clsDrawInfo() With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = Enum_DrawInfoPrimitive.Line,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                .X1 = -5.7,
                .Y1 = -2.5,
                .X2 = -4.3,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = -5,
                .X2 = -5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = -5,
                .Y1 = 2.5,
                .X2 = -5,
                .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                .X1 = -0.7,
                .Y1 = -2.5,
                .X2 = 0.7,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = -5,
                .X2 = 0,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 0,
                .Y1 = 2.5,
                .X2 = 0,
                .Y2 = 5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 4.3,
                .Y1 = -2.5,
                .X2 = 5.7,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 5,
                .Y1 = -5,
                .X2 = 5,
                .Y2 = -2.5
                },
               New clsDrawInfoXYWHR With {
                .X1 = 5,
                .Y1 = 2.5,
                .X2 = 5,
                .Y2 = 5
                }
            },
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape()
        })
    End Sub

#End Region

End Module
