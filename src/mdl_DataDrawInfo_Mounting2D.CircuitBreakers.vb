Partial Module mdl_DataDrawInfo_Mounting2D



    ''' <summary>
    ''' Fills obj.DrawInfo for a one-module device with one N and one F pole symbol. It adds an
    ''' image entry for State0 and one for State1, then the pole symbols, then a dashed line whose
    ''' State is Always. It loads the same 1M2P resources as SetDrawInfo_Mounting2D_DINDevMCB1M2P,
    ''' so the two differ only in their symbols. The method only calls Add and never clears
    ''' obj.DrawInfo, so calling it twice on one obj appends a second full set.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB1M1PN(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_1M2P_off.png")
        ' The State0 entry uses the "_off" resource. If the load yields Nothing, the entry becomes
        ' a plain Rectangle with X1/Y1 at minus half its size (9/2 = 4.5, 41/2 = 20.5), which
        ' centres it on the origin. When the load succeeds, X1/Y1 stay 0 and clsGLImage anchors
        ' the picture Center_Middle, so both cases occupy the same centred 9 x 41 footprint.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -4.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 9,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' bmp is not declared in this method, and it is overwritten here. The State0 clsGLImage
        ' constructor has already received the previous reference, and reassigning the variable
        ' does not alter the object that was passed.
        bmp = ToolFile_LoadDRes("MCB_1M2P_on.png")
        ' The State1 entry has exactly the same geometry and fallback as State0; only the State
        ' and the "_on" resource differ. Switching the state therefore swaps just the picture,
        ' never the size or position.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -4.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 9,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 3 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        MCB_Symbol_N(obj, bildoffX)
        ' Steps one pole pitch to the left (the bildoffX comment says 1 equals one pole pitch).
        ' The F symbol therefore lands at 2, next to the N symbol at 3.
        bildoffX -= 1
        ' bildoffX stays at 2 after this call, and the dashed line below reads it. The line runs
        ' from 2 - 0.25 = 1.75 to 2 + 1 - 0.25 = 2.75, so it spans from the F position to the N
        ' position with both ends shifted by -0.25.
        MCB_Symbol_F(obj, bildoffX)
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 1 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' A two-pole variant in one module. It uses the same off/on images and the same 9 x 41 box as
    ''' the 1M1PN method, but draws two F symbols in a loop instead of N plus F.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB1M2P(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_1M2P_off.png")
        ' Shows the image when the load succeeds; otherwise it draws a rectangle centred by X1 =
        ' -4.5 and Y1 = -20.5, which are half of 9 and 41.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -4.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 9,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Reloads into the shared bmp for State1. The State0 entry above already holds a
        ' clsGLImage built from the earlier load.
        bmp = ToolFile_LoadDRes("MCB_1M2P_on.png")
        ' The State1 box matches State0 exactly, so only the picture changes between the states.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -4.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 9,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 3 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        For i = 1 To 2
            ' Symbols are placed from right to left, starting at 3 and moving one pitch for each
            ' pole.
            MCB_Symbol_F(obj, bildoffX)
            ' The decrement also runs after the last symbol, so when the loop ends bildoffX is one
            ' pitch past the final symbol (3 -> 2 -> 1).
            bildoffX -= 1
        Next
        ' Undoes that overshoot so bildoffX points at the last drawn symbol (1 + 1 = 2). The line
        ' then runs from 1.75 to 2.75, from the last symbol to the first. Without this step the
        ' whole line would sit one pitch further left.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 1 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' A two-module device with one N and one F pole. The sizes scale with the module count: the
    ''' box is 18 wide instead of 9, and the symbols start at 7.5 instead of 3. The symbols and the
    ''' one-pitch dashed line follow the same pattern as the 1M1PN method.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB2M1PN(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_2M2P_off.png")
        ' The fallback rectangle is centred by X1 = -18/2 = -9 and Y1 = -41/2 = -20.5. The image
        ' case keeps 0/0 and relies on the Center_Middle anchor.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the matching "_on" resource, which only the State1 entry below uses.
        bmp = ToolFile_LoadDRes("MCB_2M2P_on.png")
        ' Same 18 x 41 box and fallback offsets as the State0 entry.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 7.5 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        MCB_Symbol_N(obj, bildoffX)
        ' N is at 7.5, so stepping back one pitch puts F at 6.5.
        bildoffX -= 1
        ' bildoffX is 6.5 here, so the dashed line runs from 6.25 to 7.25: one pitch long, across
        ' the two symbols.
        MCB_Symbol_F(obj, bildoffX)
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 1 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' A two-module, two-F-pole variant. It shares the 2M2P images and the 18 x 41 box with the
    ''' 2M1PN method and differs only in the symbol loop.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB2M2P(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_2M2P_off.png")
        ' The rectangle fallback keeps the box centred: -9 is half of the width 18 and -20.5 is
        ' half of the height 41.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Overwrites bmp with the "_on" picture; the State0 entry keeps the object it was built
        ' from.
        bmp = ToolFile_LoadDRes("MCB_2M2P_on.png")
        ' The State1 geometry mirrors State0, so only the picture changes with the state.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 7 + 0.5 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        For i = 1 To 2
            ' Starts at 7 + 0.5 = 7.5, so the two F symbols go to 7.5 and 6.5.
            MCB_Symbol_F(obj, bildoffX)
            ' After two passes bildoffX is 5.5, one pitch beyond the last symbol.
            bildoffX -= 1
        Next
        ' Back to 6.5, so the line runs from 6.25 to 7.25 and joins the two F symbols.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 1 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' A two-module device with one N and three F symbols. It loads the 2M4P images, so its
    ''' pictures and 18 x 41 box match SetDrawInfo_Mounting2D_DINDevMCB2M4P. Its four symbols sit at
    ''' 7.5 (N) and at 6.5, 5.5 and 4.5 (F).
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB2M3PN(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_2M4P_off.png")
        ' Uses the image when the load succeeds, otherwise a centred rectangle at -9/-20.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the "_on" picture for the State1 entry only.
        bmp = ToolFile_LoadDRes("MCB_2M4P_on.png")
        ' Same box as State0, so toggling the state keeps the outline in place.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 7 + 0.5 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        MCB_Symbol_N(obj, bildoffX)
        ' Steps past the N symbol before the loop so the first F lands at 6.5 and does not overlap
        ' N.
        bildoffX -= 1
        ' Three passes place F at 6.5, 5.5 and 4.5.
        For i = 1 To 3
            MCB_Symbol_F(obj, bildoffX)
            ' The last pass leaves bildoffX at 3.5.
            bildoffX -= 1
        Next
        ' Restored to 4.5, the last F position. The +3 in the line equals the symbol count minus
        ' one (four symbols), so the line runs from 4.25 to 7.25 and reaches back to the N symbol.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 3 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' Four F poles in two modules. It uses the same images and box as 2M3PN, with F replacing N at
    ''' the first position.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB2M4P(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_2M4P_off.png")
        ' Centred fallback rectangle: -9 and -20.5 are half of 18 and 41.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the State1 picture into bmp.
        bmp = ToolFile_LoadDRes("MCB_2M4P_on.png")
        ' Same geometry as State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -9),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 18,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 7 + 0.5 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        For i = 1 To 4
            ' Four passes place F at 7.5, 6.5, 5.5 and 4.5.
            MCB_Symbol_F(obj, bildoffX)
            ' Leaves bildoffX at 3.5 after the last pass.
            bildoffX -= 1
        Next
        ' 3.5 + 1 = 4.5, so the line runs from 4.25 to 4.5 + 3 - 0.25 = 7.25, with +3 for four
        ' symbols minus one.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 3 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' A three-module, three-F-pole variant. The box is 27 wide, and the symbols start at 12, which
    ''' is 4.5 beyond the two-module start of 7.5, just as 7.5 is 4.5 beyond 3. Here the line offset
    ''' is +2 because only three symbols are drawn.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB3M3P(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_3M3P_off.png")
        ' -13.5 is half of the width 27, which centres the fallback rectangle the same way the
        ' image is centred.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -13.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 27,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the "_on" picture for State1.
        bmp = ToolFile_LoadDRes("MCB_3M3P_on.png")
        ' Same 27 x 41 box as State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -13.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 27,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 12 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        For i = 1 To 3
            ' F symbols at 12, 11 and 10.
            MCB_Symbol_F(obj, bildoffX)
            ' Ends at 9, one pitch past the last symbol.
            bildoffX -= 1
        Next
        ' 9 + 1 = 10. With +2 (three symbols minus one), the line runs from 9.75 to 11.75.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 2 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' Three modules with one N and three F symbols. It uses the 3M4P images, which it shares with
    ''' the 3M4P method, and its line spans four symbols.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB3M3PN(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_3M4P_off.png")
        ' Image or centred rectangle at -13.5/-20.5, depending on whether the load returned an
        ' object.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -13.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 27,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Overwrites bmp for the State1 entry.
        bmp = ToolFile_LoadDRes("MCB_3M4P_on.png")
        ' Geometry identical to State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -13.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 27,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 12 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        MCB_Symbol_N(obj, bildoffX)
        ' N sits at 12, so the first F goes to 11.
        bildoffX -= 1
        For i = 1 To 3
            ' F symbols at 11, 10 and 9.
            MCB_Symbol_F(obj, bildoffX)
            bildoffX -= 1
        Next
        ' 8 + 1 = 9, so the line runs from 8.75 to 11.75 and spans all four symbols.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 3 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' Four F poles in three modules. It shares its images and box with 3M3PN.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB3M4P(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_3M4P_off.png")
        ' Fallback offsets are half of 27 and 41.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -13.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 27,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the State1 picture.
        bmp = ToolFile_LoadDRes("MCB_3M4P_on.png")
        ' Same geometry as State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -13.5),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 27,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 12 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        For i = 1 To 4
            ' F symbols at 12, 11, 10 and 9.
            MCB_Symbol_F(obj, bildoffX)
            ' The final pass leaves bildoffX at 8.
            bildoffX -= 1
        Next
        ' Back to 9, so the line runs from 8.75 to 11.75.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 3 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' A four-module device with one N and three F symbols. The box is 36 wide, and the symbols
    ''' start at 16 + 0.5 = 16.5, continuing the step of 4.5 per module seen in 3, 7.5 and 12.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB4M3PN(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_4M4P_off.png")
        ' -18 is half of the width 36, which centres the fallback rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -18),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 36,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the "_on" picture for State1.
        bmp = ToolFile_LoadDRes("MCB_4M4P_on.png")
        ' Same 36 x 41 box as State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -18),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 36,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 16 + 0.5 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        MCB_Symbol_N(obj, bildoffX)
        ' N sits at 16.5, so the first F starts at 15.5.
        bildoffX -= 1
        For i = 1 To 3
            ' F symbols at 15.5, 14.5 and 13.5.
            MCB_Symbol_F(obj, bildoffX)
            bildoffX -= 1
        Next
        ' 12.5 + 1 = 13.5, so the line runs from 13.25 to 16.25.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 3 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub

    ''' <summary>
    ''' Four F poles in four modules. It shares its images and box with 4M3PN and replaces N with a
    ''' fourth F.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevMCB4M4P(obj As clsObject)

        'Grafikdefinition
        bmp = ToolFile_LoadDRes("MCB_4M4P_off.png")
        ' Centred fallback at -18/-20.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State0,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -18),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 36,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })
        ' Loads the State1 picture into bmp.
        bmp = ToolFile_LoadDRes("MCB_4M4P_on.png")
        ' Geometry identical to State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = mdlDrawInfo.Enum_DrawInfoState.State1,
            .Primitive = If(Not bmp Is Nothing, mdlDrawInfo.Enum_DrawInfoPrimitive.Image, mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                            .X1 = If(Not bmp Is Nothing, 0, -18),
                            .Y1 = If(Not bmp Is Nothing, 0, -20.5),
                            .Width = 36,
                            .Height = 41,
                            .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(Not bmp Is Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)
        })

        'Bildoffset
        Dim bildoffX As Single = 16 + 0.5 'GL-Cooaddinaten: 1 bedeutet Abstand von einer Polszahnteilung
        'Symbole
        For i = 1 To 4
            ' F symbols at 16.5, 15.5, 14.5 and 13.5.
            MCB_Symbol_F(obj, bildoffX)
            ' The final pass leaves bildoffX at 12.5.
            bildoffX -= 1
        Next
        ' Restored to 13.5, so the line runs from 13.25 to 16.25, with +3 for four symbols minus
        ' one.
        bildoffX += 1
        '                                     x,y                       x,y
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                        .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                    New clsDrawInfoXYWHR With {
                                        .X1 = bildoffX - 0.25, .Y1 = -5,
                                        .X2 = bildoffX + 3 - 0.25, .Y2 = -5}
                                        },
                        .StyleColor = New clsStyleColor().WithBlackTransparent,
                        .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)
                        })

    End Sub


End Module
