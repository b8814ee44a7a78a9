' Builds the fixed drawing geometry for two families of mounted components by appending
' clsDrawInfo entries to the DrawInfo list of the clsObject passed in. One family is a vertical
' strip of three, four or five 5 by 5 cells, each with a screw call at its centre and a
' right-pointing triangle on its right edge. The other is a 13 by 25 rounded panel holding two or
' four rounded buttons and two small circles per button. All coordinates are constants centred on
' the object's origin, and every entry uses Enum_DrawInfoState.Always. The methods keep no state
' of their own and only append, so calling one twice on the same object duplicates its entries.
Partial Module mdl_DataDrawInfo_Mounting

#Region "Comp_FI"

    ''' <summary>
    ''' Draws three stacked cells spanning X -2.5 to 2.5 and Y -7.5 to 7.5. For n cells the top of
    ''' cell k, counting from 0, is -2.5*n + 5k, here -7.5, -2.5 and 2.5, and each centre lies 2.5
    ''' below its top. If obj is Nothing, the first obj.DrawInfo access raises
    ''' NullReferenceException before anything is added.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PowerLineIncoming3T(obj As clsObject)
        ' Holds only the first cell, set field by field; the other cells use inline initialisers
        ' with the same X, width and height, so the two styles give identical values.
        Dim xywhr As clsDrawInfoXYWHR

        'Housing
        xywhr = New clsDrawInfoXYWHR
        xywhr.X1 = -2.5
        ' Half the strip height above the origin, 3 × 5 / 2 = 7.5, so the strip is centred
        ' vertically and the middle cell straddles Y 0.
        xywhr.Y1 = -7.5
        xywhr.Width = 5
        xywhr.Height = 5
        ' All three cells travel as separate XYWHR items in one Rectangle entry, so they share one
        ' colour pair: black first, forest green second.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     xywhr,
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .Width = 5, .Height = 5},
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .Width = 5, .Height = 5}
                 },
                     .StyleColor = New clsStyleColor(Color.Black, Color.ForestGreen),
                        .StyleShape = New clsStyleShape}
                 )

        ' The Y values are the cell centres, top + 2.5: -7.5 → -5, -2.5 → 0, 2.5 → 5. In Visual
        ' Basic '/' is floating-point division, so -10 / 2 is exactly -5.0 and 3 / 2 below is 1.5,
        ' not 1. Every screw uses the same X of -0.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, -10 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 0 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 10 / 2)

        'arrows
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -12 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = -10 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -8 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                     }
                 )

        ' Each arrow is a three-point LineLoop, a closed triangle from (1.5, centre - 1) to (2.5,
        ' centre) to (1.5, centre + 1). It is 1 wide and 2 tall, points toward +X, and its tip
        ' touches the housing's right edge at X 2.5. This one is centred on Y 0, the middle cell;
        ' the one before it on Y -5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -2 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 0 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 2 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                 }
                 )

        ' The last arrow is centred on Y 5, the bottom cell. Like the others it uses a default
        ' clsStyleColor, not the black and forest green pair given to the housing.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 8 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 10 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 12 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
             }
             )
    End Sub

    ''' <summary>
    ''' Four-cell version of the same strip: 4 × 5 / 2 = 10, so the cells run from -10 to 10. With
    ''' an even count no cell is centred on the origin; the seam between the two middle cells lies
    ''' on Y 0, and the screws and arrows sit at ±2.5 and ±7.5.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PowerLineIncoming4T(obj As clsObject)
        Dim xywhr As clsDrawInfoXYWHR

        'Housing
        xywhr = New clsDrawInfoXYWHR
        xywhr.X1 = -2.5
        ' -10 is half of 4 × 5, which keeps the strip centred on the origin.
        xywhr.Y1 = -10
        xywhr.Width = 5
        xywhr.Height = 5
        ' Cell tops step by the cell height of 5: -10, -5, 0, 5, so each cell's bottom edge is the
        ' next cell's top and the strip has no gaps.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     xywhr,
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .Width = 5, .Height = 5},
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .Width = 5, .Height = 5},
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .Width = 5, .Height = 5}
                 },
                     .StyleColor = New clsStyleColor(Color.Black, Color.ForestGreen),
                        .StyleShape = New clsStyleShape}
                 )

        ' The centres are written as halves, -15 / 2 = -7.5, -5 / 2 = -2.5, 5 / 2 = 2.5 and 15 / 2
        ' = 7.5, each 2.5 below its cell's top.
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, -15 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, -5 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 5 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 15 / 2)

        'arrows
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -17 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = -15 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -13 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                     }
                 )

        ' The tip Y equals the cell centre, -5 / 2 = -2.5, and the base runs from -3.5 to -1.5,
        ' leaving 1.5 units of clearance to each cell edge at -5 and 0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -7 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = -5 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -3 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                 }
                 )

        ' Arrow for the third cell, which spans Y 0 to 5: tip at 2.5, base from 1.5 to 3.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 3 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 5 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 7 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                 }
                 )

        ' Arrow for the bottom cell: tip at 7.5. Its lowest point, 8.5, stays 1.5 inside the
        ' strip's bottom edge at 10.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 13 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 15 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 17 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
             }
             )
    End Sub

    ''' <summary>
    ''' Five-cell version: 5 × 5 / 2 = 12.5 gives a strip from -12.5 to 12.5. As in the three-cell
    ''' case, an odd count puts the middle cell's centre, its screw and its arrow tip on Y 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PowerLineIncoming5T(obj As clsObject)
        Dim xywhr As clsDrawInfoXYWHR

        'Housing
        xywhr = New clsDrawInfoXYWHR
        xywhr.X1 = -2.5
        ' -12.5 is half of 5 × 5; the next tops follow at steps of 5.
        xywhr.Y1 = -12.5
        xywhr.Width = 5
        xywhr.Height = 5
        ' The remaining tops are written as halves: -15 / 2 = -7.5, -5 / 2 = -2.5, 5 / 2 = 2.5 and
        ' 15 / 2 = 7.5, giving five contiguous cells in one Rectangle entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     xywhr,
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -15 / 2, .Width = 5, .Height = 5},
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5 / 2, .Width = 5, .Height = 5},
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5 / 2, .Width = 5, .Height = 5},
                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 15 / 2, .Width = 5, .Height = 5}
                 },
                     .StyleColor = New clsStyleColor(Color.Black, Color.ForestGreen),
                        .StyleShape = New clsStyleShape}
                 )

        ' Centres are top + 2.5: -12.5 → -10, -7.5 → -5, -2.5 → 0, 2.5 → 5, 7.5 → 10, each written
        ' as a half of an even number.
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, -20 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, -10 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 0 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 10 / 2)
        SetDrawInfo_Mounting_ScrewCompact(obj, -0.5F, 20 / 2)

        'arrows
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -22 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = -20 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -18 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                     }
                 )

        ' Arrows follow the same triangle shape as the other strips; this one sits on the second
        ' cell, tip at Y -5 and base from -6 to -4.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -12 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = -10 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -8 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                 }
                 )

        ' Middle cell arrow, tip on Y 0, matching the screw placed at 0 / 2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = -2 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 0 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 2 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                 }
                 )

        ' Fourth cell arrow, tip at Y 5, mirroring the second cell's arrow about the origin.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 8 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 10 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 12 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
                 }
                 )

        ' Bottom cell arrow, tip at Y 10. Its lowest point, 11, is 1.5 inside the strip's bottom
        ' edge at 12.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 18 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 5 / 2, .Y1 = 20 / 2},
                         New clsDrawInfoXYWHR With {.X1 = 3 / 2, .Y1 = 22 / 2}
                         },
                     .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape
             }
             )
    End Sub

