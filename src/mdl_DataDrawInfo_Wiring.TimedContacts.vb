' Builds vector drawing definitions for eight related symbols by appending clsDrawInfo records to
' the DrawInfo list of the clsObject passed in. Each routine adds five records in the same order:
' State0 lines, a State0 open arc, State1 lines, a State1 open arc, then lines tagged Always.
' Within each routine the two poses differ only by offsets and a moved slant on the same frame.
' The routines share no state, and all geometry is literal, with the Always lines reaching y = -5
' and y = 5. Nothing is cleared first, so calling a routine twice on the same object doubles its
' records.
Partial Module mdl_DataDrawInfo_Wiring

#Region "Aux Contact NO - fast - OnDelay"

    ''' <summary>
    ''' Between State0 and State1, the horizontal pair and the arc shift one unit right: the line
    ''' starts go from x = -5 to -4 and the arc X1 goes from -1.5 to -0.5. The slant's top end moves
    ''' from x = -2.5 to -0.5, while its bottom end stays at (0,2.5), where the lower Always lead
    ''' begins. A Nothing obj or obj.DrawInfo makes the first Add throw NullReferenceException.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNOOnDelay(obj As clsObject)
        ' The pair at y = ±0.4 ends where the slant from (-2.5,-3) to (0,2.5) crosses those
        ' heights. At y = -0.4 the slant lies at x = -2.5 + 2.5 × 2.6/5.5 ≈ -1.32, and at y = 0.4
        ' it lies at ≈ -0.95, hence -1.3 and -1. Moving the slant means recomputing both ends.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = -1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = -1, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

        ' The arc starts at 140° and sweeps 80°, so it spans 140° to 220°, centred on 180°. It
        ' gets the colour returned by WithBlackTransparent, while the line records use a default
        ' clsStyleColor. Every record builds its own style objects, so none are shared between
        ' records.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' The slant now starts at (-0.5,-3) and crosses y = -0.4 at x ≈ -0.26 and y = 0.4 at x ≈
        ' -0.19, which the pair's right ends -0.3 and -0.2 follow. The short bar at y = -2.5 from
        ' x = -0.6 to 0 ends on (0,-2.5), the end point of the upper Always lead, and appears only
        ' in this state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = -0.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = -0.2, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' This is the State0 arc with X1 moved from -1.5 to -0.5, the same one-unit offset as the
        ' pair's start. Radii and angles must stay equal to State0's, or the two poses would
        ' differ in shape as well as position.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' These are the vertical leads on x = 0, from y = -5 to -2.5 and from 2.5 to 5. No Always
        ' geometry lies between y = -2.5 and 2.5, so what spans that gap comes only from the state
        ' records.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

#Region "Aux Contact NC - fast - OnDelay"

    ''' <summary>
    ''' Unlike the NO routine, the slant from (2.5,-3) to (0,2.5) is tagged Always and never moves.
    ''' The states differ by the short bar at y = -2.5 and by the pair and arc moving one unit
    ''' right.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNCOnDelay(obj As clsObject)
        ' The bar from (0,-2.5) to (2.5,-2.5) runs from the top lead's end toward the fixed slant
        ' and is absent from State1. The pair ends where that slant crosses y = ∓0.4, at x = 2.5 −
        ' 2.5 × 2.6/5.5 ≈ 1.32 and at ≈ 0.95, hence 1.3 and 0.9.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = 1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = 0.9, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' This arc is identical to the NO OnDelay State0 arc, so the arc geometry does not vary
        ' between the NO and NC routines.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' The right ends stay at 1.3 and 0.9 because the slant they touch is fixed. Only the left
        ' ends move, from x = -5 to -4, in step with the arc.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = 1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = 0.9, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The arc X1 moves from -1.5 to -0.5, the same one-unit shift as the pair's start, with
        ' angles and radii unchanged.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' The fixed slant's lower end (0,2.5) coincides with the start of the lower lead, so the
        ' two touch in both states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

#Region "Aux Contact Changeover - fast - OnDelay"

    ''' <summary>
    ''' The slant pivots at (0,2.5) and mirrors about x = 0 between states, with its top going from
    ''' (-2.25,-3) to (2.25,-3). Above the pivot, the frame has two leads at x = -2.5 and x = 2.5
    ''' instead of one on x = 0.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactChangeoverOnDelay(obj As clsObject)
        ' This slant is closer to vertical than the NO routine's, which starts at -2.5. It crosses
        ' y = -0.4 at x ≈ -1.19 and y = 0.4 at x ≈ -0.86, which gives the pair's right ends -1.2
        ' and -0.9 instead of -1.3 and -1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = -1.2, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = -0.9, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' This is the same open arc as in the other OnDelay routines: X1 = -1.5, 140° for 80°.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' The mirrored slant crosses y = -0.4 at x ≈ 1.19 and y = 0.4 at x ≈ 0.86, and the pair
        ' stops at 1.1 and 0.8, just before those points. The bar from (1.9,-2.5) to (2.5,-2.5)
        ' reaches the right lead's end and mirrors the left bar that is drawn in every state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = 1.1, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = 0.8, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The arc X1 moves from -1.5 to -0.5 while the pair's start moves from -5 to -4, the same
        ' shift as in the NO and NC routines.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' A left lead at x = -2.5 ends in a bar out to x = -1.9, and a right lead sits at x = 2.5;
        ' both run from y = -5 to -2.5, and the lower lead runs on x = 0. The right lead gets its
        ' matching bar only in State1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

#Region "Aux Contact NO - fast - OffDelay"


    ''' <summary>
    ''' The lines are those of the NO OnDelay routine. Only the arc differs: its start angle is 320°
    ''' instead of 140°, and its X1 is -8.5 in State0 and -7.5 in State1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNOOffDelay(obj As clsObject)
        ' These State0 lines match the NO OnDelay ones coordinate for coordinate, so the pair
        ' still ends on the slant at -1.3 and -1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = -1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = -1, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The arc spans 320° to 400°, centred on 0°, which is opposite to the 140°–220° arc. Its
        ' X1 lies 7 units left of -1.5, which is twice RadiusX (2 × 3.5). Taking X1 as the centre,
        ' both arcs reach x = -5, where the pair starts.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' These State1 lines match the NO OnDelay ones: the slant from (-0.5,-3), the pair from x
        ' = -4, and the bar that meets the top lead.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = -0.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = -0.2, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The arc stays one unit right of State0's -8.5, in step with the pair's start moving from
        ' -5 to -4.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' These are the same two leads on x = 0 as in the NO OnDelay routine.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub

