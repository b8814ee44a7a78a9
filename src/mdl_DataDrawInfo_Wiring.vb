Partial Friend Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Draws one conductor terminal: a lead from the origin down to y = -2.5, ending in a circle.
    ''' Both entries are appended to obj.DrawInfo without clearing it, so calling this twice on the
    ''' same object draws everything twice.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemL(obj As clsObject)
        ' A Line entry can hold several XYWHR items, each a separate segment from (X1, Y1) to (X2,
        ' Y2). The lead starts at the origin and ends at y = -2.5, where the circle touches it.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = 0, .Y1 = 0,
                                    .X2 = 0, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The circle sits at Y1 = -3.5 with radius 1, so its upper edge is at -3.5 + 1 = -2.5,
        ' exactly where the lead above ends. Changing the centre, the radius or the lead end on
        ' its own leaves a gap or an overlap between lead and terminal.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 0, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' The geometry and styles match SupplySystemL exactly.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemN(obj As clsObject)
        ' Lead and circle need two entries because each clsDrawInfo carries a single Primitive
        ' value. Every entry here builds its own clsStyleColor and clsStyleShape with New, so no
        ' style object is shared between entries or between symbols, and changing one entry's
        ' style leaves the others alone. The lead entry keeps a plain new clsStyleColor, while the
        ' circle entry below calls WithBlackTransparent, so the two parts of the terminal are
        ' styled differently.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = 0, .Y1 = 0,
                                    .X2 = 0, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The circle item sets only X1, Y1 and RadiusX, and its other fields keep the defaults of
        ' clsDrawInfoXYWHR. Traced through the numbers, the whole terminal covers x = -1 to 1
        ' (centre 0 plus or minus radius 1) and y = 0 down to -4.5 (centre -3.5 minus radius 1). A
        ' caller that places this symbol by its origin gets the lead end at the origin and
        ' everything else below it.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 0, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' The geometry and styles match SupplySystemL and SupplySystemN exactly.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemPE(obj As clsObject)
        ' PE uses the same lead as L and N: one vertical segment from the origin to y = -2.5, with
        ' a plain style. L, N and PE share no code, so a change to the lead length or style in one
        ' of them has to be made by hand in the other two to keep the three single-conductor
        ' symbols alike.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = 0, .Y1 = 0,
                                    .X2 = 0, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' This circle is the same as the L and N circles: centre (0, -3.5), radius 1, style
        ' WithBlackTransparent. Its top at y = -2.5 meets the lead above, and its bottom is at y =
        ' -4.5. The centre, the radius and the lead end have to change together, and in all three
        ' single-conductor symbols.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 0, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' Draws two terminals 5 apart, centred on x = 0. The offset for conductor i of n is (i - (n -
    ''' 1) / 2) × 5, which gives (0 - 0.5) × 5 = -2.5 and (1 - 0.5) × 5 = 2.5 here.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemLN(obj As clsObject)
        ' Both leads go in one Line entry. Each item is its own segment, so the two leads are not
        ' joined. Items are listed left to right, at x = -2.5 and then x = 2.5, and the circle
        ' entry below uses the same order, so the i-th circle belongs to the i-th lead. With a
        ' pitch of 5 and circles 2 wide, the circles cover -3.5 to -1.5 and 1.5 to 3.5, which
        ' leaves a 3 gap between them. The whole symbol spans x = -3.5 to 3.5 and y = 0 to -4.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 0,
                                    .X2 = -2.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 2.5, .Y1 = 0,
                                    .X2 = 2.5, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The circle centres must keep the same X values as the leads above, or the terminals
        ' slide off the lead ends.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -2.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 2.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' Draws three terminals at x = -5, 0 and 5 from (i - 1) × 5. LLL below draws exactly the same
    ''' geometry, so both symbols look alike.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemLNPE(obj As clsObject)
        ' Putting n = 3 into the offset formula (i - (n - 1) / 2) × 5 gives i = 0 → -5, i = 1 → 0
        ' and i = 2 → 5, the three X values used here. The middle lead lies exactly on the
        ' single-terminal lead at x = 0. The outer circles reach x = ±6 (5 plus radius 1), and
        ' neighbouring circles again leave a 3 gap, for example -4 to -1 between the first and the
        ' second.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -5, .Y1 = 0,
                                    .X2 = -5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 0, .Y1 = 0,
                                    .X2 = 0, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 5, .Y1 = 0,
                                    .X2 = 5, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The three centres repeat the lead X values -5, 0 and 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 0, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' The geometry and styles match LNPE item for item.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemLLL(obj As clsObject)
        ' Leads run left to right at x = -5, 0 and 5. Every value matches the LNPE entry, so an
        ' edit to either symbol must be repeated in the other, or the two stop looking alike. With
        ' an odd conductor count, one lead sits on x = 0. The even-count symbols have no lead
        ' there; their origin lies midway between the two middle leads.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -5, .Y1 = 0,
                                    .X2 = -5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 0, .Y1 = 0,
                                    .X2 = 0, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 5, .Y1 = 0,
                                    .X2 = 5, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The three centres repeat the lead X values -5, 0 and 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 0, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' Draws four terminals at (i - 1.5) × 5, that is -7.5, -2.5, 2.5 and 7.5, keeping the 5 pitch
    ''' and the centring on x = 0. LLLPE below draws exactly the same geometry.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemLLLN(obj As clsObject)
        ' With n = 4 the formula (i - (n - 1) / 2) × 5 gives (0 - 1.5) × 5 = -7.5, then -2.5, 2.5
        ' and 7.5. The two inner leads sit where the LN leads do, at ±2.5, and no lead sits on x =
        ' 0 because the count is even. The outer circles reach x = ±8.5, and the symbol spans y =
        ' 0 to -4.5 like every terminal symbol in this module.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -7.5, .Y1 = 0,
                                    .X2 = -7.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 0,
                                    .X2 = -2.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 2.5, .Y1 = 0,
                                    .X2 = 2.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 7.5, .Y1 = 0,
                                    .X2 = 7.5, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The four centres repeat the lead X values -7.5, -2.5, 2.5 and 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -7.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -2.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 2.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 7.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' The geometry and styles match LLLN item for item.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemLLLPE(obj As clsObject)
        ' The four leads match the LLLN leads value for value, so a change in one of these symbols
        ' has to be copied to the other. Items run left to right, and the circle entry below keeps
        ' the same order, so the i-th circle sits under the i-th lead. The symbol covers x = -8.5
        ' to 8.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -7.5, .Y1 = 0,
                                    .X2 = -7.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 0,
                                    .X2 = -2.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 2.5, .Y1 = 0,
                                    .X2 = 2.5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 7.5, .Y1 = 0,
                                    .X2 = 7.5, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The four centres repeat the lead X values -7.5, -2.5, 2.5 and 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -7.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -2.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 2.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 7.5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' Draws five terminals at (i - 2) × 5, from -10 to 10. With the radius-1 circles the symbol
    ''' spans x = -11 to 11.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SupplySystemLLLNPE(obj As clsObject)
        ' With n = 5 the formula gives (i - 2) × 5, so the leads sit at -10, -5, 0, 5 and 10; the
        ' inner three are the LNPE positions. Every multi-conductor symbol keeps the pitch of 5,
        ' so its total width is (n - 1) × 5 + 2 (the circle diameter). That gives 7 for two
        ' conductors, 12 for three, 17 for four and 22 here. Any symbol with more conductors grows
        ' by 5 per conductor in the same way.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -10, .Y1 = 0,
                                    .X2 = -10, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -5, .Y1 = 0,
                                    .X2 = -5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 0, .Y1 = 0,
                                    .X2 = 0, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 5, .Y1 = 0,
                                    .X2 = 5, .Y2 = -2.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 10, .Y1 = 0,
                                    .X2 = 10, .Y2 = -2.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' The five centres repeat the lead X values. The outer circles reach x = ±11.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                   .State = Enum_DrawInfoState.Always,
                                   .Primitive = Enum_DrawInfoPrimitive.Circle,
                                   .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -10, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = -5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 0, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 5, .Y1 = -3.5,
                                           .RadiusX = 1
                                       },
                                       New clsDrawInfoXYWHR With {
                                           .X1 = 10, .Y1 = -3.5,
                                           .RadiusX = 1
                                       }
                                   },
                                   .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                   .StyleShape = New clsStyleShape
                                   })
    End Sub

    ''' <summary>
    ''' Draws a single-phase transformer: two 5 × 1 rectangles, leads at x = ±2.5 above and below
    ''' them, and two horizontal bars between them. The symbol spans y = -3.5 to 4.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_EConvTrafoMono(obj As clsObject)
        ' The upper leads run from -3.5 to -1.5 and the lower ones from 2 to 4. Their inner ends
        ' lie on the outer edges of the rectangles, which cover -1.5 to -0.5 and 1 to 2. The bars
        ' at y = 0 and 0.5 sit inside the -0.5 to 1 gap with 0.5 clear on each side.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = -3.5,
                                    .X2 = -2.5, .Y2 = -1.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 2.5, .Y1 = -3.5,
                                    .X2 = 2.5, .Y2 = -1.5
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 2,
                                    .X2 = -2.5, .Y2 = 4
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = 2.5, .Y1 = 2,
                                    .X2 = 2.5, .Y2 = 4
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 0,
                                    .X2 = 2.5, .Y2 = 0
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 0.5,
                                    .X2 = 2.5, .Y2 = 0.5
                                }
                            },
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape
                            })

        ' X1 = -2.5 with Width 5 reaches x = 2.5, so the rectangle edges line up with the leads at
        ' x = ±2.5. Keep X1 at -Width / 2 if the width changes. This entry uses WithBlack, unlike
        ' the lead and bar entry.
        obj.DrawInfo.Add(New clsDrawInfo With {
                            .State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = -1.5,
                                    .Width = 5, .Height = 1
                                },
                                New clsDrawInfoXYWHR With {
                                    .X1 = -2.5, .Y1 = 1,
                                    .Width = 5, .Height = 1
                                }
                            },
                            .StyleColor = New clsStyleColor().WithBlack(),
                            .StyleShape = New clsStyleShape
                            })

    End Sub


    ''' <summary>
    ''' Draws one outgoing arrow on y = 0, from x = 0 to the tip at 7.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineOutgoing1T(obj As clsObject)
        ' This is one arrow outline drawn as a single strip. A tail runs from x = 0 to 2.5, then
        ' the outline goes from the base at x = 2.5 out to the tip at x = 7.5 and back. The last
        ' point repeats (2.5, 0) because a strip does not join its last vertex back to its first;
        ' without it the base edge between y = 1.2 and 0 is not drawn.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = 0},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = 0},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
    End Sub

    ''' <summary>
    ''' Draws two outgoing arrows with tails at y = -1 and 1.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineOutgoing2T(obj As clsObject)
        ' Each conductor gets its own strip entry. If the arrows shared one point list, a stray
        ' segment would run from the last point of this arrow (2.5, -1) to the first point of the
        ' next (0, 1.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = -1},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -2.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -2.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = -1},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 0.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
        ' This is the same outline moved up by 2.5. Each arrow is 2.4 tall (half-height 1.2) and
        ' the pitch is 2.5, so the two outlines keep a 0.1 gap: the first reaches y = 0.2 and this
        ' one starts at y = 0.3. The pair is centred on y = 0.25, not on 0.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = 1.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 0.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = 1.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 2.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 2.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.5}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
    End Sub

    ''' <summary>
    ''' Draws three outgoing arrows with tails at y = -2.5, 0 and 2.5, keeping the same 2.5 pitch.
    ''' The middle arrow is the 1T arrow unchanged, so this symbol is centred on y = 0.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineOutgoing3T(obj As clsObject)
        ' The top arrow reaches y = -3.7 and the middle one starts at -1.2, leaving the same 0.1
        ' gap as in the other arrow symbols.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = -2.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -2.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -3.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -3.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = -2.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -1.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -2.5}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
        ' This middle arrow matches the single arrow of PowerLineOutgoing1T point for point.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = 0},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = 0},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
        ' The bottom arrow mirrors the top one about y = 0 and reaches y = 3.7.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = 2.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 2.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 1.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = 2.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 3.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 3.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 2.5}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
    End Sub

    ''' <summary>
    ''' Draws four outgoing arrows with tails at y = -3.5, -1, 1.5 and 4, a pitch of 2.5. The middle
    ''' two equal the 2T pair, so this symbol is also centred on y = 0.25, not on 0.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PowerLineOutgoing4T(obj As clsObject)
        ' The first arrow spans y = -4.7 to -2.3. The next one starts at -2.2, leaving a 0.1 gap.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = -3.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -3.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -4.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -4.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = -3.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -2.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -2.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -3.5}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
        ' This arrow matches the first arrow of PowerLineOutgoing2T point for point.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = -1},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -2.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = -2.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = -1},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 0.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = -1}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
        ' This arrow matches the second arrow of PowerLineOutgoing2T point for point.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = 1.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 0.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 0.3},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = 1.5},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 2.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 2.7},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 1.5}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
        ' The last arrow reaches y = 5.2, the largest extent of any arrow in this module. Any new
        ' arrow must start at least 2.5 further on, or it overlaps this one.
        obj.DrawInfo.Add(New clsDrawInfo With {
                                  .State = Enum_DrawInfoState.Always,
                                  .Primitive = Enum_DrawInfoPrimitive.LineStrip,
                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 0, .Y1 = 4},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 4},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 2.8},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 2.8},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 7.5, .Y1 = 4},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 5, .Y1 = 5.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 5.2},
                                      New clsDrawInfoXYWHR With {
                                      .X1 = 2.5, .Y1 = 4}
                                  },
                                  .StyleColor = New clsStyleColor,
                                  .StyleShape = New clsStyleShape
                                  })
    End Sub

End Module
