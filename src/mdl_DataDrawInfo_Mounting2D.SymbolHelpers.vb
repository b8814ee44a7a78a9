' Builds vector drawing descriptions for mounting-panel symbols by appending clsDrawInfo entries
' to an object's DrawInfo list. Each entry pairs a primitive kind with a list of clsDrawInfoXYWHR
' coordinate records, a colour and shape style, and a State that tags when it applies. The public
' wire-connection routine falls back to an ellipse when its image resource does not load. The
' private helpers take a horizontal offset x and draw one pole of a switching or fuse symbol at
' that column, so a caller places several poles side by side by calling a helper once per x. No
' routine clears DrawInfo, so calling one twice for the same obj and x duplicates its entries.
Partial Module mdl_DataDrawInfo_Mounting2D

    'Drawing is related to Circuit diagram symbol guideline
    'Europäische Norm 60617 


    Public Sub SetDrawInfo_Mounting2D_AccWireConn(ByVal obj As clsObject)
        'Single Wire Connection

        bmp = ToolFile_LoadDRes("AccWireConn.png")

        ' Both variants are 10 by 10. The ellipse is drawn from its centre 0,0 with radii 5. The
        ' rectangle stays at 0,0 and its image is placed with Center_Middle.
        With obj.DrawInfo
            ' The primitive and the image both test the same bmp, so they stay consistent: a
            ' loaded image gives a Rectangle carrying a GL_Image, and a missing one gives a plain
            ' Ellipse whose GL_Image is Nothing. Exactly one entry is added either way, with State
            ' Always, so the connection shows in every state.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                       .Primitive = If(bmp Is Nothing, Enum_DrawInfoPrimitive.Ellipse, Enum_DrawInfoPrimitive.Rectangle),
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .Width = 10, .Height = 10, .RadiusX = 5, .RadiusY = 5, .Opacity = 1}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape,
                                       .GL_Image = If(bmp Is Nothing, Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
            })

        End With
    End Sub


    ''' <summary>
    ''' Draws one pole as line segments at column x, spanning y -6.5 to -2.25. With x = 2 it draws a
    ''' lead from (2,-6.5) to (2,-5.5), a crossbar from 1.75 to 2.25 at y -5.5, and two diagonals
    ''' from 1.75 to 2.25 that cross at (2,-6). It then adds a slanted blade from (1.5,-5.5) to
    ''' (2,-4.5) and a lead from (2,-4.5) to (2,-2.25).
    ''' </summary>
    Private Sub MCB_Symbol_N(ByVal obj As clsObject, ByVal x As Single)

        With obj.DrawInfo
            ' With the Line primitive each XYWHR record is its own segment from X1,Y1 to X2,Y2, so
            ' the six records here are independent strokes, not one connected path.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -6.5, .X2 = x, .Y2 = -5.5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5.5, .X2 = x + 0.25F, .Y2 = -5.5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -6.25, .X2 = x + 0.25F, .Y2 = -5.75},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5.75, .X2 = x + 0.25F, .Y2 = -6.25},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5.5, .X2 = x, .Y2 = -4.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.5, .X2 = x, .Y2 = -2.25}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
        End With
    End Sub


    ''' <summary>
    ''' Shares its first five segments with MCB_Symbol_N. Here the lower lead stops at y -4 and runs
    ''' as a rectangular step 0.5 wide and 0.5 tall to the right of x, then down to -3.25. That
    ''' leaves a gap to -2.75, which the arc entry bridges before a last lead to -2.25.
    ''' </summary>
    Private Sub MCB_Symbol_F(ByVal obj As clsObject, ByVal x As Single)

        With obj.DrawInfo
            ' The segment ending at -3.25 and the one starting at -2.75 must keep their ends
            ' matched to the arc entry below; moving either one leaves a gap or an overlap.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -6.5, .X2 = x, .Y2 = -5.5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5.5, .X2 = x + 0.25F, .Y2 = -5.5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -6.25, .X2 = x + 0.25F, .Y2 = -5.75},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5.75, .X2 = x + 0.25F, .Y2 = -6.25},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5.5, .X2 = x, .Y2 = -4.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.5, .X2 = x, .Y2 = -4},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4, .X2 = x + 0.5F, .Y2 = -4},
                                       New clsDrawInfoXYWHR With {.X1 = x + 0.5F, .Y1 = -4, .X2 = x + 0.5F, .Y2 = -3.5},
                                       New clsDrawInfoXYWHR With {.X1 = x + 0.5F, .Y1 = -3.5, .X2 = x, .Y2 = -3.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -3.5, .X2 = x, .Y2 = -3.25},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -2.75, .X2 = x, .Y2 = -2.25}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
            ' A centre at y -3 with radius 0.25 reaches exactly -3.25 and -2.75, the two ends of
            ' the gap left in the line entry. ArcStart 270 with ArcSize 180 draws a half circle,
            ' so it bridges the gap as a bow rather than a full ring. It is styled through
            ' WithBlackTransparent, unlike the line entries.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                       .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -3, .RadiusX = 0.25, .RadiusY = 0.25, .ArcStart = 270, .ArcSize = 180}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
        End With
    End Sub


    ''' <summary>
    ''' Uses the same column layout as MCB_Symbol_N but without the crossbar and the crossed
    ''' diagonals. It draws only the lead to -5.5, the blade from (x-0.5,-5.5) to (x,-4.5) and the
    ''' lead to -2.25, all in one Always entry.
    ''' </summary>
    Private Sub RCCB_Symbol(ByVal obj As clsObject, ByVal x As Single)

        With obj.DrawInfo
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -6.5, .X2 = x, .Y2 = -5.5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5.5, .X2 = x, .Y2 = -4.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.5, .X2 = x, .Y2 = -2.25}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
        End With
    End Sub


    ''' <summary>
    ''' Draws a shorter pole, from y -5.5 to -3, with a small circle just past the crossbar. The
    ''' line and circle entries are written once for State1 and again, identically, for State2, so
    ''' the contact appears in both states. Editing one copy without the other makes the two states
    ''' draw differently.
    ''' </summary>
    Private Sub FUSELBSD_Symbol_N(ByVal obj As clsObject, ByVal x As Single)

        With obj.DrawInfo
            ' With x = 2 the crossbar runs from 1.75 to 2.25 at y -5, and the blade runs from
            ' (1.5,-5) to (2,-3.5), a rise of 1.5 over 0.5. The lead then finishes at (2,-3).
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -5.5, .X2 = x, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5, .X2 = x + 0.25F, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5, .X2 = x, .Y2 = -3.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -3.5, .X2 = x, .Y2 = -3}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
            ' Only X1, Y1 and RadiusX are set for the Circle primitive. Centred 0.25 past the
            ' crossbar with radius 0.2, it spans y -4.95 to -4.55, so it does not touch the
            ' crossbar at -5.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                       .Primitive = Enum_DrawInfoPrimitive.Circle,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.75, .RadiusX = 0.2}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
            ' Point-for-point copy of the State1 segments; keep the two in step.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -5.5, .X2 = x, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5, .X2 = x + 0.25F, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5, .X2 = x, .Y2 = -3.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -3.5, .X2 = x, .Y2 = -3}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
            ' Copy of the State1 circle, with the same centre and radius.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.Circle,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.75, .RadiusX = 0.2}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
        End With
    End Sub


    ''' <summary>
    ''' Extends FUSELBSD_Symbol_N with a closed four-point outline along the blade, again duplicated
    ''' for State1 and State2.
    ''' </summary>
    Private Sub FUSELBSD_Symbol_F(ByVal obj As clsObject, ByVal x As Single)

        With obj.DrawInfo
            ' The first two entries of each state are identical to FUSELBSD_Symbol_N, so a change
            ' to the shared contact shape has to be made in both routines.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -5.5, .X2 = x, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5, .X2 = x + 0.25F, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5, .X2 = x, .Y2 = -3.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -3.5, .X2 = x, .Y2 = -3}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                       .Primitive = Enum_DrawInfoPrimitive.Circle,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.75, .RadiusX = 0.2}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
            ' LineLoop joins the X1,Y1 points in order and closes back to the first. The long
            ' sides run from (x-0.22,-4.82) to (x+0.13,-3.77) and from (x-0.25,-3.6) to
            ' (x-0.6,-4.65); both move 0.35 in x for 1.05 in y. That matches the blade's 0.5 over
            ' 1.5, and the short sides are equal and opposite, so the outline is a parallelogram
            ' lying along the blade.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                       .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.6F, .Y1 = -4.65},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.22F, .Y1 = -4.82},
                                       New clsDrawInfoXYWHR With {.X1 = x + 0.13F, .Y1 = -3.77},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -3.6}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
            ' Same segments as the State1 entry, repeated so the contact also draws in State2.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.Line,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -5.5, .X2 = x, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -5, .X2 = x + 0.25F, .Y2 = -5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.5F, .Y1 = -5, .X2 = x, .Y2 = -3.5},
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -3.5, .X2 = x, .Y2 = -3}},
                                       .StyleColor = New clsStyleColor,
                                       .StyleShape = New clsStyleShape
            })
            ' Same circle as State1, centred at (x,-4.75) with radius 0.2.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.Circle,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x, .Y1 = -4.75, .RadiusX = 0.2}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
            ' Must match the State1 outline point for point, or the blade outline shifts when the
            ' state changes.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.6F, .Y1 = -4.65},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.22F, .Y1 = -4.82},
                                       New clsDrawInfoXYWHR With {.X1 = x + 0.13F, .Y1 = -3.77},
                                       New clsDrawInfoXYWHR With {.X1 = x - 0.25F, .Y1 = -3.6}},
                                       .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                       .StyleShape = New clsStyleShape
            })
        End With
    End Sub


    ''' <summary>
    ''' Adds filled blocks only under State2, all spanning x-1 to x+1. Rectangles at y 1 to 2.5 and
    ''' 5 to 6.5 take CCGrey70 as their second colour, and the one from 2.5 to 5 between them takes
    ''' Color.OrangeRed. Together they form a continuous column from y 1 to 6.5 on the positive-y
    ''' side, apart from the contact band at negative y. Nothing is added for State1.
    ''' </summary>
    Private Sub FUSELBSD_Symbol_Fused(ByVal obj As clsObject, ByVal x As Single)

        With obj.DrawInfo
            ' Both end blocks share one entry and one style. The middle block needs its own entry
            ' because a clsDrawInfo carries a single StyleColor for all of its records.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x - 1.0F, .Y1 = 1, .Width = 2, .Height = 1.5},
                                       New clsDrawInfoXYWHR With {.X1 = x - 1.0F, .Y1 = 5, .Width = 2, .Height = 1.5}},
                                       .StyleColor = New clsStyleColor(Color.Black, CCGrey70),
                                       .StyleShape = New clsStyleShape
            })
            ' Y1 2.5 with Height 2.5 makes this block end at 5, exactly where the second grey
            ' block starts. Changing its height without moving that block leaves a gap or an
            ' overlap.
            .Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                       .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       New clsDrawInfoXYWHR With {.X1 = x - 1.0F, .Y1 = 2.5, .Width = 2, .Height = 2.5}},
                                       .StyleColor = New clsStyleColor(Color.Black, Color.OrangeRed),
                                       .StyleShape = New clsStyleShape
            })
        End With
    End Sub

End Module
