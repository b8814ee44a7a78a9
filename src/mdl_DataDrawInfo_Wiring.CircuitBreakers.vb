' Builds fixed vector geometry for three symbol variants by appending clsDrawInfo entries to the
' DrawInfo collection of a passed clsObject. The methods share no state, and each can be called on
' its own. Every entry pairs one Primitive (Line, Rectangle or ArcOpen) with a list of
' clsDrawInfoXYWHR records, a State tag and new style objects. Entries tagged State0 and State1
' hold two different placements of the slanted element, and entries tagged Always hold everything
' else. The two-lead variants reuse the single-lead coordinates shifted 2.5 units left and add a
' second lead at X = 2.5, so the three methods carry matching copies of the same numbers.
Partial Module mdl_DataDrawInfo_Wiring


    ''' <summary>
    ''' Uses a local unit grid in which the lead runs along X = 0 from Y = -5 to Y = 12.5, with the
    ''' body to its left out to X = -5.5. Nothing here clears obj.DrawInfo before adding entries,
    ''' and an obj of Nothing fails with a NullReferenceException on the first obj.DrawInfo access.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_MiniatureCircuitBreaker1P(ByVal obj As clsObject)

        ' State0 placement is a single slanted line from (-2.5, -3) to (0, 2.5). Its lower end
        ' meets the lead segment that resumes at Y = 2.5, while its upper end stays 2.5 units to
        ' the side of the lead.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.State0,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -3, .X2 = 0, .Y2 = 2.5F}
                  },
              .StyleColor = New clsStyleColor,
              .StyleShape = New clsStyleShape()})

        ' State1 placement steepens the slanted line to run from (-0.5, -3) to (0, 2.5), so it
        ' lies almost on the lead. It adds a short bar at Y = -2.5 ending on X = 0 and a stub from
        ' X = -1 to -0.5 at Y = 0. That stub sits 0.5 past the link in the Always line group,
        ' which ends at X = -1.5, keeping the same dash spacing.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.State1,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -0.6F, .Y1 = -2.5F, .X2 = 0, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -0.5F, .Y1 = -3, .X2 = 0, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5F, .Y2 = 0}
                   },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' Lead pieces along X = 0 leave gaps at Y -2.5..2.5, 5.5..7 and 8..9.5. The State0 or
        ' State1 slanted line spans the first gap, the jog in the Always line group spans the
        ' second, and the arc below spans the third.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5F, .X2 = 0, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 7, .X2 = 0, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9.5F, .X2 = 0, .Y2 = 12.5F}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' Each rectangle is read as X1, Y1 plus Width and Height. (-5, -1) with size 2 gives the
        ' square X -5..-3, Y -1..1, centred on the Y = 0 bar. The two 4 by 2.5 boxes stack at Y
        ' 5..7.5 and 7.5..10 around the lead, covering X -2..2. Only rectangles and arcs use
        ' WithBlackTransparent(); lines keep a plain clsStyleColor.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Rectangle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1, .Width = 2, .Height = 2},
                  New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 5, .Width = 4, .Height = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 7.5F, .Width = 4, .Height = 2.5F}
                  },
              .StyleColor = New clsStyleColor().WithBlackTransparent(),
              .StyleShape = New clsStyleShape()})

        ' The bar from X = -5.5 to -2.5 at Y = 0 crosses the square, with an end tick at X = -5.5
        ' and a bar at X = -4 through the square's centre. Seven 0.5-long dashes with 0.5 gaps run
        ' at X = -4 from Y = 2 to 8.5. Dash pairs at Y = 6.25 and 8.75 (5 + 2.5/2 and 7.5 + 2.5/2,
        ' the box middles) lead toward the box edge at X = -2. The last six segments route the
        ' lead out to X = 1.5 between Y 5.5 and 7, filling that gap, and then add the piece Y
        ' 9.5..10.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = -0.5F, .X2 = -5.5F, .Y2 = 0.5F},
                  New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 0, .X2 = -2.5F, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5F, .X2 = -4, .Y2 = 1.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5F, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 2, .X2 = -4, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 3, .X2 = -4, .Y2 = 3.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 4, .X2 = -4, .Y2 = 4.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 5, .X2 = -4, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 6, .X2 = -4, .Y2 = 6.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 7, .X2 = -4, .Y2 = 7.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 8, .X2 = -4, .Y2 = 8.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 6.25F, .X2 = -3.5F, .Y2 = 6.25F},
                  New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 6.25F, .X2 = -2.5F, .Y2 = 6.25F},
                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 8.75F, .X2 = -3.5F, .Y2 = 8.75F},
                  New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 8.75F, .X2 = -2.5F, .Y2 = 8.75F},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5, .X2 = 0, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5.5F, .X2 = 1.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 5.5F, .X2 = 1.5F, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 7, .X2 = 0, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 7, .X2 = 0, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9.5F, .X2 = 0, .Y2 = 10}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' The arc is centred on the lead at (0, 8.75) with radius 0.75, so it spans Y 8..9.5,
        ' exactly the gap left in the lead there. An ArcSize of 180 from a start of 270 makes it a
        ' half circle whose two ends fall on X = 0 at Y = 8 and Y = 9.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 8.75F, .RadiusX = 0.75F, .RadiusY = 0.75F, .ArcStart = 270, .ArcSize = 180}
                  },
              .StyleColor = New clsStyleColor().WithBlackTransparent(),
              .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the same symbol with the original lead and body moved 2.5 units left to X = -2.5, plus
    ''' an extra lead at X = 2.5. For example, the single-lead bar at X -5.5..-2.5 becomes -8..-5
    ''' here.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_MiniatureCircuitBreaker1PN(ByVal obj As clsObject)

        ' Each slanted line is the single-lead one shifted by -2.5 and by +2.5. So (-2.5, -3)-(0,
        ' 2.5) becomes (-5, -3)-(-2.5, 2.5) and (0, -3)-(2.5, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.State0,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5F, .Y2 = 2.5F}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' Both steepened lines and their Y = -2.5 bars are the single-lead set shifted by -2.5 and
        ' +2.5. Only the right one keeps the Y = 0 stub, now at X 1.5..2 (-1 + 2.5 = 1.5). On the
        ' left, the dashed Y = 0 line in the Always line group takes the stub's place.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.State1,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -3.1F, .Y1 = -2.5F, .X2 = -2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 1.9F, .Y1 = -2.5F, .X2 = 2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 0, .X2 = 2, .Y2 = 0}
                   },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' The left lead keeps the three gaps of the single-lead form. The right lead runs unbroken
        ' from Y = 2.5 to 12.5 because it has no boxes, jog or arc.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -5, .X2 = -2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 2.5F, .X2 = -2.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 7, .X2 = -2.5F, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 9.5F, .X2 = -2.5F, .Y2 = 12.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = -5, .X2 = 2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 2.5F, .X2 = 2.5F, .Y2 = 12.5F}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' These are the single-lead rectangles shifted 2.5 left. The square now spans X
        ' -7.5..-5.5, and both boxes span X -4.5..-0.5 around the lead at -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Rectangle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = -1, .Width = 2, .Height = 2},
                  New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 5, .Width = 4, .Height = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 7.5F, .Width = 4, .Height = 2.5F}
                  },
              .StyleColor = New clsStyleColor().WithBlackTransparent(),
              .StyleShape = New clsStyleShape()})

        ' This is the single-lead group shifted 2.5 left, with one change: the short Y = 0 link
        ' becomes six 0.5-long dashes from X = -4.5 to 1 with 0.5 gaps. Those dashes cross the
        ' left lead and stop 0.5 short of the right stub at X 1.5..2. The jog now reaches X = -1,
        ' still inside the box edge at -0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -0.5F, .X2 = -8, .Y2 = 0.5F},
                  New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 0, .X2 = -5, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = -1.5F, .X2 = -6.5F, .Y2 = 1.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 0, .X2 = -4, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 0, .X2 = -3, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 0, .X2 = -2, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 0, .X2 = -1, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -0.5F, .Y1 = 0, .X2 = -0.0F, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = 0.5F, .Y1 = 0, .X2 = 1, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 2, .X2 = -6.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 3, .X2 = -6.5F, .Y2 = 3.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 4, .X2 = -6.5F, .Y2 = 4.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 5, .X2 = -6.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 6, .X2 = -6.5F, .Y2 = 6.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 7, .X2 = -6.5F, .Y2 = 7.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 8, .X2 = -6.5F, .Y2 = 8.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 6.25F, .X2 = -6, .Y2 = 6.25F},
                  New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 6.25F, .X2 = -5, .Y2 = 6.25F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 8.75F, .X2 = -6, .Y2 = 8.75F},
                  New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 8.75F, .X2 = -5, .Y2 = 8.75F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 5, .X2 = -2.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 5.5F, .X2 = -1, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 5.5F, .X2 = -1, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 7, .X2 = -2.5F, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 7, .X2 = -2.5F, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 9.5F, .X2 = -2.5F, .Y2 = 10}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' The arc moves with the left lead to (-2.5, 8.75), and its radius of 0.75 still closes
        ' the Y 8..9.5 gap.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 8.75F, .RadiusX = 0.75F, .RadiusY = 0.75F, .ArcStart = 270, .ArcSize = 180}
                  },
              .StyleColor = New clsStyleColor().WithBlackTransparent(),
              .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Two equal leads. The State0 and State1 entries match the 1PN method, and the right lead at X
    ''' = 2.5 gets the same boxes, jog and arc as the left one, copied 5 units to the right.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_MiniatureCircuitBreaker2P(ByVal obj As clsObject)

        ' Same coordinates as the State0 entry of the 1PN method: the single-lead line shifted by
        ' -2.5 and +2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.State0,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5F, .Y2 = 2.5F}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' Same as the 1PN State1 entry, including the Y = 0 stub on the right contact only.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.State1,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -3.1F, .Y1 = -2.5F, .X2 = -2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 1.9F, .Y1 = -2.5F, .X2 = 2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 1.5F, .Y1 = 0, .X2 = 2, .Y2 = 0}
                   },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' Unlike the 1PN form, both leads now carry the gaps at Y 5.5..7 and 8..9.5. The
        ' right-lead jog and arc added below fill them, so removing either one leaves a visible
        ' break in that lead.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = -5, .X2 = -2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 2.5F, .X2 = -2.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 7, .X2 = -2.5F, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 9.5F, .X2 = -2.5F, .Y2 = 12.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = -5, .X2 = 2.5F, .Y2 = -2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 2.5F, .X2 = 2.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 7, .X2 = 2.5F, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 9.5F, .X2 = 2.5F, .Y2 = 12.5F}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' The right-hand boxes are the left ones moved +5 in X (-4.5 + 5 = 0.5), giving X 0.5..4.5
        ' around the lead at 2.5. The square appears once, on the left only.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Rectangle,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -7.5F, .Y1 = -1, .Width = 2, .Height = 2},
                  New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 5, .Width = 4, .Height = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 7.5F, .Width = 4, .Height = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0.5F, .Y1 = 5, .Width = 4, .Height = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = 0.5F, .Y1 = 7.5F, .Width = 4, .Height = 2.5F}
                  },
              .StyleColor = New clsStyleColor().WithBlackTransparent(),
              .StyleShape = New clsStyleShape()})

        ' The 1PN line group comes first unchanged. It is followed by six segments that repeat the
        ' left jog for the right lead at X 2.5..4 (-1 + 5 = 4, inside the box edge at 4.5), plus
        ' that lead's Y 9.5..10 piece.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.Line,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -0.5F, .X2 = -8, .Y2 = 0.5F},
                  New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 0, .X2 = -5, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = -1.5F, .X2 = -6.5F, .Y2 = 1.5F},
                  New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = 0, .X2 = -4, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -3.5F, .Y1 = 0, .X2 = -3, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 0, .X2 = -2, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -1.5F, .Y1 = 0, .X2 = -1, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -0.5F, .Y1 = 0, .X2 = -0.0F, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = 0.5F, .Y1 = 0, .X2 = 1, .Y2 = 0},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 2, .X2 = -6.5F, .Y2 = 2.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 3, .X2 = -6.5F, .Y2 = 3.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 4, .X2 = -6.5F, .Y2 = 4.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 5, .X2 = -6.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 6, .X2 = -6.5F, .Y2 = 6.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 7, .X2 = -6.5F, .Y2 = 7.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 8, .X2 = -6.5F, .Y2 = 8.5F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 6.25F, .X2 = -6, .Y2 = 6.25F},
                  New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 6.25F, .X2 = -5, .Y2 = 6.25F},
                  New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = 8.75F, .X2 = -6, .Y2 = 8.75F},
                  New clsDrawInfoXYWHR With {.X1 = -5.5F, .Y1 = 8.75F, .X2 = -5, .Y2 = 8.75F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 5, .X2 = -2.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 5.5F, .X2 = -1, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 5.5F, .X2 = -1, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 7, .X2 = -2.5F, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 7, .X2 = -2.5F, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 9.5F, .X2 = -2.5F, .Y2 = 10},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 5, .X2 = 2.5F, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 5.5F, .X2 = 4, .Y2 = 5.5F},
                  New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 5.5F, .X2 = 4, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 7, .X2 = 2.5F, .Y2 = 7},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 7, .X2 = 2.5F, .Y2 = 8},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 9.5F, .X2 = 2.5F, .Y2 = 10}
                  },
              .StyleColor = New clsStyleColor(),
              .StyleShape = New clsStyleShape()})

        ' One arc per lead, both at Y = 8.75 with radius 0.75, closing the Y 8..9.5 gaps at X =
        ' -2.5 and X = 2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
              .State = Enum_DrawInfoState.Always,
              .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
              .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                  New clsDrawInfoXYWHR With {.X1 = -2.5F, .Y1 = 8.75F, .RadiusX = 0.75F, .RadiusY = 0.75F, .ArcStart = 270, .ArcSize = 180},
                  New clsDrawInfoXYWHR With {.X1 = 2.5F, .Y1 = 8.75F, .RadiusX = 0.75F, .RadiusY = 0.75F, .ArcStart = 270, .ArcSize = 180}
                  },
              .StyleColor = New clsStyleColor().WithBlackTransparent(),
              .StyleShape = New clsStyleShape()})

    End Sub

End Module