#End Region

#Region "Aux Contact NC - fast - OffDelay"


    ''' <summary>
    ''' This routine combines the NC OnDelay lines with the 320° arc at X1 -8.5 in State0 and -7.5
    ''' in State1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNCOffDelay(obj As clsObject)
        ' The bar at y = -2.5 is drawn only in this state, and the pair's right ends 1.3 and 0.9
        ' sit on the fixed slant.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = 1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = 0.9, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The values match the NO OffDelay State0 arc.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' Only the left ends move, from -5 to -4, because the slant the pair ends on belongs to
        ' the Always record.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = 1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = 0.9, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                     .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' These match the NC OnDelay Always lines: both leads on x = 0 plus the fixed slant.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

#Region "Aux Contact Changeover - fast - OffDelay"


    ''' <summary>
    ''' This routine combines the changeover OnDelay lines with the 320° arc, whose X1 is -8.5 and
    ''' then -7.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactChangeoverOffDelay(obj As clsObject)
        ' The slant from (-2.25,-3) and the pair ending at -1.2 and -0.9 repeat the changeover
        ' OnDelay State0 lines.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = -1.2, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = -0.9, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' This state has the mirrored slant from (2.25,-3), the right-hand bar at y = -2.5, and
        ' the pair starting at x = -4.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = 1.1, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = 0.8, .Y2 = 0.4}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' These match the changeover OnDelay frame: leads at x = ±2.5, the left bar, and the lower
        ' lead.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

#Region "Aux Contact NO - fast - OnOffDelay"


    ''' <summary>
    ''' Each arc record carries two XYWHR entries, the 140° arc and the 320° arc, so both share one
    ''' record's State, Primitive and styles.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNOOnOffDelay(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = -1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = -1, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The two arcs sit 7 units apart (2 × RadiusX) and are centred on opposite angles, 180°
        ' and 0°.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80},
                                                                                            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = -0.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = -0.2, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Both arcs move one unit right together (-1.5 to -0.5 and -8.5 to -7.5), which keeps
        ' their 7-unit spacing.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80},
                                                                                               New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                     .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' These are the same fixed leads on x = 0 as in the other NO routines.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

#Region "Aux Contact NC - fast - OnOffDelay"


    ''' <summary>
    ''' This routine uses the NC lines with both arcs in each arc record, as in the NO OnOffDelay
    ''' routine.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_AuxContactNCOnOffDelay(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.4, .X2 = 1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.4, .X2 = 0.9, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' The 140° arc at X1 -1.5 and the 320° arc at X1 -8.5 share this record.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80},
                                                                                            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                  .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' The right ends stay on the fixed slant at 1.3 and 0.9, and the left ends move to x = -4.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -0.4, .X2 = 1.3, .Y2 = -0.4},
                                                                                       New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0.4, .X2 = 0.9, .Y2 = 0.4}},
        .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
        ' Both arcs shift one unit right, matching the pair's new start.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                                  .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 140, .ArcSize = 80},
                                                                                               New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0, .RadiusX = 3.5, .RadiusY = 3, .ArcStart = 320, .ArcSize = 80}},
                                                                     .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        ' The fixed slant's bottom end (0,2.5) meets the lower lead in both states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                          .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5},
                                                                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5}},
       .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})

    End Sub
#End Region

End Module
