' Builds the drawing description of two multi-pole breaker symbols by appending clsDrawInfo
' entries to the DrawInfo collection of the clsObject passed in; this Partial Module part adds
' only these two subs. Each entry pairs a primitive (line, rectangle or open arc) with a list of
' clsDrawInfoXYWHR coordinates and a state tag. Entries tagged State0 and State1 hold two
' alternative sets of contact blades, while entries tagged Always hold the conductors, boxes,
' dashed linkage and arcs that both states share. Neither sub reads or clears obj.DrawInfo first,
' and neither keeps state or depends on the other, so the geometry is fixed entirely by the
' literals here.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Partial Module mdl_DataDrawInfo_Wiring
    ''' <summary>
    ''' Three poles sit at X = -5, 0 and 5, each running from Y = -5 to 12.5, with a small square
    ''' and the dashed linkage to their left and between them. Entries go in as State0 blades,
    ''' State1 blades, Always conductors, rectangles, detail lines, then arcs. Nothing is computed
    ''' from a shared origin, so moving a pole means editing matching coordinates in all six groups.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_MiniatureCircuitBreaker3P(obj As clsObject)
        ' State0 blades are slanted: each starts 2.5 left of its pole at Y = -3 and ends on the
        ' pole at Y = 2.5, where the lower conductor resumes. For the left pole that is (-7.5,-3)
        ' to (-5,2.5), so its top stays 2.5 clear of the upper conductor end at (-5,-2.5).
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.State0, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' State1 blades lean only 0.5 from their pole, e.g. (-5.5,-3) to (-5,2.5), and each is
        ' paired with a short bar at Y = -2.5 that runs to the upper conductor end. The left blade
        ' crosses Y = -2.5 at about -5.45, inside the bar from -5.6 to -5. The last segment, (4,0)
        ' to (4.5,0), adds one more linkage dash in this state only: this right blade crosses Y =
        ' 0 near 4.77, but the State0 blade crosses near 3.86, left of 4, so in State0 the linkage
        ' stops at its regular end of 3.5.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.State1, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -5.6, .Y1 = -2.5, .X2 = -5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -3, .X2 = -5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 4.4, .Y1 = -2.5, .X2 = 5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 4.5, .Y1 = -3, .X2 = 5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 0, .X2 = 4.5, .Y2 = 0} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' Four vertical segments per pole leave three gaps: -2.5 to 2.5 for the state-dependent
        ' blade, 5.5 to 7 for the rectangular bend drawn among the detail lines, and 8 to 9.5 for
        ' the arc. If you change a gap's ends here, make the same change to the blade, bend or arc
        ' that bridges it, or the conductor shows a break or an overlap.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 2.5, .X2 = -5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 7, .X2 = -5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 9.5, .X2 = -5, .Y2 = 12.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 7, .X2 = 0, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9.5, .X2 = 0, .Y2 = 12.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -5, .X2 = 5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 2.5, .X2 = 5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 7, .X2 = 5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 9.5, .X2 = 5, .Y2 = 12.5} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' The first rectangle is the 2-by-2 square spanning X -10 to -8 and Y -1 to 1, centred on
        ' (-9,0) where the detail lines cross it. The other six form a 4-by-2.5 pair per pole,
        ' stacked from Y = 5 to 7.5 and from 7.5 to 10 and centred on the pole (X -7 to -3 for the
        ' pole at -5), so each pair encloses both the bend gap and the arc gap. The rectangles and
        ' the arcs use the WithBlackTransparent colour style, unlike the lines.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.Rectangle, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -1, .Width = 2, .Height = 2}, _
                    New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = 5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = 7.5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 7.5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = 5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = 7.5, .Width = 4, .Height = 2.5} _
                }, _
                .StyleColor = New clsStyleColor().WithBlackTransparent, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' The first three segments cross the left square: a stub at X = -10.5, a bar along Y = 0
        ' out to -7.5, and a vertical through its centre that reaches 0.5 past its top and bottom.
        ' Dashes 0.5 long with 0.5 gaps then run along Y = 0 from -7 to 3.5 and down X = -9 from Y
        ' = 2 to 8.5. Pairs of dashes at Y = 6.25 and Y = 8.75, the middles of each box pair,
        ' reach to -7.5, half a unit short of the boxes' left edge at -7. The remaining segments,
        ' repeated per pole, step 1.5 to the right between Y = 5.5 and 7 and add short conductor
        ' pieces around the boxes.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -10.5, .Y1 = -0.5, .X2 = -10.5, .Y2 = 0.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -10.5, .Y1 = 0, .X2 = -7.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = -1.5, .X2 = -9, .Y2 = 1.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = 0, .X2 = -6.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 0, .X2 = -5.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 0, .X2 = 1.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 0, .X2 = 2.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = 0, .X2 = 3.5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 2, .X2 = -9, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 3, .X2 = -9, .Y2 = 3.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 4, .X2 = -9, .Y2 = 4.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 5, .X2 = -9, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 6, .X2 = -9, .Y2 = 6.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 7, .X2 = -9, .Y2 = 7.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 8, .X2 = -9, .Y2 = 8.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 6.25, .X2 = -8.5, .Y2 = 6.25}, _
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 6.25, .X2 = -7.5, .Y2 = 6.25}, _
                    New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 8.75, .X2 = -8.5, .Y2 = 8.75}, _
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = 8.75, .X2 = -7.5, .Y2 = 8.75}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5, .X2 = -5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 5.5, .X2 = -3.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 5.5, .X2 = -3.5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 7, .X2 = -5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 7, .X2 = -5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 9.5, .X2 = -5, .Y2 = 10}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5, .X2 = 0, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 5.5, .X2 = 1.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 5.5, .X2 = 1.5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 7, .X2 = 0, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 7, .X2 = 0, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9.5, .X2 = 0, .Y2 = 10}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5, .X2 = 5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5.5, .X2 = 6.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 5.5, .X2 = 6.5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 7, .X2 = 5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 7, .X2 = 5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 9.5, .X2 = 5, .Y2 = 10} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' Each arc is centred on its pole at Y = 8.75 with radius 0.75, so with ArcStart 270 and
        ' ArcSize 180 its ends fall at Y = 8 and 9.5, meeting the conductor ends on either side of
        ' that gap in the Always lines. Any other radius or centre would leave the conductor open
        ' or overlapping.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.ArcOpen, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180} _
                }, _
                .StyleColor = New clsStyleColor().WithBlackTransparent, _
                .StyleShape = New clsStyleShape _
            } _
        )
    End Sub

    ''' <summary>
    ''' Uses the same layout as the three-pole sub shifted 2.5 to the left, with poles at X = -7.5,
    ''' -2.5 and 2.5. A fourth conductor at X = 7.5 gets a blade in both states but no boxes, bend
    ''' or arc. For example, the left square moves from X -10 to -12.5, and the linkage now runs to
    ''' 6 so that it reaches the fourth blade.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_MiniatureCircuitBreaker3PN(obj As clsObject)
        ' Adds four slanted blades, one per pole, each starting 2.5 to the left at Y = -3, so the
        ' fourth runs from (5,-3) to (7.5,2.5).
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.State0, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' As in the three-pole version, each blade leans 0.5 and has a bar at Y = -2.5. The extra
        ' dash (6.5,0) to (7,0) continues the linkage past its end at 6 only in this state,
        ' because this fourth blade crosses Y = 0 near 7.27, while its State0 blade crosses near
        ' 6.36, left of 6.5.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.State1, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -8.1, .Y1 = -2.5, .X2 = -7.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -8, .Y1 = -3, .X2 = -7.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -3.1, .Y1 = -2.5, .X2 = -2.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -3, .X2 = -2.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -3, .X2 = 2.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 6.9, .Y1 = -2.5, .X2 = 7.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 7, .Y1 = -3, .X2 = 7.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 0, .X2 = 7, .Y2 = 0} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' The first three poles keep the gaps at -2.5 to 2.5, 5.5 to 7 and 8 to 9.5. The fourth
        ' has only the blade gap and runs unbroken from Y = 2.5 to 12.5, which is why the later
        ' groups hold entries for three poles, not four.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = -7.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 7, .X2 = -7.5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 9.5, .X2 = -7.5, .Y2 = 12.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7, .X2 = -2.5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 9.5, .X2 = -2.5, .Y2 = 12.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 7, .X2 = 2.5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 9.5, .X2 = 2.5, .Y2 = 12.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = -2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 12.5} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' The square spans X -12.5 to -10.5, centred at (-11.5,0). The box pairs span X -9.5 to
        ' -5.5, -4.5 to -0.5 and 0.5 to 4.5, each centred on one of the first three poles, with
        ' none on the fourth.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.Rectangle, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -12.5, .Y1 = -1, .Width = 2, .Height = 2}, _
                    New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 7.5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 7.5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 5, .Width = 4, .Height = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 7.5, .Width = 4, .Height = 2.5} _
                }, _
                .StyleColor = New clsStyleColor().WithBlackTransparent, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' Follows the same sequence as the three-pole detail lines with X reduced by 2.5: the
        ' lines crossing the square, the dashed linkage from -9.5 to 6, the dashed drop at X =
        ' -11.5 with branches at Y = 6.25 and 8.75, and the bends for the first three poles only.
        ' The linkage holds sixteen dashes here against eleven in the three-pole sub, because it
        ' spans one more pole.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.Line, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -13, .Y1 = -0.5, .X2 = -13, .Y2 = 0.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -13, .Y1 = 0, .X2 = -10, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = -1.5, .X2 = -11.5, .Y2 = 1.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 0, .X2 = -9, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 0, .X2 = -8, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0, .X2 = -7, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 0, .X2 = -6, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = 0, .X2 = -5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 0, .X2 = -4, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 0, .X2 = -3, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .X2 = -2, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .X2 = -1, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .X2 = 0, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0, .X2 = 2, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 0, .X2 = 3, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 0, .X2 = 4, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 4.5, .Y1 = 0, .X2 = 5, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = 0, .X2 = 6, .Y2 = 0}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 2, .X2 = -11.5, .Y2 = 2.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 3, .X2 = -11.5, .Y2 = 3.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 4, .X2 = -11.5, .Y2 = 4.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 5, .X2 = -11.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 6, .X2 = -11.5, .Y2 = 6.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 7, .X2 = -11.5, .Y2 = 7.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 8, .X2 = -11.5, .Y2 = 8.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 6.25, .X2 = -11, .Y2 = 6.25}, _
                    New clsDrawInfoXYWHR With {.X1 = -10.5, .Y1 = 6.25, .X2 = -10, .Y2 = 6.25}, _
                    New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 8.75, .X2 = -11, .Y2 = 8.75}, _
                    New clsDrawInfoXYWHR With {.X1 = -10.5, .Y1 = 8.75, .X2 = -10, .Y2 = 8.75}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = -7.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5.5, .X2 = -6, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 5.5, .X2 = -6, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 7, .X2 = -7.5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 7, .X2 = -7.5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 9.5, .X2 = -7.5, .Y2 = 10}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5.5, .X2 = -1, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 5.5, .X2 = -1, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 7, .X2 = -2.5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 7, .X2 = -2.5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 9.5, .X2 = -2.5, .Y2 = 10}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5.5, .X2 = 4, .Y2 = 5.5}, _
                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 5.5, .X2 = 4, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 7, .X2 = 2.5, .Y2 = 7}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 7, .X2 = 2.5, .Y2 = 8}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 9.5, .X2 = 2.5, .Y2 = 10} _
                }, _
                .StyleColor = New clsStyleColor, _
                .StyleShape = New clsStyleShape _
            } _
        )
        ' Three arcs at X = -7.5, -2.5 and 2.5 close the 8 to 9.5 gap in the first three
        ' conductors; the fourth conductor at 7.5 has no gap there and needs none.
        obj.DrawInfo.Add( _
            New clsDrawInfo With { _
                .State = Enum_DrawInfoState.Always, _
                .Primitive = Enum_DrawInfoPrimitive.ArcOpen, _
                .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From { _
                    New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180}, _
                    New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180}, _
                    New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180} _
                }, _
                .StyleColor = New clsStyleColor().WithBlackTransparent, _
                .StyleShape = New clsStyleShape _
            } _
        )
    End Sub

End Module