#End Region

#Region "Ctrl_WallDev"

    ''' <summary>
    ''' Draws a 13 by 25 rounded panel centred on the origin, spanning X -6.5 to 6.5 and Y -12.5 to
    ''' 12.5. It holds a top row of two buttons and then four circles, the circles added in the
    ''' unnamed third entry. The circles sit at X -4, -2, 2 and 4 on Y -10 with RadiusX 1, so each
    ''' 5-wide button holds two circles that meet at its centre: the left button's centre is -3, and
    ''' its circles span -5 to -3 and -3 to -1.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevSPST(obj As clsObject)
        Dim xywhr As clsDrawInfoXYWHR

        'panel
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -13 / 2, .Y1 = -25 / 2, .Width = 13, .Height = 25}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                     .StyleShape = New clsStyleShape
                 }
             )

        'button A1
        xywhr = New clsDrawInfoXYWHR
        ' The left button spans X -5.5 to -0.5. The right one, starting at 0.5, leaves a 1-unit
        ' gap centred on X 0, and each button keeps a 1-unit margin to the panel side at ±6.5.
        xywhr.X1 = -11 / 2
        xywhr.Y1 = -23 / 2
        xywhr.Width = 10 / 2
        ' A height of 3 from a top of -11.5 makes the row span Y -11.5 to -8.5. Its centre, -10,
        ' is the Y used by the circles, and the top sits 1 unit inside the panel's top edge at
        ' -12.5.
        xywhr.Height = 3

        ' Both buttons share one RectangleRounded entry with colours black and CCGrey80; the panel
        ' before it uses CCGrey05, and the circles after it use CCGrey90.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         xywhr,
                         New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                     .StyleShape = New clsStyleShape
                 }
             )

        'NC On
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = -20 / 2, .RadiusX = 1}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                     .StyleShape = New clsStyleShape
                 }
             )

    End Sub

    ''' <summary>
    ''' Like the single-row panel, but with a second button row mirrored below the origin and eight
    ''' circles, four on Y -10 and four on Y 10. Its entries match, coordinate for coordinate and
    ''' colour for colour, those of the DPDT and interlocked push-button methods, so a change here
    ''' does not reach those.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevDPST(obj As clsObject)
        ' Collects the four buttons one at a time. A new list is created on every call, so no two
        ' objects receive the same list from this method.
        Dim lstXYWHR As List(Of clsDrawInfoXYWHR)
        Dim xywhr As clsDrawInfoXYWHR

        'panel
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -13 / 2, .Y1 = -25 / 2, .Width = 13, .Height = 25}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                     .StyleShape = New clsStyleShape
                 }
             )

        'button A1
        lstXYWHR = New List(Of clsDrawInfoXYWHR)
        xywhr = New clsDrawInfoXYWHR
        xywhr.X1 = -11 / 2
        xywhr.Y1 = -23 / 2
        xywhr.Width = 10 / 2
        xywhr.Height = 3
        ' Each button is a separate New instance, so pointing xywhr at the next button afterwards
        ' leaves the one already in the list unchanged.
        lstXYWHR.Add(xywhr)
        'button A2
        xywhr = New clsDrawInfoXYWHR
        xywhr.X1 = 1 / 2
        xywhr.Y1 = -23 / 2
        xywhr.Width = 10 / 2
        xywhr.Height = 3
        lstXYWHR.Add(xywhr)
        'button B1
        xywhr = New clsDrawInfoXYWHR
        xywhr.X1 = -11 / 2
        ' 17 / 2 = 8.5, so the bottom row spans Y 8.5 to 11.5 and is centred on 10. It keeps the
        ' same 1-unit margin to the panel's bottom edge at 12.5 that the top row keeps to -12.5.
        xywhr.Y1 = 17 / 2
        xywhr.Width = 10 / 2
        xywhr.Height = 3
        lstXYWHR.Add(xywhr)
        'button B2
        xywhr = New clsDrawInfoXYWHR
        ' Bottom-right button, at X 0.5 to 5.5 like the top-right one, so the two columns line up
        ' vertically.
        xywhr.X1 = 1 / 2
        xywhr.Y1 = 17 / 2
        xywhr.Width = 10 / 2
        xywhr.Height = 3
        lstXYWHR.Add(xywhr)

        ' The whole list becomes the XYWHR of one RectangleRounded entry, so all four buttons
        ' share the CCGrey80 colour pair.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = lstXYWHR,
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                     .StyleShape = New clsStyleShape
                 }
             )

        'NC On
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = 20 / 2, .RadiusX = 1}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                     .StyleShape = New clsStyleShape
                 }
             )

    End Sub

    ''' <summary>
    ''' Draws the same panel with three buttons: both top buttons and only the bottom-right one. The
    ''' six circles follow the buttons: four on Y -10 for the top row, and two at X 2 and 4 on Y 10,
    ''' which fall inside the bottom-right button at X 0.5 to 5.5.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevSPDT(obj As clsObject)
        Dim xywhr As clsDrawInfoXYWHR

        'panel
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -13 / 2, .Y1 = -25 / 2, .Width = 13, .Height = 25}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                     .StyleShape = New clsStyleShape
                 }
             )

        'button A1
        'button A1-A2
        xywhr = New clsDrawInfoXYWHR
        ' The first top button is set field by field; the other two use inline initialisers with
        ' the same width of 5 and height of 3.
        xywhr.X1 = -11 / 2
        xywhr.Y1 = -23 / 2
        xywhr.Width = 10 / 2
        xywhr.Height = 3
        ' The list has no bottom-left item, so the lower-left quarter of the panel stays empty,
        ' and no circles are placed at X -4 or -2 on Y 10.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     xywhr,
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = 17 / 2, .Width = 10 / 2, .Height = 3}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                     .StyleShape = New clsStyleShape
                 }
             )

        'NC 1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = 20 / 2, .RadiusX = 1}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                     .StyleShape = New clsStyleShape
                 }
             )

    End Sub

    ''' <summary>
    ''' Builds four buttons and eight circles with the same coordinates and colours as the DPST
    ''' method, here written entirely with inline initialisers and no local variables.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevDPDT(obj As clsObject)

        'panel
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -13 / 2, .Y1 = -25 / 2, .Width = 13, .Height = 25}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                     .StyleShape = New clsStyleShape
                 }
             )

        'button A
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -11 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = -11 / 2, .Y1 = 17 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = 17 / 2, .Width = 10 / 2, .Height = 3}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                     .StyleShape = New clsStyleShape
                 }
             )

        'NC 1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = 20 / 2, .RadiusX = 1}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                     .StyleShape = New clsStyleShape
                 }
             )

    End Sub

    ''' <summary>
    ''' Adds the same panel, two top buttons and four circles as the SPST method, with identical
    ''' coordinates and colours.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevPushButton(obj As clsObject)

        'panel
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -13 / 2, .Y1 = -25 / 2, .Width = 13, .Height = 25}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                     .StyleShape = New clsStyleShape
                 }
             )

        'button A
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -11 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                     .StyleShape = New clsStyleShape
                 }
             )

        'NC 1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = -20 / 2, .RadiusX = 1}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                     .StyleShape = New clsStyleShape
                 }
             )

    End Sub

    ''' <summary>
    ''' Adds the same panel, four buttons and eight circles as the DPST and DPDT methods, with
    ''' identical coordinates and colours.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevPushButtonInterlocked(obj As clsObject)

        'panel
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -13 / 2, .Y1 = -25 / 2, .Width = 13, .Height = 25}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                     .StyleShape = New clsStyleShape
                 }
             )

        'button A1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -11 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = -23 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = -11 / 2, .Y1 = 17 / 2, .Width = 10 / 2, .Height = 3},
                     New clsDrawInfoXYWHR With {.X1 = 1 / 2, .Y1 = 17 / 2, .Width = 10 / 2, .Height = 3}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                     .StyleShape = New clsStyleShape
                 }
             )

        'NC 1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = -20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -8 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = -4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 4 / 2, .Y1 = 20 / 2, .RadiusX = 1},
                     New clsDrawInfoXYWHR With {.X1 = 8 / 2, .Y1 = 20 / 2, .RadiusX = 1}
                     },
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                     .StyleShape = New clsStyleShape
                 }
             )

    End Sub

#End Region

End Module
