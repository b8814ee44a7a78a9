' Builds the 2D drawing for two wall-mounted relay symbols by appending clsDrawInfo entries to the
' DrawInfo list of the clsObject passed in. Both methods first load a bitmap into bmp and add an
' Always entry that shows that bitmap centred. When the load yields Nothing, that entry is a plain
' rectangle of the same size instead. They then add Always line overlays that leave short gaps,
' plus per-state pairs of a Line entry and a Rectangle entry that fill those gaps with differing
' geometry and colours. The methods only append, so calling one twice on the same object
' duplicates its entries, and bmp keeps whatever the last method loaded.
Partial Module mdl_DataDrawInfo_Mounting2D

#Region "Mounting General"
    ''' <summary>
    ''' Produces four states from two independent choices. The lever lines of State0 and State3
    ''' share one shape and those of State1 and State2 share another. The actuator fill is
    ''' White/CCGold for State1 and State3 but transparent black for State0 and State2.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevRelay1P2St2(obj As clsObject)
        ' bmp is assigned here, not declared, and the If checks in the base entry below read
        ' whatever this load returned. A Nothing result turns the base into a Rectangle with no
        ' GL_Image, placed at (-14, -16) with size 28 by 32 so it spans -14 to 14 in X and -16 to
        ' 16 in Y, centred like the image.
        bmp = ToolFile_LoadDRes("WallRelay1P2St2.png")

        'https://www.fujielectric.com/products/electromechanical/Ft/contents/pdf_data/SS-M.pdf
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -14), .Y1 = If(bmp IsNot Nothing, 0, -16), .Width = 28, .Height = 32, .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) 'Apply image to DrawInfo - requires an image be present
        })


        ' Fixed overlay segments drawn in every state. The rail at Y 6.5 stops at X 0 and resumes
        ' at X +1, and the rail at Y 8 stops at -1.5 and resumes at +1.5. The state entries below
        ' supply those gaps, so moving an endpoint here means moving the matching state
        ' coordinates too. The last five segments form a small bracket from X -1.5 to -0.5 whose
        ' two diagonals meet at (-1.5, 8).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 9, .X2 = -10, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 6.5, .X2 = 0, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = +1, .Y1 = 6.5, .X2 = 10, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = 6.5, .X2 = 10, .Y2 = 9},
                      New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 9, .X2 = -2, .Y2 = 8},
                      New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 8, .X2 = -1.5, .Y2 = 8},
                      New clsDrawInfoXYWHR With {.X1 = +1.5, .Y1 = 8, .X2 = +2, .Y2 = 8},
                      New clsDrawInfoXYWHR With {.X1 = +2, .Y1 = 8, .X2 = +2, .Y2 = 9},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 7.5, .X2 = -0.5, .Y2 = 7.5},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 7.5, .X2 = -1.5, .Y2 = 8.5},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 8.5, .X2 = -0.5, .Y2 = 8.5},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 8, .X2 = -0.5, .Y2 = 7.5},
                      New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 8, .X2 = -0.5, .Y2 = 8.5}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' State0 bridges the rail gap with one sloped segment from (0, 6.5) to (1, 6), so its far
        ' end sits 0.5 off the rail rather than rejoining it. State3 repeats exactly this
        ' geometry.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0, .Y1 = 6.5, .X2 = 1, .Y2 = 6}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' Reading X1, Y1 as a corner, as the fallback base rectangle does, the actuator spans X
        ' -0.5 to 1.5 and Y 7.5 to 8.5. Its right edge therefore meets the rail segment starting
        ' at X +1.5, and its left part overlaps the bracket edge at X -0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 7.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' State1 uses two segments, (0, 6.5) to (1, 6.25) and then back to (1, 6.5), which closes
        ' the gap at X 1 that the single State0 segment leaves open. State2 uses the same pair.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0, .Y1 = 6.5, .X2 = 1, .Y2 = 6.25},
                      New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 6.25, .X2 = 1, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' Same rectangle as State0 but with the White/CCGold colour pair; this fill is the only
        ' thing that separates State1 from State2, since both draw identical lever lines.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 7.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, CCGold),
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' Copy of the State1 lever geometry; only the actuator colour below sets State2 apart.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0, .Y1 = 6.5, .X2 = 1, .Y2 = 6.25},
                      New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 6.25, .X2 = 1, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' State2 keeps the actuator transparent black, as State0 does.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 7.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' Lever shape matches State0, but the gold actuator below pairs it the way State1 is
        ' filled, giving the fourth combination.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State3,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0, .Y1 = 6.5, .X2 = 1, .Y2 = 6}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' Gold fill as in State1, completing the two-by-two set of lever shape and fill colour
        ' across State0 to State3.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State3,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 7.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, CCGold),
            .StyleShape = New clsStyleShape
        }) 'Actuator

    End Sub

    ''' <summary>
    ''' Same build pattern as the first method, extended to eight states with two lever lines near X
    ''' -6 and X -2 and one actuator near X 5. Line geometry comes in four variants, shared by
    ''' States 0 and 7, 1 and 2, 3 and 4, and 5 and 6. Odd states get the White/CCGold actuator and
    ''' even states the white-transparent one.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevRelay2P4St1(obj As clsObject)
        ' Overwrites the bmp left by the first method. The fallback base here is 20 by 28 at (-10,
        ' -14), spanning -10 to 10 in X and -14 to 14 in Y.
        bmp = ToolFile_LoadDRes("WallRelay2P4St1.png")

        'https://www.littelfuse.com/~/media/electronics/datasheets/power_control/littelfuse_tyco_relays_rt_ii_datasheet.pdf.pdf
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -10), .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 20, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape,
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) 'Apply image to DrawInfo - requires an image be present
        })

        ' Always overlays in white-transparent, unlike the black ones of the first method. The
        ' verticals at X -6 and X -2 each break between Y 6.5 and 5.5, the gaps the state lines
        ' close, while the one at X +2 runs unbroken from 7 to 5. The horizontal at Y 5 joins all
        ' four verticals, and the last five segments form the bracket from X 4 to 5 beside the
        ' actuator.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 7, .X2 = -6, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 5.5, .X2 = -6, .Y2 = 5},
                      New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 7, .X2 = -2, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 5.5, .X2 = -2, .Y2 = 5},
                      New clsDrawInfoXYWHR With {.X1 = +2, .Y1 = 7, .X2 = +2, .Y2 = 5},
                      New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 7, .X2 = 6, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 5.5, .X2 = 6, .Y2 = 5},
                      New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 5, .X2 = 6, .Y2 = 5},
                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 5.5, .X2 = 5, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 5.5, .X2 = 4, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6.5, .X2 = 5, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6, .X2 = 5, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6, .X2 = 5, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' State0 closes both gaps with plain diagonals starting at X -6.5 and X -2.5 and ending on
        ' the verticals at Y 5.5; State7 draws the same two.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' Actuator spans X 5 to 7 and Y 5.5 to 6.5, so its left edge sits on the open side of the
        ' bracket, where its top and bottom segments end at X 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' State1 moves both diagonal starts in to X -6.25 and -2.25 and adds a short horizontal
        ' from each start back to its vertical at Y 6.5; State2 repeats this shape.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' Odd states take the gold fill; because State2 shares these lines, the fill alone tells
        ' State1 and State2 apart.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, CCGold),
            .StyleShape = New clsStyleShape
        }) 'Actuator

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' State3 changes only the left lever to the -6.25 form with its horizontal, keeping the
        ' right lever as the plain diagonal from -2.5; State4 matches it.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State3,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State3,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, CCGold),
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' Same lines as State3, paired with the even-state transparent actuator below.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State4,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 6.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State4,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' State5 swaps the State3 arrangement: the left lever is the plain -6.5 diagonal and the
        ' right lever takes the -2.25 form with its horizontal; State6 matches it.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State5,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State5,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, CCGold),
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' Copy of the State5 lines, paired with the transparent actuator.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State6,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 6.5, .X2 = -2, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State6,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Actuator

        ' State7 returns to the State0 lever shape, so the gold actuator below is what
        ' distinguishes it from State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State7,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6.5, .X2 = -2, .Y2 = 5.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent,
            .StyleShape = New clsStyleShape
        }) 'Spacers

        ' Each of the eight Rectangle entries in this method carries its own copy of X1 5 and Y1
        ' 5.5, so moving the actuator means editing all of them.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State7,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = +5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, CCGold),
            .StyleShape = New clsStyleShape
        }) 'Actuator

    End Sub

#End Region

End Module
