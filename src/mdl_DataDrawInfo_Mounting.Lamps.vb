' Fills a clsObject's DrawInfo list with the shapes for panel-mounted devices: a three-position
' rotary switch, five indicator lamps that differ only in color, and a field limit switch. Each
' Sub appends clsDrawInfo records that pair a primitive and its XYWHR geometry with color, shape
' or text styles. Every record is tagged with a state, so one object holds its fixed parts
' (Always) alongside alternative parts for State0, State1 and, for the rotary switch, State2.
' Shared pieces come from helpers called inside these Subs: the lamp base, compact screws, and the
' rotary switch base and selectors. Records land in the list in call order, with coordinates
' relative to the object's origin.
Partial Module mdl_DataDrawInfo_Mounting


#Region "DrawInfo_Mounting"


    ''' <summary>
    ''' Builds the rotary switch in two layers: first the fixed parts (plate, screws, base, marker
    ''' triangles, position arcs and the labels 1, 0 and 2), then one selector drawing per state.
    ''' The plate spans X 10 to 18 and Y -6.5 to 6.5 (X1 plus Width, Y1 plus Height), to the right
    ''' of the switch face centered on the origin. State1, State0 and State2 take their selector
    ''' from the Sel7, Sel0 and Sel1 helpers respectively. To change which drawing a state shows,
    ''' swap these helper calls; the fixed parts stay as they are.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitchI0IIMaintained(obj As clsObject)

        'State-Always
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +10, .Y1 = -6.5, .Width = +8, .Height = +13}
                },
            .StyleColor = New clsStyleColor(Color.Black, Color.DodgerBlue),
            .StyleShape = New clsStyleShape()
        })


        'State-Always-ScrewCompact
        SetDrawInfo_Mounting_ScrewCompact(obj, +12, -2.5)
        ' The second screw mirrors the first across Y = 0. With the next call, the three screw
        ' centers (12, -2.5), (12, 2.5) and (16, -2.5) all fall inside the plate area of 10 to 18
        ' by -6.5 to 6.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, +12, +2.5)

        SetDrawInfo_Mounting_ScrewCompact(obj, +16, -2.5)


        'State-Always-RotarySwitchBase
        SetDrawInfo_RotarySwitchBase(obj)

        ' Closed three-point outline left of center, between Y -6.6 and -7.9. The next record
        ' repeats these points with X negated, so the pair is symmetric about X = 0 and an edit to
        ' one must be made to both.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -1.3, .Y1 = -7.4},
                New clsDrawInfoXYWHR With {.X1 = -1.8, .Y1 = -6.6},
                New clsDrawInfoXYWHR With {.X1 = -2.1, .Y1 = -7.9}
                },
            .StyleColor = New clsStyleColor().WithBlack(),
            .StyleShape = New clsStyleShape()
        })

        ' Mirror image of the preceding triangle: the Y values are the same and the X signs are
        ' flipped, so -1.3 becomes +1.3, -1.8 becomes +1.8, and so on.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.LineLoop,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +1.3, .Y1 = -7.4},
                New clsDrawInfoXYWHR With {.X1 = +1.8, .Y1 = -6.6},
                New clsDrawInfoXYWHR With {.X1 = +2.1, .Y1 = -7.9}
                },
            .StyleColor = New clsStyleColor().WithBlack(),
            .StyleShape = New clsStyleShape()
        })


        ' Two open arcs, each 24 degrees long, on a circle of radius 7.5 around the origin: one
        ' from 235 to 259 and one from 281 to 305. That leaves a 22-degree gap from 259 to 281,
        ' centered on 270, and the arcs are symmetric about that angle. Moving one arc without the
        ' other breaks that symmetry.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5, .RadiusY = +7.5, .ArcStart = 235, .ArcSize = +24},
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5, .RadiusY = +7.5, .ArcStart = 281, .ArcSize = +24}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px2, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })


        ' Label '1' sits at (-5.5, -5.5), about 7.8 from the origin and at 225 degrees by atan2(Y,
        ' X), just before the first arc's 235 start. GL_Text reads .StyleColor and .StyleText from
        ' the object being initialized. Those two members must therefore stay listed before
        ' GL_Text, or they would be read before they are assigned.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Text,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -5.5}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawIDStyle_Center(),
            .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
        })

        ' Label '0' at (0, -7.5) lies exactly on the arcs' radius and at 270 degrees by atan2(Y,
        ' X), which is the middle of the gap between the two arcs.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Text,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawIDStyle_Center(),
            .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
        })

        ' Label '2' mirrors label '1' across X = 0, landing at 315 degrees by atan2(Y, X), just
        ' past the second arc's 305 end.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Text,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = +5.5, .Y1 = -5.5}
                },
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawIDStyle_Center(),
            .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
        })


        'State-State1
        SetDrawInfo_RotarySwitchSel7(obj, Enum_DrawInfoState.State1)

        'State-State0
        SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)

        'State-State2
        SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State2)

    End Sub

    ''' <summary>
    ''' Each lamp Sub follows the same recipe: the shared base first, then two circles of radius 7.5
    ''' at the origin that differ only in state and color. State0 gets the darker color pair and
    ''' State1 the brighter one. For red, the first color steps from 75 to 125 and the second from
    ''' 125 to 255 on the red channel. Both circles use a 5 px solid border.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelDevLampRed(obj As clsObject)

        ' Called first so the base records come before the lamp circles in DrawInfo, the same
        ' order used in every lamp Sub.
        SetDrawInfo_Mounting_PanelDevLampBase(obj)

        ' State0 circle in dim red: red channels at 75 and 125, with green and blue at zero.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
                },
            .StyleColor = New clsStyleColor(Color.FromArgb(255, 75, 0, 0), Color.FromArgb(255, 125, 0, 0)),
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })

        ' The State1 circle has the same geometry and border as the State0 one. Only the colors
        ' rise, and the second color reaches full red (255, 0, 0).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
                },
            .StyleColor = New clsStyleColor(Color.FromArgb(255, 125, 0, 0), Color.FromArgb(255, 255, 0, 0)),
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })

    End Sub

    ''' <summary>
    ''' Yellow lamp, built the same way as the red one. Red and green are equal in every color: 75
    ''' and 125 for State0, 125 and 255 for State1.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelDevLampYellow(obj As clsObject)

        SetDrawInfo_Mounting_PanelDevLampBase(obj)

        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.Circle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
                            },
                         .StyleColor = New clsStyleColor(Color.FromArgb(255, 75, 75, 0), Color.FromArgb(255, 125, 125, 0)),
                         .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
                     })

        ' The State1 second color is (255, 255, 0), the brightest value in the yellow pair.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.Circle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
                            },
                         .StyleColor = New clsStyleColor(Color.FromArgb(255, 125, 125, 0), Color.FromArgb(255, 255, 255, 0)),
                         .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
                     })

    End Sub

    ''' <summary>
    ''' Green lamp: only the green channel is nonzero, at 75 and 125 for State0 and 125 and 255 for
    ''' State1.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelDevLampGreen(obj As clsObject)

        SetDrawInfo_Mounting_PanelDevLampBase(obj)

        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Circle,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
           New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
           },
        .StyleColor = New clsStyleColor(Color.FromArgb(255, 0, 75, 0), Color.FromArgb(255, 0, 125, 0)),
        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
    })

        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Circle,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
           New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
           },
        .StyleColor = New clsStyleColor(Color.FromArgb(255, 0, 125, 0), Color.FromArgb(255, 0, 255, 0)),
        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
    })

    End Sub

    ''' <summary>
    ''' The blue lamp departs from the other lamps' color steps. State0 uses (0, 0, 75) and (0, 0,
    ''' 180). State1 uses (0, 0, 125) and (0, 191, 255), so its second color mixes in green rather
    ''' than being pure blue.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelDevLampBlue(obj As clsObject)

        SetDrawInfo_Mounting_PanelDevLampBase(obj)

        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Circle,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
           New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
           },
        .StyleColor = New clsStyleColor(Color.FromArgb(255, 0, 0, 75), Color.FromArgb(255, 0, 0, 180)),
        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
    })

        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Circle,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
           New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
           },
        .StyleColor = New clsStyleColor(Color.FromArgb(255, 0, 0, 125), Color.FromArgb(255, 0, 191, 255)),
        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
    })

    End Sub

    ''' <summary>
    ''' White lamp: red, green and blue are equal, so its colors are greys. State0 uses 75 and 120,
    ''' and State1 uses 125 and 250, just below full white.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelDevLampWhite(obj As clsObject)

        SetDrawInfo_Mounting_PanelDevLampBase(obj)

        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.State0,
        .Primitive = Enum_DrawInfoPrimitive.Circle,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
           New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
           },
        .StyleColor = New clsStyleColor(Color.FromArgb(255, 75, 75, 75), Color.FromArgb(255, 120, 120, 120)),
        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })

        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.State1,
        .Primitive = Enum_DrawInfoPrimitive.Circle,
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
           New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0, .RadiusX = +7.5}
           },
        .StyleColor = New clsStyleColor(Color.FromArgb(255, 125, 125, 125), Color.FromArgb(255, 250, 250, 250)),
        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
        })

    End Sub

    ''' <summary>
    ''' Draws the limit switch: three terminal tabs, a case and a screw that never change, plus a
    ''' contact and a lever with one record per state. The tabs are 0.5 wide with X1 at -7.75, -0.25
    ''' and 7.25, which puts their centers at -7.5, 0 and +7.5. They run from Y 3 to 4.5, starting
    ''' at the case's bottom edge (Y1 -4.5 plus Height 7.5 = 3). The case spans X -10 to 10, and the
    ''' radius-1 screw at (-7.5, -2.5) sits inside it near the lever's foot.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_FieldDevSwitchLimitSPDT(obj As clsObject)

        'Switch Sensor
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -7.75, .Y1 = 3, .Width = 0.5, .Height = 1.5},
                            New clsDrawInfoXYWHR With {.X1 = -0.25, .Y1 = 3, .Width = 0.5, .Height = 1.5},
                            New clsDrawInfoXYWHR With {.X1 = +7.25, .Y1 = 3, .Width = 0.5, .Height = 1.5}
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                     })


        'Contact
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -6, .Width = 5, .Height = 3}
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                     })

        ' The State1 contact has the same 5 by 3 size but starts at Y -5 instead of -6. Switching
        ' state therefore moves it 1 unit in +Y, covering -5 to -2 instead of -6 to -3, further
        ' into the case whose top edge is at -4.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -5, .Width = 5, .Height = 3}
                            },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                     })

        'Case
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -4.5, .Width = 20, .Height = 7.5}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCGrey10),
                         .StyleShape = New clsStyleShape()
                     })


        'Lever
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -10.5, .Y1 = -5},
                            New clsDrawInfoXYWHR With {.X1 = +5.5, .Y1 = -13},
                            New clsDrawInfoXYWHR With {.X1 = +5.75, .Y1 = -12.5},
                            New clsDrawInfoXYWHR With {.X1 = -7.45, .Y1 = -5.9},
                            New clsDrawInfoXYWHR With {.X1 = -5.75, .Y1 = -2.5},
                            New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = -1},
                            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = -1}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCGrey70),
                         .StyleShape = New clsStyleShape()
                     })

        ' State1 lever: the arm lies flat, between Y -5.5 and -5 from X -9 to 9.5, while the
        ' State0 outline rises to about (5.5, -13). The foot, near X -9 to -6 and Y -0.5 to -1.5,
        ' stays close to where the State0 foot is.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = -5.5},
                            New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = -5.5},
                            New clsDrawInfoXYWHR With {.X1 = +9.5, .Y1 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = -1.5},
                            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -0.5},
                            New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = -1.5}
                            },
                         .StyleColor = New clsStyleColor(Color.Black, CCGrey70),
                         .StyleShape = New clsStyleShape()
                     })

        'Screw
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2.5, .RadiusX = +1}},
                     .StyleColor = New clsStyleColor(Color.Black, CCGrey30),
                     .StyleShape = New clsStyleShape()
                     })

    End Sub

#End Region


End Module
