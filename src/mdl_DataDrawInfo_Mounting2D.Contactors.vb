' Builds 2D mounting-view drawing entries for several DIN-rail devices by appending clsDrawInfo
' records to the DrawInfo list of the clsObject each Sub receives. Each Sub loads pictures into
' the module-level bmp, which every load overwrites and only the next Add reads, so a load and its
' Add must stay together. A loaded picture becomes an image entry anchored at the origin, and a
' Nothing result becomes a same-sized Square centred there. Fuse-switch Subs also call the
' FUSELBSD_Symbol helpers with a running x, and several Subs overlay line symbols coloured by
' CCContactInd_Dark.
Option Explicit On
Option Infer Off

Imports System.Drawing.Drawing2D
Imports OpenTK.Graphics.OpenGL

Partial Module mdl_DataDrawInfo_Mounting2D

    ''' <summary>
    ''' Fills a three-pole fuse-switch entry with five parts: an off picture for State0, an on
    ''' picture for State1 and State2, one N symbol, three F symbols stepped one unit left from x =
    ''' 11.5, a dashed line present only in State1 and State2, and three Fused symbols spaced 9
    ''' units apart.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevFUSELBSD3M3PN(obj As clsObject)

        ' A loaded picture keeps X1 and Y1 at 0 because its clsGLImage is positioned
        ' Center_Middle. The fallback square instead takes X1 = -Width/2 and Y1 = -Height/2, here
        ' -13.5 = -27/2 and -20.5 = -41/2, so both cases end up centred on the origin.
        bmp = ToolFile_LoadDRes("FUSESW_3M3PN_off.png")
        ' The 27 by 41 box also appears in the State1 and State2 entries below, so a size change
        ' must be made in all three places, with the fallback offsets halved to match.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -13.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                        .Width = 27, .Height = 41, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' Overwriting bmp with the on picture means the State0 entry above must already have been
        ' added, or it would pick up this picture instead of the off one.
        bmp = ToolFile_LoadDRes("FUSESW_3M3PN_on.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -13.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                        .Width = 27, .Height = 41, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' The on picture is loaded a second time rather than reusing bmp, so the State2 entry gets
        ' its own clsGLImage built from that load and looks the same as State1.
        bmp = ToolFile_LoadDRes("FUSESW_3M3PN_on.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -13.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                        .Width = 27, .Height = 41, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' xML is the running x handed to the symbol helpers. N goes at 11.5 and each call then
        ' steps one unit left, so the three F symbols land at 10.5, 9.5 and 8.5, and xML leaves
        ' the loop at 7.5.
        Dim xML As Single = 11.5
        ' The decrement after the N call puts the first F one unit left of N rather than at the
        ' same x.
        FUSELBSD_Symbol_N(obj, xML) : xML -= 1

        For i As Integer = 1 To 3

            ' Each pass places one F at the current xML and then moves one unit left. Changing the
            ' count of passes therefore also moves where the dashed line below begins.
            FUSELBSD_Symbol_F(obj, xML) : xML -= 1

        Next

        'Eje
        xML += 1

        ' The xML += 1 above undoes the last step, bringing xML back to 8.5, the x of the last F.
        ' The line then runs from 8.25 to 11.25 at y = -4.25, which spans from the last F to the N
        ' position, both shifted 0.25 left. This copy is for State1 only; State0 gets no line.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = xML - 0.25, .Y1 = -4.25,
                        .X2 = xML + 3 - 0.25, .Y2 = -4.25
                    }
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape(
                                clsStyleShape.Enum_StyleShape_BorderSize.Px1,
                                clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
            })

        ' This State2 copy of the dashed line has the same coordinates and style as the State1
        ' copy, so the two must be edited together.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = xML - 0.25, .Y1 = -4.25,
                        .X2 = xML + 3 - 0.25, .Y2 = -4.25
                    }
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape(
                                clsStyleShape.Enum_StyleShape_BorderSize.Px1,
                                clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
            })

        ' The Fused symbols restart from a fixed x rather than continuing from the F positions.
        ' Stepping 9 left from 9 gives 9, 0 and -9, which is symmetric about the origin that the
        ' picture is centred on.
        xML = 9

        ' There is one Fused symbol per pole, and their 9-unit spacing is independent of the
        ' 1-unit spacing used for N and F.
        For i As Integer = 1 To 3

            FUSELBSD_Symbol_Fused(obj, xML) : xML -= 9

        Next

    End Sub

    ''' <summary>
    ''' Four-pole variant of the routine above, using a 36 by 41 box. It places four F symbols and
    ''' no N, adds the same State1/State2 dashed line, and ends with four Fused symbols.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevFUSELBSD4M4P(obj As clsObject)

        ' The fallback offsets are half the box: -18 = -36/2 and -20.5 = -41/2.
        bmp = ToolFile_LoadDRes("FUSESW_4M4P_off.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -18),
                        .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                        .Width = 36, .Height = 41, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' This load replaces bmp with the on picture for State1. As in the three-pole routine, the
        ' off entry must be added before this load happens.
        bmp = ToolFile_LoadDRes("FUSESW_4M4P_on.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -18),
                        .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                        .Width = 36, .Height = 41, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' The on picture is loaded again so that State2 gets a clsGLImage from a fresh load,
        ' identical in size and placement to State1.
        bmp = ToolFile_LoadDRes("FUSESW_4M4P_on.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -18),
                        .Y1 = If(bmp IsNot Nothing, 0, -20.5),
                        .Width = 36, .Height = 41, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' The F symbols land at 16, 15, 14 and 13, and xML leaves the loop at 12. The step below
        ' restores 13, so the dashed line spans 12.75 to 15.75, running from the last F to the
        ' first with each end 0.25 to the left.
        Dim xML As Single = 16

        For i As Integer = 1 To 4

            ' Each pass places an F and then moves one unit left, so the loop count and the
            ' starting 16 together fix both ends of the dashed line.
            FUSELBSD_Symbol_F(obj, xML) : xML -= 1

        Next

        'Eje
        xML += 1

        ' State1 copy of the dashed line; the State2 copy follows and must keep the same
        ' coordinates.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = xML - 0.25, .Y1 = -4.25,
                        .X2 = xML + 3 - 0.25, .Y2 = -4.25
                    }
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape(
                                clsStyleShape.Enum_StyleShape_BorderSize.Px1,
                                clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
            })

        ' State2 copy, drawn with WithBlackTransparent colour and a 1-pixel dashed border like the
        ' State1 line.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State2,
                .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = xML - 0.25, .Y1 = -4.25,
                        .X2 = xML + 3 - 0.25, .Y2 = -4.25
                    }
                },
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleShape = New clsStyleShape(
                                clsStyleShape.Enum_StyleShape_BorderSize.Px1,
                                clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
            })

        ' Starting at 13.5 and stepping 9 left gives 13.5, 4.5, -4.5 and -13.5, again symmetric
        ' about the origin.
        xML = 13.5

        For i As Integer = 1 To 4

            FUSELBSD_Symbol_Fused(obj, xML) : xML -= 9

        Next

    End Sub

    ''' <summary>
    ''' Builds a contactor entry from an off picture for State0 and an on picture for State1 in a 20
    ''' by 35 box, plus a text label that is drawn in every state.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevIndContactor3P1NO1NC(obj As clsObject)

        ' The fallback square offsets are -10 = -20/2 and -17.5 = -35/2.
        bmp = ToolFile_LoadDRes("IndContact3P1NO1NC_off.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State0,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -10),
                        .Y1 = If(bmp IsNot Nothing, 0, -17.5),
                        .Width = 20, .Height = 35, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' Only State0 and State1 receive a picture here; no State2 entry is added, unlike the
        ' fuse-switch routines.
        bmp = ToolFile_LoadDRes("IndContact3P1NO1NC_on.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.State1,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -10),
                        .Y1 = If(bmp IsNot Nothing, 0, -17.5),
                        .Width = 20, .Height = 35, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' The label "On" uses Enum_DrawInfoState.Always, so it is drawn alongside whichever
        ' picture is active. Inside the initializer, .StyleColor and .StyleText refer to members
        ' of the new clsDrawInfo. Members are assigned in the order they are listed, so both must
        ' stay ahead of .GL_Text or clsGLText would receive their unset values.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Text,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = -1.0}},
                         .StyleColor = New clsStyleColor().WithWhiteTransparent,
                         .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                       clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                       False, False, False,
                                                       clsStyleText.Enum_StyleText_AlignmentH.Center),
                         .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})

    End Sub

    ''' <summary>
    ''' Builds a 5 by 25 picture shown in every state, with a small line symbol drawn over it.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevIndContactorMecInterlock(obj As clsObject)

        ' The fallback offsets are -2.5 = -5/2 and -12.5 = -25/2.
        bmp = ToolFile_LoadDRes("IndContactMecInterlock.png")
        ' This entry uses the Always state, so the picture does not change with the object's
        ' state, unlike the fuse-switch and contactor entries that separate State0 from State1.
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -2.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -12.5),
                        .Width = 5, .Height = 25, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' The entry holds seven segments. The first four are 0.5-unit dashes along y = 0, leaving
        ' a gap from -0.5 to 0.5 in the middle. The other three close a triangle through
        ' (-0.75,-0.75), (0.75,-0.75) and (0,0.75). The colour is white when CCContactInd_Dark is
        ' set and black otherwise.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From
                            {
                                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0.0},
                                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0.0},
                                New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1, .Y2 = 0.0},
                                New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0, .X2 = 2, .Y2 = 0.0},
                                New clsDrawInfoXYWHR With {.X1 = -0.75, .Y1 = -0.75, .X2 = 0.75, .Y2 = -0.75},
                                New clsDrawInfoXYWHR With {.X1 = 0.75, .Y1 = -0.75, .X2 = 0.00, .Y2 = 0.75},
                                New clsDrawInfoXYWHR With {.X1 = 0.00, .Y1 = 0.75, .X2 = -0.75, .Y2 = -0.75}
                            },
                         .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                         .StyleShape = New clsStyleShape
                         })

    End Sub

    ''' <summary>
    ''' Adds only a 5 by 35 picture, shown in every state. The fallback square sits at -2.5 and
    ''' -17.5, which is half of each dimension.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevIndContactorAux2P(obj As clsObject)

        ' Like every load in this module, the result goes into the shared bmp, and the If tests
        ' below read it immediately.
        bmp = ToolFile_LoadDRes("IndContactAux2P.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -2.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -17.5),
                        .Width = 5, .Height = 35, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

    End Sub

    ''' <summary>
    ''' Adds only a 20 by 14 picture, shown in every state, with fallback offsets of -10 and -7.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevIndContactor3PTH1NO1NC(obj As clsObject)

        ' No line overlay follows, so the picture or fallback square is the only entry this
        ' routine adds.
        bmp = ToolFile_LoadDRes("IndContact3PTH1NO1NC.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -10),
                        .Y1 = If(bmp IsNot Nothing, 0, -7),
                        .Width = 20, .Height = 14, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

    End Sub

    ''' <summary>
    ''' Builds a relay entry from a 9 by 45 picture in every state and two line groups drawn over
    ''' it. Both groups are coloured by CCContactInd_Dark.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevRelayPlug2Change(obj As clsObject)

        ' The fallback offsets are -4.5 = -9/2 and -22.5 = -45/2.
        bmp = ToolFile_LoadDRes("PlugInRelay2.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -4.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -22.5),
                        .Width = 9, .Height = 45, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' These eight segments form a closed rectangle from x -1 to 1 and y 1 to 2. A lead leaves
        ' each side at y = 1.5, goes out to x = ±2 and then turns to y = 2.5, so the shape is
        ' mirror-symmetric about x = 0. The rectangle's left edge is the third segment, not listed
        ' beside the other three edges.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From
                            {
                                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 2.5, .X2 = -2, .Y2 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 1.5, .X2 = -1, .Y2 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2, .X2 = -1, .Y2 = 1},
                                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1, .X2 = 1, .Y2 = 1},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 1, .X2 = 1, .Y2 = 2},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2, .X2 = -1, .Y2 = 2},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 1.5, .X2 = 2, .Y2 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 1.5, .X2 = 2, .Y2 = 2.5}
                            },
                         .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                         .StyleShape = New clsStyleShape
                         })

        ' Two copies of one six-segment pattern; the right copy is the left one shifted +3 in x.
        ' Each copy has a bracket from (-2.5,4.5) through (-2.5,5.5) to (-2,5.5), a slanted stroke
        ' from (-2,5) to (-1.5,7) with a straight tail to y = 8, and a bracket from (-1,5.5)
        ' through (-0.5,5.5) to (-0.5,4.5). Moving a copy means shifting all six of its segments
        ' together.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From
                            {
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 4.5, .X2 = -2.5, .Y2 = 5.5},
                                New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5.5, .X2 = -2, .Y2 = 5.5},
                                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 5, .X2 = -1.5, .Y2 = 7},
                                New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 7, .X2 = -1.5, .Y2 = 8},
                                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 5.5, .X2 = -0.5, .Y2 = 5.5},
                                New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 5.5, .X2 = -0.5, .Y2 = 4.5},
                                New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 4.5, .X2 = 0.5, .Y2 = 5.5},
                                New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 5.5, .X2 = 1, .Y2 = 5.5},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 5, .X2 = 1.5, .Y2 = 7},
                                New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 7, .X2 = 1.5, .Y2 = 8},
                                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 5.5, .X2 = 2.5, .Y2 = 5.5},
                                New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 4.5}
                            },
                         .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                         .StyleShape = New clsStyleShape
                         })

    End Sub
    ''' <summary>
    ''' Wider 17 by 45 version of the routine above. It uses the same rectangle symbol but four
    ''' copies of the six-segment pattern instead of two.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevRelayPlug4Change(obj As clsObject)

        ' The fallback offsets are -8.5 = -17/2 and -22.5 = -45/2.
        bmp = ToolFile_LoadDRes("PlugInRelay4.png")
        obj.DrawInfo.Add(
            New clsDrawInfo With {
                .State = Enum_DrawInfoState.Always,
                .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Square),
                .XYWHR = New List(Of clsDrawInfoXYWHR) From
                {
                    New clsDrawInfoXYWHR With {
                        .X1 = If(bmp IsNot Nothing, 0, -8.5),
                        .Y1 = If(bmp IsNot Nothing, 0, -22.5),
                        .Width = 17, .Height = 45, .Opacity = 1}
                },
                .StyleColor = New clsStyleColor,
                .StyleShape = New clsStyleShape,
                .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
            })

        ' These are the same eight segments as the rectangle symbol in
        ' SetDrawInfo_Mounting2D_DINDevRelayPlug2Change. The two lists are separate, so an edit to
        ' one does not carry over to the other.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From
                            {
                                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 2.5, .X2 = -2, .Y2 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 1.5, .X2 = -1, .Y2 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 2, .X2 = -1, .Y2 = 1},
                                New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1, .X2 = 1, .Y2 = 1},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 1, .X2 = 1, .Y2 = 2},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 2, .X2 = -1, .Y2 = 2},
                                New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 1.5, .X2 = 2, .Y2 = 1.5},
                                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 1.5, .X2 = 2, .Y2 = 2.5}
                            },
                         .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                         .StyleShape = New clsStyleShape
                         })

        ' The pattern copies start at x = -5.5, -2.5, 0.5 and 3.5, each 3 to the right of the
        ' last, spanning -5.5 to 5.5. The middle two copies match the two copies in the 9-wide
        ' routine exactly, so the extra outer copies are what fill the wider 17-unit picture.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From
                            {
                                    New clsDrawInfoXYWHR With {.X1 = -5.50, .Y1 = 4.50, .X2 = -5.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = -5.50, .Y1 = 5.50, .X2 = -5.00, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = -5.00, .Y1 = 5.00, .X2 = -4.50, .Y2 = 7.00},
                                    New clsDrawInfoXYWHR With {.X1 = -4.50, .Y1 = 7.00, .X2 = -4.50, .Y2 = 8.00},
                                    New clsDrawInfoXYWHR With {.X1 = -4.00, .Y1 = 5.50, .X2 = -3.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = -3.50, .Y1 = 5.50, .X2 = -3.50, .Y2 = 4.50},
                                    New clsDrawInfoXYWHR With {.X1 = -2.50, .Y1 = 4.50, .X2 = -2.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = -2.50, .Y1 = 5.50, .X2 = -2.00, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = -2.00, .Y1 = 5.00, .X2 = -1.50, .Y2 = 7.00},
                                    New clsDrawInfoXYWHR With {.X1 = -1.50, .Y1 = 7.00, .X2 = -1.50, .Y2 = 8.00},
                                    New clsDrawInfoXYWHR With {.X1 = -1.00, .Y1 = 5.50, .X2 = -0.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = -0.50, .Y1 = 5.50, .X2 = -0.50, .Y2 = 4.50},
                                    New clsDrawInfoXYWHR With {.X1 = 0.50, .Y1 = 4.50, .X2 = 0.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = 0.50, .Y1 = 5.50, .X2 = 1.00, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = 1.00, .Y1 = 5.00, .X2 = 1.50, .Y2 = 7.00},
                                    New clsDrawInfoXYWHR With {.X1 = 1.50, .Y1 = 7.00, .X2 = 1.50, .Y2 = 8.00},
                                    New clsDrawInfoXYWHR With {.X1 = 2.00, .Y1 = 5.50, .X2 = 2.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = 2.50, .Y1 = 5.50, .X2 = 2.50, .Y2 = 4.50},
                                    New clsDrawInfoXYWHR With {.X1 = 3.50, .Y1 = 4.50, .X2 = 3.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = 3.50, .Y1 = 5.50, .X2 = 4.00, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = 4.00, .Y1 = 5.00, .X2 = 4.50, .Y2 = 7.00},
                                    New clsDrawInfoXYWHR With {.X1 = 4.50, .Y1 = 7.00, .X2 = 4.50, .Y2 = 8.00},
                                    New clsDrawInfoXYWHR With {.X1 = 5.00, .Y1 = 5.50, .X2 = 5.50, .Y2 = 5.50},
                                    New clsDrawInfoXYWHR With {.X1 = 5.50, .Y1 = 5.50, .X2 = 5.50, .Y2 = 4.50}
                            },
                         .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                         .StyleShape = New clsStyleShape
                         })

    End Sub

End Module
