Partial Module mdl_DataDrawInfo_Mounting


    ' ===== CCTimer =====
    Public Sub SetDrawInfo_Mounting_DINDevTimerOnDelay1Mt1(ByVal obj As clsObject)

        'Allgemein ----------------------------------------------------------------------
        'Hintergrund
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Back),
                                                 .StyleShape = New clsStyleShape()})

        '----------------------------------------------------------------------------------
        'Vereinfachung, vorderes Bedienelement
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Front),
                                                 .StyleShape = New clsStyleShape()})

        '----------------------------------------------------------------------------------
        'DIN-Schiene
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                                 .StyleColor = New clsStyleColor(CCTimer_Lines, Color.Transparent),
                                                 .StyleShape = New clsStyleShape()})
        'Klickbereich
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        '---------------------------------------------------------------------------------------------------------------------------------
        'Befestigungsschrauben
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        ' Screws at X ±2.5 stay 2.5 units inside the body edges at X ±5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        ' The only screw off the Y ±18 rows. At Y 13 it lies between the rail lines at Y 10 and Y
        ' 15, so the lower back section carries three screws and the upper one two.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)
        ' The upper pair mirrors the lower outer pair at Y -18, inside the upper back section (-20
        ' to -10).
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        ' Last of the five screw calls. Every screw position lies inside the Klickbereich
        ' rectangle, which spans X -5 to 5 and Y -20 to 20 (Y1 -20 plus Height 40). Here Y -18 is
        ' 2 units from the outer edge at -20 and 3 from the rail line at -15. The lower pair at Y
        ' 18 has the same spacing: 2 from the edge at 20 and 3 from the line at 15. These calls
        ' come after the click-area entry and before the first LED entry, so anything the helper
        ' adds to obj lands between them in that order.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)


        '7.2 Led
        'LED
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                                                                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})
        ' Upper LED (Y -4 to -3) is red in State1. The two LEDs need separate entries here because
        ' one clsDrawInfo carries a single StyleColor for all of its rectangles, and the LEDs
        ' differ in colour.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed),
                                     .StyleShape = New clsStyleShape()})
        ' The lower LED stays dark in State1. It is listed again so that State1 holds both LEDs on
        ' its own, as the single State0 entry does.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})

        ' State2 swaps the LEDs against State1: upper dark, lower green.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})
        ' Lower LED spans Y -1.5 to -0.5, beside the "On" label.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen),
                                     .StyleShape = New clsStyleShape()})

        '---------------------------------------------------------------------------------------------------------------------------------
        'Beschriftung
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                               .GL_Text = New clsGLText("Delay", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' Y -1 is the vertical centre of the lower LED (-1.5 + 1/2). Likewise, the "Delay" label
        ' at Y -3.5 centres on the upper LED (-4 + 1/2). X -1.5 with the Left_Middle anchor leaves
        ' a 0.5 gap after the LED's right edge at -4 + 2 = -2. Moving an LED means moving its
        ' label by the same amount.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                               .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})


        ' Module text at X 0, Y 9 sits on the body's midline, one unit above the rail line at Y 10
        ' and inside the front panel (-10 to 10). This text is the only item that differs between
        ' the Mt1 and Mt2 subs.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Text,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                 .GL_Text = New clsGLText("Mod.OnD1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        '----------------------------------------------------------------------------------------------------------


        'ID Beschriftung--- ----------------------------------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCTimer_ID),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Body, rail lines, screws, LEDs and labels equal SetDrawInfo_Mounting_DINDevTimerOnDelay1Mt1;
    ''' only the module text "Mod.OnD2" differs. A coordinate change in one has to be copied into
    ''' the other.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerOnDelay1Mt2(ByVal obj As clsObject)

        'Allgemein ----------------------------------------------------------------------
        'Hintergrund
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Back),
                                                 .StyleShape = New clsStyleShape()})

        '----------------------------------------------------------------------------------
        'Vereinfachung, vorderes Bedienelement
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Front),
                                                 .StyleShape = New clsStyleShape()})

        '----------------------------------------------------------------------------------
        'DIN-Schiene
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                                 .StyleColor = New clsStyleColor(CCTimer_Lines, Color.Transparent),
                                                 .StyleShape = New clsStyleShape()})
        'Klickbereich
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        '---------------------------------------------------------------------------------------------------------------------------------
        'Befestigungsschrauben
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        ' Same screw layout as the Mt1 sub, three in the lower back section and two in the upper
        ' one. Keep both in step.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        ' The single screw at Y 13 has no upper twin. A matching screw at (2.5, -13) would fall
        ' between the rail line at Y -15 and the front panel edge at Y -10, but none is placed
        ' there. Y 13 keeps it 3 units from the rail line at 10 and 2 from the line at 15, so it
        ' touches neither line. It shares X 2.5 with the right screw of the Y 18 pair, 5 units
        ' away in Y.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)
        ' Upper left screw. With the lower left one at (-2.5, 18) it forms a pair that is
        ' symmetric about Y 0, the centre of a body spanning Y -20 to 20. Changing one of these Y
        ' values without the other breaks that symmetry. An X beyond ±5 would put the screw
        ' outside the background rectangles, whose X range is -5 to 5 (X1 -5 plus Width 10).
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        ' Upper right screw, the second of the two in the upper back section, which runs from Y
        ' -20 to the front panel at Y -10. The pair at X ±2.5 sits a quarter and three quarters of
        ' the way across the 10-unit width (-5 + 2.5 and -5 + 7.5). After this call the sub moves
        ' on to the LED entries, which occupy X -4 to -2, to the left of the labels that start at
        ' X -1.5.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)


        '7.2 Led
        'LED
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                                                                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})
        ' As in Mt1, the upper LED is red in State1 and needs its own entry because its colour
        ' differs from the lower LED.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed),
                                     .StyleShape = New clsStyleShape()})
        ' The lower LED is repeated dark so State1 draws both LEDs.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})

        ' State2: upper LED dark.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})
        ' State2: lower LED green, the same as in Mt1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen),
                                     .StyleShape = New clsStyleShape()})

        '---------------------------------------------------------------------------------------------------------------------------------
        'Beschriftung
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                               .GL_Text = New clsGLText("Delay", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' Y -1 centres on the lower LED, as in Mt1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                               .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})


        ' "Mod.OnD2" is the only difference from Mt1; its position and style match it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Text,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                 .GL_Text = New clsGLText("Mod.OnD2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        '----------------------------------------------------------------------------------------------------------


        'ID Beschriftung--- ----------------------------------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCTimer_ID),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Same body, rail lines, screws, labels and ID field as the on-delay subs. Only the LED
    ''' colours per state and the module text "Mod.OffD1" differ.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerOffDelay1Mt1(ByVal obj As clsObject)

        'Allgemein ----------------------------------------------------------------------
        'Hintergrund
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Back),
                                                 .StyleShape = New clsStyleShape()})

        '----------------------------------------------------------------------------------
        'Vereinfachung, vorderes Bedienelement
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Front),
                                                 .StyleShape = New clsStyleShape()})

        '----------------------------------------------------------------------------------
        'DIN-Schiene
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                                                              New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                                 .StyleColor = New clsStyleColor(CCTimer_Lines, Color.Transparent),
                                                 .StyleShape = New clsStyleShape()})
        'Klickbereich
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleShape = New clsStyleShape()})

        '---------------------------------------------------------------------------------------------------------------------------------
        'Befestigungsschrauben
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        ' Screw layout identical to the on-delay subs.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        ' Third of five calls, same arguments as in the on-delay subs. The lower back section (Y
        ' 10 to 20) therefore holds screws at (-2.5, 18), (2.5, 18) and (2.5, 13), and the left
        ' column has no screw at Y 13. The rail line at Y 15 lies between the two right-hand
        ' screws: 2 units from Y 13 and 3 from Y 18.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)
        ' The upper pair uses the same X values as the lower pair, so the four outer screws form a
        ' rectangle 5 wide and 36 tall (Y -18 to 18). The fifth screw at (2.5, 13) sits on the
        ' right side of that rectangle. Moving both pairs in Y changes that height, for example Y
        ' -17 and 17 would give 34.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        ' Last screw call of the off-delay sub. Y -18 lies within the upper back rectangle (Y1
        ' -20, Height 10, so -20 to -10). It is clear of the front panel (-10 to 10) and of the ID
        ' field (Y1 -10, Height 4.5, so -10 to -5.5). Everything after this call is LED entries,
        ' labels, module text and the ID field.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)


        '7.2 Led
        'LED
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                                                                  New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})
        ' The off-delay LED sequence differs from the on-delay one. State1 leaves the upper LED
        ' dark and lights only the lower one green; State2 then adds red on the upper LED.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff),
                                     .StyleShape = New clsStyleShape()})
        ' The lower LED turns green already in State1, unlike the on-delay module where it stays
        ' dark.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen),
                                     .StyleShape = New clsStyleShape()})

        ' In the off-delay module State2 lights both LEDs, the upper red and the lower green. The
        ' on-delay module never lights both at once. If the meaning of a state changes, keep this
        ' entry in step with the two State1 entries above.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed),
                                     .StyleShape = New clsStyleShape()})
        ' The lower LED stays green in State2 as well, so it is green in both non-zero states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                     .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen),
                                     .StyleShape = New clsStyleShape()})


        '---------------------------------------------------------------------------------------------------------------------------------
        'Beschriftung
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                               .GL_Text = New clsGLText("Delay", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' Y -1 centres on the lower LED (-1.5 + 1/2), as in the on-delay subs.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1}},
                                               .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                               .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                               .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})


        ' Module text at the same spot as in the on-delay subs (X 0, Y 9), so all three modules
        ' line up when placed side by side.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Text,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                                 .StyleColor = New clsStyleColor().WithBlackTransparent(),
                                                 .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                 .GL_Text = New clsGLText("Mod.OffD1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        '----------------------------------------------------------------------------------------------------------


        'ID Beschriftung--- ----------------------------------------------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                 .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCTimer_ID),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

End Module
