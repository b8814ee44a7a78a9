' Builds the 2D drawing description for wall-mounted parts (a relay, sockets, a light bulb, boxes,
' frames, covers, a blank plate) and for one DIN-rail breaker, by appending clsDrawInfo entries to
' the passed object's DrawInfo list. Each Sub loads one or more PNG resources into the shared bmp
' variable. It then adds an Image entry when the load returned a bitmap, or a plain Rectangle of
' the same size when it returned Nothing, so a missing file still leaves a visible footprint.
' Entries carry either the Always state or one of State0 to State7, which lets one object hold
' alternative pictures. The Subs add to DrawInfo without clearing it, so each should run once per
' object.
Partial Module mdl_DataDrawInfo_Mounting2D

    ' WallDevRelay2P4St2
    Public Sub SetDrawInfo_Mounting2D_WallDevRelay2P4St2(obj As clsObject)
        ' bmp is not declared in this Sub, so it is shared with every other SetDrawInfo routine
        ' here. Each routine overwrites it before reading it, so a value left by an earlier call
        ' never leaks into this one.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallRelay2P4St2.png")

        ' Base body, tagged Always. With a bitmap, the image is anchored Center_Middle at X1=0,
        ' Y1=0, so the picture is centred on the object's origin. Without one, the Rectangle
        ' starts at minus half the size to sit on the same centre: 28 wide gives X1=-14, 32 high
        ' gives Y1=-16, covering -14..14 by -16..16.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -14),
                    .Y1 = If(bmp IsNot Nothing, 0, -16),
                    .Width = 28,
                    .Height = 32,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
        ' Fixed wiring drawn in the WithBlackTransparent style. There are two rails: an outer one
        ' at y=5.5 running x=-10..10 with legs down to y=9, and an inner one at y=6.5 running
        ' x=-6..6 with legs to y=9. Each rail is broken between x=0 and x=1, and that gap is left
        ' for the state entries below. A third pair of leads at x=-2 and x=+2 rises to y=8 and
        ' stops at x=-1.5 and x=+1.5. The last five segments draw a small closed figure spanning
        ' x=-1.5..-0.5, y=7.5..8.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = +9, .X2 = -10, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = +5.5, .X2 = 0, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +5.5, .X2 = +10, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +10, .Y1 = +5.5, .X2 = +10, .Y2 = +9},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = +9, .X2 = -6, .Y2 = +6.5},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = +6.5, .X2 = 0, .Y2 = +6.5},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +6.5, .X2 = +6, .Y2 = +6.5},
                New clsDrawInfoXYWHR With {.X1 = +6, .Y1 = +6.5, .X2 = +6, .Y2 = +9},
                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = +9, .X2 = -2, .Y2 = +8},
                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = +8, .X2 = -1.5, .Y2 = +8},
                New clsDrawInfoXYWHR With {.X1 = +1.5, .Y1 = +8, .X2 = +2, .Y2 = +8},
                New clsDrawInfoXYWHR With {.X1 = +2, .Y1 = +8, .X2 = +2, .Y2 = +9},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = +7.5, .X2 = -0.5, .Y2 = +7.5},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = +7.5, .X2 = -1.5, .Y2 = +8.5},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = +8.5, .X2 = -0.5, .Y2 = +8.5},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = +8, .X2 = -0.5, .Y2 = +7.5},
                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = +8, .X2 = -0.5, .Y2 = +8.5}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State0 contacts. Each rail gap gets one diagonal from (0,y) to (1,y-0.5), lifted half a
        ' unit, that never touches the right-hand rail end at (1,y). So both rails at y=5.5 and
        ' y=6.5 show as open.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State0 indicator. The rectangle at X1=-0.5, Y1=7.5 with width 2 and height 1 covers
        ' x=-0.5..1.5, y=7.5..8.5. It butts against the small figure at x=-0.5 and the right lead
        ' end at x=+1.5, closing the centre gap. Even-numbered states draw it in the black
        ' transparent style.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })


        ' State1 contacts. For each rail, a shorter diagonal rises only to y-0.25, and a vertical
        ' segment at x=1 drops back to y, reaching the rail end at (1,y). Both rails therefore
        ' show as closed: for the top rail, (0,5.5) to (1,5.25) to (1,5.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +5.25, .X2 = +1, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +6.25, .X2 = +1, .Y2 = +6.5}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State1 indicator. It uses the same rectangle geometry as State0, but is built with
        ' Color.White and mdl_const.CCGold instead of the black style. Odd-numbered states (1, 3,
        ' 5, 7) all use this coloured version.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
                .StyleColor = New clsStyleColor(Color.White, mdl_const.CCGold),
                .StyleShape = New clsStyleShape
            })


        ' State2 contacts are identical to State1: both rails are closed through the two-segment
        ' shape that ends at (1,y).
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State2,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +5.25, .X2 = +1, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +6.25, .X2 = +1, .Y2 = +6.5}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State2 indicator returns to the black transparent rectangle, so State1 and State2 differ
        ' only in the indicator colour.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State2,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })

        ' State3 contacts. The top rail (y=5.5) uses the closed two-segment shape. The bottom rail
        ' (y=6.5) uses a single diagonal to (1,6), which leaves it open.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State3,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +5.25, .X2 = +1, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State3 indicator uses the White/CCGold colours, following the odd-state rule.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State3,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor(Color.White, mdl_const.CCGold),
            .StyleShape = New clsStyleShape
        })
        ' State4 contacts repeat State3: top rail closed, bottom rail open.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State4,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +5.25, .X2 = +1, .Y2 = +5.5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State4 indicator is black transparent, so States 3 and 4 differ only in this colour.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State4,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })


        ' State5 contacts mirror State3. The top rail diagonal ends at (1,5), which is open. The
        ' bottom rail uses the two-segment shape ending at (1,6.5), which is closed.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State5,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +6.25, .X2 = +1, .Y2 = +6.5}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State5 indicator uses the White/CCGold colours, like every other odd state.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State5,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor(Color.White, mdl_const.CCGold),
            .StyleShape = New clsStyleShape
        })


        ' State6 contacts repeat State5: top rail open, bottom rail closed.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State6,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6.25},
                New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = +6.25, .X2 = +1, .Y2 = +6.5}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State6 indicator is black transparent, so States 5 and 6 differ only by colour.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State6,
            .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        })


        ' State7 contacts have both rails open, with the same single diagonals as State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State7,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +5.5, .X2 = +1, .Y2 = +5},
                New clsDrawInfoXYWHR With {.X1 = +0, .Y1 = +6.5, .X2 = +1, .Y2 = +6}
            },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape
            })
        ' State7 indicator is White/CCGold, so States 0 and 7 differ only in the indicator colour.
        ' Taken together, the eight states give each contact combination twice, once with each
        ' indicator colour.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State7,
                .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = +7.5, .Width = 2, .Height = 1}
            },
                .StyleColor = New clsStyleColor(Color.White, mdl_const.CCGold),
                .StyleShape = New clsStyleShape
            })


    End Sub

    ' WallDevSocket1016A_L
    Public Sub SetDrawInfo_Mounting2D_WallDevSocket1016A_L(obj As clsObject)
        ' Loads the narrow socket picture into the shared bmp. If the load gives Nothing, the
        ' entry below falls back to a rectangle.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallWiringSocket_L.png")

        ' Single Always entry, 13 wide by 28 high. The fallback rectangle starts at -6.5,-14 so
        ' that it covers -6.5..6.5 by -14..14, the same area as the centred image. This Sub adds
        ' no state-specific entries.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -6.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 13,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevSocketSchuko_F
    Public Sub SetDrawInfo_Mounting2D_WallDevSocketSchuko_F(obj As clsObject)
        ' Loads the wider socket picture. This routine adds only one entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallWiringSchuko_F.png")

        ' Unlike the narrow socket above, this body is tagged State0 rather than Always, so no
        ' entry exists for any other state. The footprint is 26 by 28, twice the narrow width,
        ' which gives a fallback origin of X1=-13, Y1=-14.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -13),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 26,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevFrontSocket1016A_L
    Public Sub SetDrawInfo_Mounting2D_WallDevFrontSocket1016A_L(obj As clsObject)
        ' The first of two loads in this routine. The plain picture becomes the State0 entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallSocketFr_L.png")

        ' State0 body with the 13 by 28 footprint and the fallback origin -6.5,-14. Its clsGLImage
        ' is constructed here from the current bmp, before bmp is reassigned a few lines below.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -6.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 13,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' Reassigning bmp only changes the variable. The clsGLImage already built for State0 keeps
        ' the bitmap it was given. The "_ok" resource is used for State1.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallSocketFr_L_ok.png")

        ' State1 body with the same 13 by 28 geometry as State0, so switching state swaps the
        ' picture without shifting it. The two null checks are independent: if only one of the two
        ' files loads, one state shows an image and the other a rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -6.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 13,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevFrontSocketSchuko_F
    Public Sub SetDrawInfo_Mounting2D_WallDevFrontSocketSchuko_F(obj As clsObject)
        ' Loads the wide front picture used for State0.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallSchukoFr_F.png")

        ' State0 body, 26 by 28, with the fallback rectangle at -13,-14 and centred like the
        ' image.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -13),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 26,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' Second load in this routine. It replaces bmp only after the State0 entry above has
        ' already captured its own image object.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallSchukoFr_F_ok.png")

        ' State1 body from the "_ok" picture, with geometry identical to State0. A missing file
        ' degrades only this state to a rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -13),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 26,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevLightBulb
    Public Sub SetDrawInfo_Mounting2D_WallDevLightBulb(obj As clsObject)
        ' The "off" picture feeds State0, and the "on" picture below feeds State1.
        bmp = mdl_tool_file.ToolFile_LoadDRes("LightBulb_off.png")

        ' State0 body, 28 by 45. The odd height gives a fractional fallback origin: Y1=-22.5, so
        ' the rectangle spans -22.5..22.5 around the centre.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -14),
                    .Y1 = If(bmp IsNot Nothing, 0, -22.5),
                    .Width = 28,
                    .Height = 45,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' Overwrites bmp with the second picture. The State0 entry is unaffected because its
        ' clsGLImage was created before this line.
        bmp = mdl_tool_file.ToolFile_LoadDRes("LightBulb_on.png")

        ' State1 body with the same 28 by 45 footprint as State0, so both pictures occupy the same
        ' place.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -14),
                    .Y1 = If(bmp IsNot Nothing, 0, -22.5),
                    .Width = 28,
                    .Height = 45,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevJBox1
    Public Sub SetDrawInfo_Mounting2D_WallDevJBox1(obj As clsObject)
        ' Single picture. The box has no state variants.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallJBox1.png")

        ' Always entry, 66 by 52. The fallback rectangle is centred at -33,-26, half of each
        ' dimension.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -33),
                    .Y1 = If(bmp IsNot Nothing, 0, -26),
                    .Width = 66,
                    .Height = 52,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevBox503
    Public Sub SetDrawInfo_Mounting2D_WallDevBox503(obj As clsObject)
        ' Loads the picture for the 503 box. Like the other box, frame and cover routines, it adds
        ' one Always entry and nothing else.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallBox503.png")

        ' 56 by 37 footprint. The odd height makes the fallback Y1 -18.5, so the rectangle stays
        ' centred on the origin like the Center_Middle image.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -28),
                    .Y1 = If(bmp IsNot Nothing, 0, -18.5),
                    .Width = 56,
                    .Height = 37,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevBox504
    Public Sub SetDrawInfo_Mounting2D_WallDevBox504(obj As clsObject)
        ' Loads the 504 box picture, which is wider than the 503 box but the same height.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallBox504.png")

        ' 69 by 37 footprint. Both dimensions are odd, giving the fallback origin -34.5,-18.5. Its
        ' height matches the 503 box, so the two line up vertically around the origin.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -34.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -18.5),
                    .Width = 69,
                    .Height = 37,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevFrame3M
    Public Sub SetDrawInfo_Mounting2D_WallDevFrame3M(obj As clsObject)
        ' Loads the 3M frame picture, a single stateless entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallFrame_3M.png")

        ' 63 by 39, fallback origin -31.5,-19.5. The 4M frame below keeps this height and only
        ' grows in width.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -31.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -19.5),
                    .Width = 63,
                    .Height = 39,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevFrame4M
    Public Sub SetDrawInfo_Mounting2D_WallDevFrame4M(obj As clsObject)
        ' Loads the 4M frame picture.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallFrame_4M.png")

        ' 76 by 39, fallback origin -38,-19.5. Its height matches the 3M frame, and its width is
        ' 13 more.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -38),
                    .Y1 = If(bmp IsNot Nothing, 0, -19.5),
                    .Width = 76,
                    .Height = 39,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevCover3M
    Public Sub SetDrawInfo_Mounting2D_WallDevCover3M(obj As clsObject)
        ' Loads the 3M cover picture.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallCover_3M.png")

        ' 65 by 43, fallback origin -32.5,-21.5. It is 2 wider and 4 taller than the 3M frame, so
        ' when both share a centre, the cover's rectangle extends past the frame's by 1 on each
        ' side and 2 at the top and bottom.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -32.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -21.5),
                    .Width = 65,
                    .Height = 43,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevCover4M
    Public Sub SetDrawInfo_Mounting2D_WallDevCover4M(obj As clsObject)
        ' Loads the 4M cover picture.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallCover_4M.png")

        ' 78 by 43, fallback origin -39,-21.5. It keeps the same 2 by 4 margin over the 4M frame
        ' as the 3M cover has over the 3M frame.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -39),
                    .Y1 = If(bmp IsNot Nothing, 0, -21.5),
                    .Width = 78,
                    .Height = 43,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' WallDevBlankPlate
    Public Sub SetDrawInfo_Mounting2D_WallDevBlankPlate(obj As clsObject)
        ' Loads the blank plate picture, a single stateless entry.
        bmp = mdl_tool_file.ToolFile_LoadDRes("WallBlank.png")

        ' Always entry with the same 13 by 28 footprint and -6.5,-14 fallback as the narrow wall
        ' sockets, so a blank plate occupies the same space as one of them.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -6.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -14),
                    .Width = 13,
                    .Height = 28,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
    End Sub

    ' DINDevMCB1M1P
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB1M1P(obj As clsObject)
        ' The "off" picture is used for State0, and the "on" picture loaded further down is used
        ' for State1.
        bmp = mdl_tool_file.ToolFile_LoadDRes("MCB_1M1P_off.png")

        ' State0 body, 9 by 41, with the fallback rectangle at -4.5,-20.5 so that it is centred
        ' like the image.
        obj.DrawInfo.Add(New clsDrawInfo With {
                .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -4.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })
        ' Reloading bmp here does not disturb the State0 entry, whose clsGLImage already holds the
        ' earlier bitmap.
        bmp = mdl_tool_file.ToolFile_LoadDRes("MCB_1M1P_on.png")

        ' State1 body with the same 9 by 41 geometry as State0, so the switch between the two
        ' pictures keeps the same position.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {
                    .X1 = If(bmp IsNot Nothing, 0, -4.5),
                    .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                    .Width = 9,
                    .Height = 41,
                    .Opacity = 1
                }
            },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Local Single passed to the shared helper below. Only the value 3 is fixed in this
        ' routine.
        Dim cpMy As Single
        ' Changing this value changes only the second argument given to MCB_Symbol_F. The two body
        ' entries above do not read it.
        cpMy = 3

        ' Called last, so any entries the helper adds to obj.DrawInfo come after both State0 and
        ' State1 body entries in the list.
        MCB_Symbol_F(obj, cpMy)

    End Sub

End Module
