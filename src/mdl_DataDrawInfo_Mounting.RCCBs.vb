' Three routines build the face of a DIN-rail device by appending a fixed series of clsDrawInfo
' entries to obj.DrawInfo, each holding a primitive, its coordinates and colour, border or text
' styles. All coordinates are local units relative to the device origin, with the body spanning y
' from -20 to 20 and each pole 10 units wide. Every entry is tagged either Always or with one
' specific state, so a single list holds the shapes for every state the device can show. The
' shared helpers SetDrawInfo_Mounting_ScrewCompact, SetDrawInfo_Mounting_LeverBaseOffDIN and
' SetDrawInfo_Mounting_LeverBaseOnDIN add their own entries at the offsets passed in. Entries are
' appended in call order, so their order in DrawInfo matches the order of the statements.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Builds a two-pole body 20 units wide (x -10 to 10) and 40 tall (y -20 to 20). The back is
    ''' two 10-high strips at the top and bottom, and the front is the 20x20 block between them. A
    ''' vertical line at x=0 splits the poles, each 10 wide, and the AllActiv rectangle covers the
    ''' whole outline. Because each pole's centre lies at x=-5 or x=5, every per-pole part below
    ''' uses those two x values.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevRCCB2M(ByVal obj As clsObject)
        'X, Y bei einem Pol 0,0


        'Back
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 10}, New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .Width = 20, .Height = 10}}, .StyleColor = New clsStyleColor(Color.Transparent, CCRCCB_Back), .StyleShape = New clsStyleShape})
        'Front
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}}, .StyleColor = New clsStyleColor(Color.Transparent, CCRCCB_Front), .StyleShape = New clsStyleShape})
        'Lines
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .X2 = 10, .Y2 = 10}, New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -20, .X2 = 0, .Y2 = 20}}, .StyleColor = New clsStyleColor(CCRCCB_Lines, Color.Transparent), .StyleShape = New clsStyleShape})
        'AllActiv
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 40}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15)
        ' The screw y values of -15 and 15 are the vertical midpoints of the top back strip (-20
        ' to -10) and the bottom strip (10 to 20). Each pole therefore gets one screw above and
        ' one below the front block.
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 15)
        ' This is the right-hand pole's upper screw, mirroring the left pole at x=5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15)
        'LeverBaseOffDIN
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -5, 2, CCRCCB_Lever)
        ' Off-DIN lever bases sit at y=2, one per pole centre, and use the same lever colour as
        ' the bars added further down.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 5, 2, CCRCCB_Lever)
        'LeverBaseOnDin
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -5, 6, CCRCCB_Lever)
        ' On-DIN lever bases sit 4 units lower than the off-DIN ones, at y=6, again once per pole.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 5, 6, CCRCCB_Lever)
        'Lever
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 5, .Width = 19, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 6.5, .Width = 19, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 8, .Width = 19, .Height = 1.5}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_Lever), .StyleShape = New clsStyleShape})
        ' Both lever states use three stacked 1.5-high bars, 19 wide from -9.5 to 9.5, which
        ' leaves half a unit inside each body edge. In State0 the bars span y 5 to 9.5, while in
        ' State1 they span -1.5 to 3. This shifts the lever 6.5 units up, so only one of the two
        ' sets is meant to appear at a time.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = -1.5, .Width = 19, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 0, .Width = 19, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 1.5, .Width = 19, .Height = 1.5}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_Lever), .StyleShape = New clsStyleShape})
        'ID
        'Always
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 4.5}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_ID), .StyleShape = New clsStyleShape})
        'TestButton
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .Width = 5, .Height = 3}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_TestButton), .StyleShape = New clsStyleShape})
        ' The earlier members of a VB object initializer can be read later in the same
        ' initializer, so .StyleColor and .StyleText here pass this entry's own style objects into
        ' clsGLText. The text origin x=-5 equals the test button's centre (-7.5 + 5/2). Its y
        ' value of -3.35 is 0.15 below the button's centre of -3.5 (-5 + 3/2). The rounded button
        ' itself sits just below the ID strip, which ends at y=-5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -3.35}}, .StyleColor = New clsStyleColor(CCRCCB_TestButtonText, Color.Transparent), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt18, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("T", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
    End Sub

    ''' <summary>
    ''' Builds the four-pole variant with the same layout as the two-pole routine, stretched to 40
    ''' wide (x -20 to 20). The origin is the centre of the body rather than a pole centre. Three
    ''' vertical lines at x=-10, 0 and 10 divide it into four 10-wide poles, whose centres are -15,
    ''' -5, 5 and 15.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevRCCB4M(ByVal obj As clsObject)
        'X, Y bei einem Pol 0,0


        'Back
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 10}, New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .Width = 40, .Height = 10}}, .StyleColor = New clsStyleColor(Color.Transparent, CCRCCB_Back), .StyleShape = New clsStyleShape})
        'Front
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 20}}, .StyleColor = New clsStyleColor(Color.Transparent, CCRCCB_Front), .StyleShape = New clsStyleShape})
        'Lines
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .X2 = 20, .Y2 = 10}, New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .X2 = -10, .Y2 = 20}, New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -20, .X2 = 0, .Y2 = 20}, New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -20, .X2 = 10, .Y2 = 20}}, .StyleColor = New clsStyleColor(CCRCCB_Lines, Color.Transparent), .StyleShape = New clsStyleShape})
        'AllActiv
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 40}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -15, -15)
        ' There are two screws per pole, at y=-15 and y=15, repeated for each of the four pole
        ' centres, giving eight screws in all.
        SetDrawInfo_Mounting_ScrewCompact(obj, -15, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 15)
        ' The two pole centres right of the origin start here, at x=5 and then x=15.
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 15, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 15, 15)
        'LeverBaseOffDIN
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -15, 2, CCRCCB_Lever)
        ' There is one off-DIN lever base per pole at y=2, matching the per-pole placement of the
        ' two-pole routine.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -5, 2, CCRCCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 5, 2, CCRCCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 15, 2, CCRCCB_Lever)
        'LeverBaseOnDin
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -15, 6, CCRCCB_Lever)
        ' There is one on-DIN lever base per pole at y=6.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -5, 6, CCRCCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 5, 6, CCRCCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 15, 6, CCRCCB_Lever)
        'Lever
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 5, .Width = 39, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 6.5, .Width = 39, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 8, .Width = 39, .Height = 1.5}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_Lever), .StyleShape = New clsStyleShape})
        ' The lever bars span x -19.5 to 19.5, a width of 39, keeping the half-unit inset of the
        ' two-pole bars. They use the same y ranges: State0 from 5 to 9.5 and State1 from -1.5 to
        ' 3.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = -1.5, .Width = 39, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 0, .Width = 39, .Height = 1.5}, New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 1.5, .Width = 39, .Height = 1.5}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_Lever), .StyleShape = New clsStyleShape})
        'ID
        'Always
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 4.5}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_ID), .StyleShape = New clsStyleShape})
        'TestButton
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17.5, .Y1 = -5, .Width = 5, .Height = 3}}, .StyleColor = New clsStyleColor(Color.Black, CCRCCB_TestButton), .StyleShape = New clsStyleShape})
        ' The test button is at x -17.5 to -12.5, so it lies over the leftmost pole. Its "T" is
        ' placed at that button's centre, x=-15, with the same -3.35 vertical offset as the
        ' two-pole routine.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -3.35}}, .StyleColor = New clsStyleColor(CCRCCB_TestButtonText, Color.Transparent), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt18, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("T", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
    End Sub

    ''' <summary>
    ''' Builds a single-pole device 10 units wide (x -5 to 5) that distinguishes three states rather
    ''' than two. With only one pole there is no vertical divider, just the horizontal line at y=10,
    ''' and the screws are centred at x=0. The fuse graphic, lever and bracket line each change with
    ''' the state. State0 draws three grey shapes, State2 draws a dashed grey body with a red
    ''' insert, and State1 adds no fuse graphic here at all.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevFuseSDisc1M(ByVal obj As clsObject)
        'X, Y bei einem Pol 0,0


        'Back
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10}, New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}}, .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Back), .StyleShape = New clsStyleShape})
        'Front
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}}, .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Front), .StyleShape = New clsStyleShape})
        'Lines
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10}}, .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent), .StyleShape = New clsStyleShape})
        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15)
        ' The bottom screw sits at the midpoint of the lower back strip, mirroring the top screw
        ' at y=-15.
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15)
        'FuseGraphics
        'Grey1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4.5, .Width = 8, .Height = 5}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey1), .StyleShape = New clsStyleShape})
        'Grey2
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2, .Width = 5, .Height = 2.5}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey2), .StyleShape = New clsStyleShape})
        'Grey3
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Ellipse, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2, .RadiusX = 2.5, .RadiusY = 2}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey3), .StyleShape = New clsStyleShape})

        ' The damaged fuse is drawn in State2 as a 4x10.5 rectangle (x -2 to 2, y -2 to 8.5) with
        ' a 1 px dashed border. The red rectangle added next lies inside it at y 1 to 5.5 and is
        ' drawn with no border.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2, .Width = 4, .Height = 10.5}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedGrey), .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})
        'Red
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 1, .Width = 4, .Height = 4.5}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedRed), .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})
        'Lever
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0.5, .Width = 10, .Height = 1}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever), .StyleShape = New clsStyleShape})
        ' The State0 lever is a 1-high bar at y 0.5 to 1.5. In State1 it moves up to a 2-high bar
        ' at y -4.5 to -2.5, overlapping the band where the State0 grey fuse shapes sit.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -4.5, .Width = 10, .Height = 2}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever), .StyleShape = New clsStyleShape})
        ' State2 repeats the State1 lever geometry exactly, so the lever stands in the same
        ' position in both of these states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -4.5, .Width = 10, .Height = 2}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever), .StyleShape = New clsStyleShape})
        'State
        'Zustand0
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 7}, New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 7}, New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 9}, New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 9}, New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 7}, New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 7}}, .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent), .StyleShape = New clsStyleShape})
        ' Each strip runs through six points, forming a bracket from x=-5 to 5 whose bottom edge
        ' stays at y=9. In State0 the ends are at y=7, a 2-unit rise. Here in State1 they start at
        ' y=3.5, so the sides are 5.5 high.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.5}, New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 3.5}, New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 9}, New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 9}, New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 3.5}, New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 3.5}}, .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent), .StyleShape = New clsStyleShape})
        ' State2 uses the same bracket as State1. Unlike the RCCB routines, this routine adds the
        ' ID strip and the AllActiv outline after all the state entries, so both follow them in
        ' DrawInfo.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.5}, New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 3.5}, New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 9}, New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 9}, New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 3.5}, New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 3.5}}, .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent), .StyleShape = New clsStyleShape})
        'ID
        'Always
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}}, .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_ID), .StyleShape = New clsStyleShape})
        'AllActiv
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape})
    End Sub

End Module
