' Builds the drawing lists for DIN-rail timer modules. Each public Sub takes a clsObject and
' appends clsDrawInfo entries to its DrawInfo list, and adds screws through
' SetDrawInfo_Mounting_ScrewCompact. All three Subs use one 10 by 40 footprint centred on the
' origin: end bands from Y -20 to -10 and 10 to 20, a front face from -10 to 10, an ID band at the
' top of the front and a caption at Y 9. Entries tagged Always carry no state, while LED
' rectangles are tagged State0 to State3, so the same box gets a different colour for each state.
' Nothing is removed from DrawInfo first, so calling a Sub twice on one object appends a second
' full set of entries.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Adds the on/off delay timer with two LEDs and the caption Mod.OnOffD1. The order of the Add
    ''' calls fixes the order of entries in obj.DrawInfo: back, front, lines, the full footprint
    ''' rectangle, screws, state LEDs, texts and, last, the ID band. The back entry holds two 10 by
    ''' 10 rectangles, Y -20 to -10 and Y 10 to 20. The front entry fills the gap between them, from
    ''' -10 to 10. Filled parts pass Color.Transparent as the first clsStyleColor argument, while
    ''' the line entry passes its colour first and Transparent second.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerOnOffDelay1Mt1(obj As clsObject)

        'Back
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                                    .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Back), .StyleShape = New clsStyleShape})

        'Front
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                    .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Front), .StyleShape = New clsStyleShape})

        'Lines
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                    .StyleColor = New clsStyleColor(CCTimer_Lines, Color.Transparent), .StyleShape = New clsStyleShape})

        'special - make space
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleShape = New clsStyleShape})

        'screws compact
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        ' The bottom screws sit 2.5 either side of the centre line. The pair at Y 18 falls between
        ' the line at 15 and the lower edge at 20. The third, at (2.5, 13), sits between the lines
        ' at 10 and 15. Every call passes the same obj, so the helper works on the DrawInfo list
        ' these entries are added to.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)
        ' The top pair at Y -18 mirrors the bottom pair, lying between the upper edge at -20 and
        ' the line at -15. The (2.5, 13) screw has no counterpart at the top, so the top band gets
        ' two screws and the bottom band three.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)

        'Leds
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' State1 shows the upper LED (Y -4 to -3) in red. The State0 entry before it packs both
        ' LED rectangles into one XYWHR list, so State0 shows both boxes in the off colour with a
        ' single entry. Every other state uses one rectangle per entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed), .StyleShape = New clsStyleShape})

        ' The lower LED (Y -1.5 to -0.5) gets its own State1 entry in the off colour. This way,
        ' State1 still has a rectangle at both LED positions: red on top, off below.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' State2 reverses the State1 picture. The upper LED is drawn in the off colour here, and
        ' the next entry turns the lower one green.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' This is the green lower LED for State2. Like every LED here, it is a 2 by 1 box starting
        ' at X -4, so its left edge sits 1 inside the front's left edge at -5 and its right edge
        ' ends at -2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape})

        ' State3 pairs red on top with green below, the only state in which both LEDs use lit
        ' colours. As with State1 and State2, it takes two single-rectangle entries.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed), .StyleShape = New clsStyleShape})

        ' This is the last LED entry. The text entries that follow are placed against the LED
        ' boxes. The labels are anchored at X -1.5 with Left_Middle, which leaves a 0.5 gap after
        ' an LED ending at X -2. Delay sits at Y -3.5, the vertical middle of the upper LED (-4 +
        ' 1 / 2). On sits at Y -1, the middle of the lower LED (-1.5 + 0.5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape})

        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("Delay", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})

        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("Mod.OnOffD1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'ID black border
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_ID), .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' Builds the same picture as SetDrawInfo_Mounting_DINDevTimerOnOffDelay1Mt1, entry for entry,
    ''' except that the caption is Mod.OnOffD2. Any change to a shape, colour or position in one of
    ''' these two Subs has to be repeated in the other to keep the variants alike. The fourth entry,
    ''' the WithBlackTransparent rectangle at (-5, -20) of 10 by 40, covers exactly the union of the
    ''' back and front rectangles, -20 to 20 in Y and -5 to 5 in X.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerOnOffDelay1Mt2(obj As clsObject)

        'Back
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                                    .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Back), .StyleShape = New clsStyleShape})

        'Front
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                    .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Front), .StyleShape = New clsStyleShape})

        'Lines
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                    .StyleColor = New clsStyleColor(CCTimer_Lines, Color.Transparent), .StyleShape = New clsStyleShape})

        'special - make space
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleShape = New clsStyleShape})

        'screws compact
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        ' These are the same five screw positions as in the Mt1 variant: (-2.5, 18), (2.5, 18),
        ' (2.5, 13), (-2.5, -18) and (2.5, -18). All of them lie inside the back bands and none
        ' lies on the front face between Y -10 and 10.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)

        'Leds
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' Per-state LED colours, listed as upper (Y -4) then lower (Y -1.5), are: State0 off/off,
        ' State1 red/off, State2 off/green, State3 red/green. The upper LED is red in State1 and
        ' State3, and the lower one is green in State2 and State3.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed), .StyleShape = New clsStyleShape})

        ' Without this off-coloured entry, State1 would have no rectangle at the lower LED
        ' position. The other states each cover both positions.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' The upper LED returns to the off colour in State2. It uses the same coordinates as its
        ' State1 red entry, so the two entries differ only in state and fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' The lower LED turns green for State2. It is the first entry in this Sub that uses
        ' CCTimer_LedGreen.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape})

        ' No other entries are tagged State3, so this pair holds the only LED shapes for that
        ' state. Removing either one would leave that LED position without a box in State3.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedRed), .StyleShape = New clsStyleShape})

        ' The ID band added after the texts spans Y -10 to -5.5, a height of 4.5. It stops 1.5
        ' above the top of the upper LED at -4, so the band and the LEDs do not overlap.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape})

        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("Delay", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})

        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("Mod.OnOffD2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'ID black border
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_ID), .StyleShape = New clsStyleShape})

    End Sub

    ''' <summary>
    ''' Builds the pulse-on relay variant. It keeps the same back, front, lines, footprint
    ''' rectangle, screws and ID band as the delay timers. It differs in having one LED at (-4, -4),
    ''' only the On label beside it at Y -3.5, and the caption Mod.OnPul1. No entry is tagged
    ''' State3, and the second LED position at Y -1.5 is never drawn.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerPulseOnRelay1Mt1(obj As clsObject)

        'Back
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                                    .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Back), .StyleShape = New clsStyleShape})

        'Front
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                    .StyleColor = New clsStyleColor(Color.Transparent, CCTimer_Front), .StyleShape = New clsStyleShape})

        'Lines
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
                                    .StyleColor = New clsStyleColor(CCTimer_Lines, Color.Transparent), .StyleShape = New clsStyleShape})

        'special - make space
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleShape = New clsStyleShape})

        'screws compact
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        ' The screw layout is the same as in the two delay variants: two screws at Y 18, one at
        ' (2.5, 13) and two at Y -18.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)

        'Leds
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        ' State1 shows the single LED in green, whereas the delay timers show their upper LED in
        ' red for State1. Here State0 holds one rectangle only, unlike the two-rectangle State0
        ' entry of the delay timers.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape})

        ' State2 draws the LED in the off colour again, so State0 and State2 look the same in this
        ' picture. Only State1 lights it. The LED box stays at X -4 to -2, Y -4 to -3, which keeps
        ' the On label at X -1.5, Y -3.5 beside its middle.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape})

        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})

        'Text
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                    .StyleColor = (New clsStyleColor).WithBlackTransparent, .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                  .GL_Text = New clsGLText("Mod.OnPul1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'ID black border
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                    .StyleColor = New clsStyleColor(Color.Black, CCTimer_ID), .StyleShape = New clsStyleShape})

    End Sub

End Module
