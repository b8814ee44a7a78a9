' Builds the drawing entries for several pole layouts by appending clsDrawInfo records to
' obj.DrawInfo. Each routine first adds one full-size base entry per state. That entry is the
' image loaded by file name into the shared bmp variable or, when the load returns Nothing, a
' plain rectangle of the same size centred on the origin. It then walks a CenterX coordinate
' leftward across the poles, calling RCCB_Symbol or the FUSELBSD_Symbol_F/_N helpers, and adds
' lines, arcs and squares placed relative to where that walk stops. The FUSELBSD routines finish
' with one FUSELBSD_Symbol_Fused call per 9-unit module width. Because bmp is shared, each base
' entry is built immediately after its own load.
Partial Module mdl_DataDrawInfo_Mounting2D

    ''' <summary>
    ''' Fills obj.DrawInfo for a 9-wide, 41-high two-pole RCCB layout. It adds a State0 entry from
    ''' the off file and a State1 entry from the on file, two RCCB_Symbol calls, and Always entries
    ''' (connection, drive, hinge and dashed rail lines) anchored on the last pole drawn. Entries
    ''' are only ever added, so a second call on the same object adds a second full set.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevRCCB1M2P(ByVal obj As clsObject)
        ' bmp is the shared variable that every routine here overwrites. The entry below reads it
        ' three times, for Primitive, for X1/Y1 and for GL_Image, so those three choices agree
        ' within one entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("RCCB_1M2P_off.png")
        ' Without a bitmap the rectangle fallback starts at X1 -4.5, Y1 -20.5 with size 9 x 41. It
        ' therefore spans -4.5..4.5 by -20.5..20.5, centred on the origin like the image, which is
        ' placed at 0,0 with Center_Middle positioning.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Reassigning bmp here leaves State0 unaffected, because State0's clsGLImage was already
        ' constructed from the earlier reference before this load ran.
        bmp = mdl_tool_file.ToolFile_LoadDRes("RCCB_1M2P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' CenterX walks right to left one unit per pole. The loop draws poles at X 3 and X 2 and
        ' leaves CenterX at 1.
        Dim CenterX As Single = 3
        ' The loop count is the pole count. The Always entries below reach CenterX + 1, one pole
        ' gap to the right of the last pole, so they match exactly two poles.
        For i As Integer = 1 To 2
            RCCB_Symbol(obj, CenterX)
            ' The decrement also runs after the final call, so on exit CenterX is one step past
            ' the last pole drawn.
            CenterX -= 1
        Next
        ' This undoes the extra step, so CenterX = 2, the leftmost pole. The connection lines at Y
        ' -3.5 and Y -3 run from 2 to 3, joining both poles. The hinge arcs centred at 2 and 3 (Y
        ' -3.25, radius 0.25) have a diameter equal to the 0.5 gap between those lines, so each
        ' arc reaches both line ends. The tick at CenterX - 2 = 0 spans Y -5.25..-4.75, crossing
        ' the dashed Y -5 line at its left end.
        CenterX += 1
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3.5,
                    .X2 = CenterX + 1,
                    .Y2 = -3.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3,
                    .X2 = CenterX + 1,
                    .Y2 = -3
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 2,
                    .Y1 = -5.25,
                    .X2 = CenterX - 2,
                    .Y2 = -4.75
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'Drive
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Square,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.75,
                    .Y1 = -5.5,
                    .Width = 1,
                    .Height = 1
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'Hinge
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3.25,
                    .RadiusX = 0.25,
                    .RadiusY = 0.25,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX + 1,
                    .Y1 = -3.25,
                    .RadiusX = 0.25,
                    .RadiusY = 0.25,
                    .ArcStart = 270,
                    .ArcSize = 180
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'DIN Rail
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 2,
                    .Y1 = -5,
                    .X2 = CenterX + 1 - 0.25,
                    .Y2 = -5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.25,
                    .Y1 = -5.75,
                    .X2 = CenterX - 1.25,
                    .Y2 = -3.25
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.25,
                    .Y1 = -3.25,
                    .X2 = CenterX - 0.25,
                    .Y2 = -3.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
    End Sub


    ''' <summary>
    ''' This is the same layout as the 9-wide routine but 18 wide. The fallback rectangle starts at
    ''' X -9, and the pole walk starts at 7.5 instead of 3. Pole spacing and every offset from the
    ''' last pole stay the same, so the whole symbol group shifts right by 4.5.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevRCCB2M2P(ByVal obj As clsObject)
        ' If this load yields Nothing, State0 becomes an 18 x 41 rectangle from X -9 instead of an
        ' image.
        bmp = mdl_tool_file.ToolFile_LoadDRes("RCCB_2M2P_off.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -9),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 18,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' State1 repeats State0's geometry and differs only by state and file. If just one of the
        ' two files loads, the two states render as different primitives, one an image and one a
        ' rectangle.
        bmp = mdl_tool_file.ToolFile_LoadDRes("RCCB_2M2P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -9),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 18,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' Poles are drawn at 7.5 and 6.5, and CenterX leaves the loop at 5.5.
        Dim CenterX As Single = 7.5
        For i As Integer = 1 To 2
            RCCB_Symbol(obj, CenterX)
            CenterX -= 1
        Next
        ' CenterX returns to 6.5, the last pole. The drive square starts at CenterX - 1.75 = 4.75
        ' with size 1. Reading X1 as the left edge, as in the fallback rectangle, its middle is
        ' 5.25 = CenterX - 1.25, the X of the dashed vertical from Y -5.75 to -3.25. The dashed Y
        ' -3.25 segment runs from 5.25 to 6.25, and the dashed Y -5 line ends at 7.25. Both ends
        ' sit one arc radius (0.25) left of a pole.
        CenterX += 1
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3.5,
                    .X2 = CenterX + 1,
                    .Y2 = -3.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3,
                    .X2 = CenterX + 1,
                    .Y2 = -3
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 2,
                    .Y1 = -5.25,
                    .X2 = CenterX - 2,
                    .Y2 = -4.75
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'Drive
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Square,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.75,
                    .Y1 = -5.5,
                    .Width = 1,
                    .Height = 1
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'Hinge
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3.25,
                    .RadiusX = 0.25,
                    .RadiusY = 0.25,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX + 1,
                    .Y1 = -3.25,
                    .RadiusX = 0.25,
                    .RadiusY = 0.25,
                    .ArcStart = 270,
                    .ArcSize = 180
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'DIN Rail
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 2,
                    .Y1 = -5,
                    .X2 = CenterX + 1 - 0.25,
                    .Y2 = -5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.25,
                    .Y1 = -5.75,
                    .X2 = CenterX - 1.25,
                    .Y2 = -3.25
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.25,
                    .Y1 = -3.25,
                    .X2 = CenterX - 0.25,
                    .Y2 = -3.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
    End Sub


    ''' <summary>
    ''' This is the four-pole RCCB layout, 36 wide with the fallback starting at -18. Unlike the
    ''' two-pole routines, the connection lines, the right hinge arc and the end of the dashed Y -5
    ''' line use CenterX + 3 rather than + 1, because three pole gaps separate the last pole from
    ''' the first.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevRCCB4M4P(ByVal obj As clsObject)
        ' If this load yields Nothing, State0 becomes a 36 x 41 rectangle.
        bmp = mdl_tool_file.ToolFile_LoadDRes("RCCB_4M4P_off.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -18),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 36,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the on image for State1 into the same variable. The State0 entry was fully built
        ' before this reassignment.
        bmp = mdl_tool_file.ToolFile_LoadDRes("RCCB_4M4P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -18),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 36,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' Poles are drawn at 16.5, 15.5, 14.5 and 13.5, and CenterX leaves the loop at 12.5.
        Dim CenterX As Single = 16.5
        ' The + 3 offsets in the Always entries below are tied to this count. Changing the pole
        ' count without them leaves the connection bar and the right arc short of, or past, the
        ' first pole.
        For i As Integer = 1 To 4
            RCCB_Symbol(obj, CenterX)
            CenterX -= 1
        Next
        ' CenterX = 13.5. The bar runs from 13.5 to 16.5 at Y -3.5 and Y -3, and the hinge arcs
        ' are centred at 13.5 and 16.5. The dashed Y -5 line spans 11.5..16.25, the drive square
        ' starts at 11.75, and the tick and dashed vertical sit at 11.5 and 12.25.
        CenterX += 1
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3.5,
                    .X2 = CenterX + 3,
                    .Y2 = -3.5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3,
                    .X2 = CenterX + 3,
                    .Y2 = -3
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 2,
                    .Y1 = -5.25,
                    .X2 = CenterX - 2,
                    .Y2 = -4.75
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'Drive
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Square,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.75,
                    .Y1 = -5.5,
                    .Width = 1,
                    .Height = 1
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'Hinge
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX,
                    .Y1 = -3.25,
                    .RadiusX = 0.25,
                    .RadiusY = 0.25,
                    .ArcStart = 90,
                    .ArcSize = 180
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX + 3,
                    .Y1 = -3.25,
                    .RadiusX = 0.25,
                    .RadiusY = 0.25,
                    .ArcStart = 270,
                    .ArcSize = 180
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })
        'DIN Rail
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.Always,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 2,
                    .Y1 = -5,
                    .X2 = CenterX + 3 - 0.25,
                    .Y2 = -5
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.25,
                    .Y1 = -5.75,
                    .X2 = CenterX - 1.25,
                    .Y2 = -3.25
                },
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 1.25,
                    .Y1 = -3.25,
                    .X2 = CenterX - 0.25,
                    .Y2 = -3.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
    End Sub


    ''' <summary>
    ''' This single-pole FUSELBSD layout has three base states. State0 uses the off file, and State1
    ''' and State2 both use the on file, loaded once for each. With one pole there are no connection
    ''' lines. One F symbol is drawn at X 2.5 and one Fused symbol at X 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevFUSELBSD1M1P(ByVal obj As clsObject)
        ' A missing file gives the 9 x 41 rectangle centred on the origin, the same as the 9-wide
        ' RCCB case.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_1M1P_off.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' State1 and State2 use the same file name. As base layers they therefore show the same
        ' image, or the same rectangle when the file is absent.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_1M1P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' The same on file is loaded into bmp a second time, and the result feeds only this State2
        ' entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_1M1P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' With a single pole there is no walk, so the F symbol is placed directly at 2.5.
        Dim CenterX As Single = 2.5
        FUSELBSD_Symbol_F(obj, CenterX)
        ' CenterX is reset to 0, the middle of the module's -4.5..4.5 span, for the Fused symbol.
        CenterX = 0
        FUSELBSD_Symbol_Fused(obj, CenterX)
    End Sub

    ''' <summary>
    ''' This is the one-module FUSELBSD layout with an N pole. It has the same three base states as
    ''' the single-pole routine, then an N symbol at 2.5 and an F symbol one unit left at 1.5. A
    ''' dashed link joins them in State1 and State2 only, and a Fused symbol is drawn at 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevFUSELBSD1M1PN(ByVal obj As clsObject)
        ' If this load yields Nothing, State0 becomes the 9 x 41 rectangle centred on the origin.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_1M1PN_off.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' The on file backs State1, and it is loaded again for State2 further down.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_1M1PN_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' State2 uses the same on file as State1, so its base layer matches State1's.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_1M1PN_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -4.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' The N symbol is drawn first, at the rightmost pole position.
        Dim CenterX As Single = 2.5
        FUSELBSD_Symbol_N(obj, CenterX)

        ' Steps one unit left for the F pole, so CenterX is 1.5 for the links below.
        CenterX -= 1
        ' Both dashed links that follow run at Y -4.25 from CenterX - 0.25 = 1.25 to CenterX +
        ' 0.75 = 2.25, each end 0.25 left of a pole. One is added for State1 and an identical one
        ' for State2, and none is added for State0.
        FUSELBSD_Symbol_F(obj, CenterX)

        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 0.25,
                    .Y1 = -4.25,
                    .X2 = CenterX + 1 - 0.25,
                    .Y2 = -4.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 0.25,
                    .Y1 = -4.25,
                    .X2 = CenterX + 1 - 0.25,
                    .Y2 = -4.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })

        ' The links above already hold the computed 1.25 and 2.25, so resetting CenterX to the
        ' module centre 0 does not move them.
        CenterX = 0
        FUSELBSD_Symbol_Fused(obj, CenterX)
    End Sub


    ''' <summary>
    ''' This is the two-pole, two-module FUSELBSD layout, 18 wide. F symbols go at 7 and 6 with a
    ''' dashed State1/State2 link between them, and one Fused symbol is drawn per 9-wide module.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevFUSELBSD2M2P(ByVal obj As clsObject)
        ' If this load yields Nothing, State0 becomes an 18 x 41 rectangle from X -9.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_2M2P_off.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -9),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 18,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' State1 and State2 both take the on file, each through its own load into bmp.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_2M2P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -9),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 18,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' This second load of the same file feeds only the State2 entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_2M2P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -9),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 18,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' F symbols are drawn at 7 and 6, and CenterX leaves the loop at 5.
        Dim CenterX As Single = 7
        ' The + 1 link length below covers the single gap between two poles and must track this
        ' count.
        For i As Integer = 1 To 2
            FUSELBSD_Symbol_F(obj, CenterX)
            CenterX -= 1
        Next
        ' CenterX returns to 6, the leftmost pole. Both dashed links run from 5.75 to 6.75 at Y
        ' -4.25, one for State1 and one for State2.
        CenterX += 1
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 0.25,
                    .Y1 = -4.25,
                    .X2 = CenterX + 1 - 0.25,
                    .Y2 = -4.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 0.25,
                    .Y1 = -4.25,
                    .X2 = CenterX + 1 - 0.25,
                    .Y2 = -4.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })

        ' The 18-wide body spans -9..9, so its two 9-wide modules are centred at 4.5 and -4.5.
        CenterX = 4.5
        For i As Integer = 1 To 2
            FUSELBSD_Symbol_Fused(obj, CenterX)
            ' Steps by one module width (9) instead of one pole unit, giving 4.5 and then -4.5.
            CenterX -= 9
        Next
    End Sub

    ''' <summary>
    ''' This is the three-pole, three-module FUSELBSD layout, 27 wide. F symbols go at 11.5, 10.5
    ''' and 9.5, dashed links span two pole gaps, and Fused symbols are drawn at 9, 0 and -9.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevFUSELBSD3M3P(ByVal obj As clsObject)
        ' If this load yields Nothing, State0 becomes a 27 x 41 rectangle from X -13.5.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_3M3P_off.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -13.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 27,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' The State1 on file is loaded into the shared bmp after State0's entry has been built.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_3M3P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -13.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 27,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' The same on file is loaded again for State2, so State1 and State2 share a base layer.
        bmp = mdl_tool_file.ToolFile_LoadDRes("FUSESW_3M3P_on.png")
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(Not bmp Is Nothing, 0, -13.5),
                    .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                    .Width = 27,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        ' F symbols are drawn at 11.5, 10.5 and 9.5, and CenterX leaves the loop at 8.5.
        Dim CenterX As Single = 11.5
        ' The + 2 link length below covers the two gaps between three poles and must change with
        ' this count.
        For i As Integer = 1 To 3
            FUSELBSD_Symbol_F(obj, CenterX)
            CenterX -= 1
        Next
        ' CenterX = 9.5, the leftmost pole. Both dashed links go from 9.25 to 11.25, 0.25 left of
        ' the third and first poles.
        CenterX += 1
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 0.25,
                    .Y1 = -4.25,
                    .X2 = CenterX + 2 - 0.25,
                    .Y2 = -4.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })
        'Connection
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
            .XYWHR = New System.Collections.Generic.List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = CenterX - 0.25,
                    .Y1 = -4.25,
                    .X2 = CenterX + 2 - 0.25,
                    .Y2 = -4.25
                }
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
        })

        ' Starting at 9 and stepping by 9 gives 9, 0 and -9, the centres of the three 9-wide
        ' thirds of the -13.5..13.5 span.
        CenterX = 9
        For i As Integer = 1 To 3
            FUSELBSD_Symbol_Fused(obj, CenterX)
            ' Subtracts one module width per pass, so the third call lands at -9.
            CenterX -= 9
        Next
    End Sub

End Module
