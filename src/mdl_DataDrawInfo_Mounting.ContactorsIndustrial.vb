' Builds the vector drawings for several DIN-rail contactor devices and their add-on blocks by
' appending primitive entries to the DrawInfo list of the clsObject passed in. Each routine only
' adds to that list: rectangles, lines and closed line loops in a local frame centred on the
' origin, plus screw terminals added through SetDrawInfo_Mounting_ScrewCompact. Nothing here
' clears the list, so calling a routine twice on one object leaves duplicate entries. Entries
' tagged Always carry no state condition, while State0 and State1 entries repeat the same geometry
' with different colours, giving one variant per state. Colours come from module-level
' CCContactMod_*, CCContactInd_* and CCGold values.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Draws a narrow block 5 wide by 40 tall, spanning y -20 to 20 and x -2.5 to 2.5. It takes its
    ''' colours from the CCContactMod_* set, unlike the other routines, which use CCContactInd_*.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorModAux2NC(obj As clsObject)

        ' Two terminal bands share one entry: y -20 to -10 and y 10 to 20 (Y1 plus Height gives
        ' the far edge). The colour constructor gets a transparent first argument and the fill as
        ' its second.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -20, .Width = 5, .Height = 10},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 10, .Width = 5, .Height = 10}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
            .StyleShape = New clsStyleShape
        })

        ' The middle fill runs from -10 to 10, so it meets both terminal bands exactly with no gap
        ' or overlap.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 20}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
            .StyleShape = New clsStyleShape
        })

        ' Dividers sit at y -15, 10 and 15. For lines the colour goes in the first argument and
        ' Transparent in the second, the reverse of the fills above.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -15, .X2 = 2.5, .Y2 = -15},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 10, .X2 = 2.5, .Y2 = 10},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 15, .X2 = 2.5, .Y2 = 15}
            },
            .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape
        })

        ' The outline covers the whole body: -20 + 40 = 20. It is added after the fills, so it
        ' comes later in the list than they do.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -20, .Width = 5, .Height = 40}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })

        ' Both screws at y 18 and 13 fall inside the lower band (10 to 20), one on each side of
        ' the divider at 15.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 13)

        ' Mirror of the pair above: -18 and -13 lie in the upper band, on each side of the divider
        ' at -15.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -13)

        ' Symbol NC
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3.5},
                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -4, .X2 = 0, .Y2 = -1.5},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .X2 = 0, .Y2 = -0.5},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5, .X2 = 0, .Y2 = 6},
                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 5.5, .X2 = 0, .Y2 = 8},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 8, .X2 = 0, .Y2 = 9}
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' The two contact symbols just above are one shape drawn twice, 9.5 apart vertically (for
        ' example -4.5 becomes 5 and -0.5 becomes 9). This entry adds a 1-unit horizontal stub at
        ' y -3.5 and y 6, at the lower end of each symbol's upper terminal segment, with the same
        ' 9.5 spacing. It is tagged State0 and has no State1 counterpart, so in State1 the symbols
        ' are drawn without the stubs.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3.5, .X2 = 1, .Y2 = -3.5},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 6, .X2 = 1, .Y2 = 6}
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' The ID strip runs from y -10 to -5.5, along the top of the middle fill and just above
        ' the first symbol, which starts at -4.5. Its first argument is Black instead of
        ' Transparent, so it gets a border as well as its fill.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5, .Height = 4.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
            .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Draws a body 20 wide by 35 tall, spanning y -17.5 to 17.5. It has twelve screw terminals,
    ''' four contact markers, an ID strip and a two-state indicator.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorInd3P1NO1NC(obj As clsObject)

        ' The terminal bands run from -17.5 to -7.5 and from 7.5 to 17.5, leaving 15 units in the
        ' middle for the front fill.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -17.5, .Width = 20, .Height = 10},
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 7.5, .Width = 20, .Height = 10}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Back),
            .StyleShape = New clsStyleShape
        })

        ' The front fill spans -7.5 to 7.5 and meets both bands exactly.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 15}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Front),
            .StyleShape = New clsStyleShape
        })

        ' Dividers sit at -12.5, 7.5 and 12.5; the one at 7.5 lies on the front/lower-band
        ' boundary. At -7.5 the edge comes only from the black border of the ID strip added later.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -12.5, .X2 = 10, .Y2 = -12.5},
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 7.5, .X2 = 10, .Y2 = 7.5},
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 12.5, .X2 = 10, .Y2 = 12.5}
            },
            .StyleColor = New clsStyleColor(CCContactInd_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape
        })

        ' Full-body outline: -17.5 + 35 = 17.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -17.5, .Width = 20, .Height = 35}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })

        ' Outer top row: three screws at x -7.5, 0 and 7.5, at y -15.5 (inside the upper band,
        ' above the -12.5 divider).
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -15.5)

        ' Inner top row at y -10.5, below the -12.5 divider, at x -7.5, -2.5 and 2.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, -10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -10.5)

        ' Inner bottom row at y 10.5, between the dividers at 7.5 and 12.5. It uses the same three
        ' x values as the inner top row, listed from right to left.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 10.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 10.5)

        ' Outer bottom row at y 15.5, mirroring the outer top row.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 15.5)

        ' NC
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 3}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_Locking),
            .StyleShape = New clsStyleShape
        })

        ' NO
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 3}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_Locking),
            .StyleShape = New clsStyleShape
        })

        ' All four marker loops in this routine use the same eight-vertex outline: a stem 2 wide
        ' from y 0.5 to 3 under a cap 3 wide from y 3 to 4. Each copy is shifted 5 units in x: the
        ' stem starts at -8.5, -3.5, 1.5 and 6.5, so this third copy has its stem at 1.5–3.5 and
        ' its cap at 1–4. A change to the shape has to be repeated in all four copies.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 3}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_Locking),
            .StyleShape = New clsStyleShape
        })

        ' NO
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 0.5},
                New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 4},
                New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 3},
                New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 3}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_Locking),
            .StyleShape = New clsStyleShape
        })

        ' The ID strip spans y -7.5 to -3, at the top of the front fill and above the markers,
        ' which start at 0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 4.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
            .StyleShape = New clsStyleShape
        })

        ' The indicator rectangle x 7.5–9.5, y -4.5–-3.5 lies wholly inside the ID strip. It is
        ' added after the strip, so it comes later in the list. This State0 copy uses the LedOff
        ' fill.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -4.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_LedOff),
            .StyleShape = New clsStyleShape
        })

        ' Same rectangle as the State0 entry, with only the fill changed to LedGreen for State1.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -4.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_LedGreen),
            .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Draws a single 20-by-15 body spanning y -7.5 to 7.5. Unlike the other bodies it has no
    ''' separate terminal bands and no front fill, only one background fill.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorInd3PTH1NO1NC(obj As clsObject)

        ' One fill covers the whole body; the outline added later uses the same rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 15}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Back),
            .StyleShape = New clsStyleShape
        })

        ' The only divider, at y 2.5, falls between the screw rows at 0.5 and 5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 2.5, .X2 = 10, .Y2 = 2.5}
            },
            .StyleColor = New clsStyleColor(CCContactInd_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape
        })

        ' The outline repeats the fill rectangle exactly, so both stay aligned only if they are
        ' edited together.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 15}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })

        ' Three gold tabs, each 0.5 by 1.5, sit at y -9 to -7.5, so each ends on the body's top
        ' edge and sticks out above it. Their centres are X1 + 0.25, which gives -7.5, 0 and 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -7.75, .Y1 = -9, .Width = 0.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = -0.25, .Y1 = -9, .Width = 0.5, .Height = 1.5},
                New clsDrawInfoXYWHR With {.X1 = 7.25, .Y1 = -9, .Width = 0.5, .Height = 1.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape
        })

        ' Upper row of four screws at y 0.5, evenly spaced 5 apart from -7.5 to 7.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 0.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 0.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 0.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 0.5)

        ' Lower row of three screws at y 5.5, at x -7.5, 0 and 7.5, which line up with the gold
        ' tabs.
        SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 5.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 5.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 5.5)

        ' The ID strip, y -7.5 to -3, overlaps the top of the back fill and comes after the screws
        ' in the list.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -7.5, .Width = 20, .Height = 4.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
            .StyleShape = New clsStyleShape
        })

        ' The indicator keeps the same position as in the 3P1NO1NC body, so it again lies inside
        ' the ID strip. State0 uses LedOff.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -4.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_LedOff),
            .StyleShape = New clsStyleShape
        })

        ' The State1 copy uses LedRed, where the 3P1NO1NC body uses LedGreen.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -4.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_LedRed),
            .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Draws a plain 5-by-25 block spanning y -12.5 to 12.5, with no screws. Its symbol is made of
    ''' four short dashes along y = 0, leaving a gap from -0.5 to 0.5, and a triangle with corners
    ''' (-0.75, -0.75), (0.75, -0.75) and (0, 0.75) built from three segments. The symbol is white
    ''' when CCContactInd_Dark is True and black otherwise, so it stays visible against the
    ''' background.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorIndMecInterlock(obj As clsObject)

        ' The Black first argument gives this fill its own border, so this routine has no separate
        ' outline entry.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -12.5, .Width = 5, .Height = 25}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_Back),
            .StyleShape = New clsStyleShape
        })

        ' Symbol
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0},
                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0},
                New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1, .Y2 = 0},
                New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0, .X2 = 2, .Y2 = 0},
                New clsDrawInfoXYWHR With {.X1 = -0.75, .Y1 = -0.75, .X2 = 0.75, .Y2 = -0.75},
                New clsDrawInfoXYWHR With {.X1 = 0.75, .Y1 = -0.75, .X2 = 0, .Y2 = 0.75},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0.75, .X2 = -0.75, .Y2 = -0.75}
            },
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleShape = New clsStyleShape
        })

        ' The ID strip, y -7.5 to -3, sits in the upper half of the block above the symbol, which
        ' stays within y -0.75 to 0.75.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 4.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
            .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Draws a block 5 wide by 35 tall, spanning y -17.5 to 17.5, with the same vertical layout as
    ''' the 3P1NO1NC body. Its entries match those of
    ''' SetDrawInfo_Mounting_DINDevContactorIndAux1NO1NC one for one, so the two look identical
    ''' unless one is changed.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorIndAux2NO(obj As clsObject)

        ' The terminal bands run from -17.5 to -7.5 and from 7.5 to 17.5, the same heights as the
        ' wider body but only 5 wide.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -17.5, .Width = 5, .Height = 10},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .Width = 5, .Height = 10}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Back),
            .StyleShape = New clsStyleShape
        })

        ' The front fill spans -7.5 to 7.5 and meets both bands.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 15}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Front),
            .StyleShape = New clsStyleShape
        })

        ' Dividers sit at -12.5, 7.5 and 12.5; the -7.5 edge again comes from the ID strip's
        ' border.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -12.5, .X2 = 2.5, .Y2 = -12.5},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .X2 = 2.5, .Y2 = 7.5},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 12.5, .X2 = 2.5, .Y2 = 12.5}
            },
            .StyleColor = New clsStyleColor(CCContactInd_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape
        })

        ' The outline spans -17.5 to 17.5, covering both bands and the front fill.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -17.5, .Width = 5, .Height = 35}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })

        ' Two screws on the centre line at y 15.5 and 10.5, one on each side of the 12.5 divider.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 10.5)

        ' Mirror pair at -15.5 and -10.5, one on each side of the -12.5 divider.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -10.5)

        ' The ID strip covers y -7.5 to -3 across the full 5-unit width. It is the last entry, so
        ' nothing is added after it.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 4.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
            .StyleShape = New clsStyleShape
        })

    End Sub

    ''' <summary>
    ''' Builds the same entries, with the same coordinates and colours, as
    ''' SetDrawInfo_Mounting_DINDevContactorIndAux2NO. No contact markers or state-dependent entries
    ''' are drawn here.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorIndAux1NO1NC(obj As clsObject)

        ' The terminal bands are 10 units tall: -17.5 to -7.5 and 7.5 to 17.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -17.5, .Width = 5, .Height = 10},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .Width = 5, .Height = 10}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Back),
            .StyleShape = New clsStyleShape
        })

        ' The front fill of 15 units closes the gap between the two bands.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 15}
            },
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactInd_Front),
            .StyleShape = New clsStyleShape
        })

        ' Dividers at -12.5, 7.5 and 12.5 split each band; the one at 7.5 sits on the lower band's
        ' top edge.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -12.5, .X2 = 2.5, .Y2 = -12.5},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7.5, .X2 = 2.5, .Y2 = 7.5},
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 12.5, .X2 = 2.5, .Y2 = 12.5}
            },
            .StyleColor = New clsStyleColor(CCContactInd_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape
        })

        ' The outline of 35 units spans the whole block.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -17.5, .Width = 5, .Height = 35}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })

        ' Lower screws at 15.5 and 10.5 on the centre line x = 0.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 10.5)

        ' Upper screws at -15.5 and -10.5, mirroring the lower pair.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -10.5)

        ' The ID strip, y -7.5 to -3, is the final entry for this block.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -7.5, .Width = 5, .Height = 4.5}
            },
            .StyleColor = New clsStyleColor(Color.Black, CCContactInd_ID),
            .StyleShape = New clsStyleShape
        })

    End Sub


End Module
