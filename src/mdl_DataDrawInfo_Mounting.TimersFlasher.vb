' Builds vector drawing descriptions for three DIN-rail timer modules by appending clsDrawInfo
' entries to the DrawInfo list of the clsObject passed in; nothing is cleared first, so each call
' adds to whatever the object already holds. All three routines share one body layout in a local
' frame running from -5 to +5 in X and from -20 to +20 in Y. That body has two end panels, a
' central face, three divider lines, an outline, five screws placed through
' SetDrawInfo_Mounting_ScrewCompact and, last, a label band. Entries tagged Always belong to every
' state, while entries tagged State0 to State3 mark the alternative looks of the small LED
' indicators, one set per state value. The routines differ only in how many LED slots they draw,
' which colours each state uses, and their caption texts.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Draws the star-delta timer: the shared body, then three LED slots stacked at Y -4, -1.5 and
    ''' +1, each 2 by 1 units. In each state one slot is coloured (State1 green in the first, State2
    ''' red in the second, State3 green in the third) and the others use the off colour; the three
    ''' row captions and the module tag follow. obj must not be Nothing and must already have a
    ''' DrawInfo list, because the first statement calls Add on it.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerStarDelta1Mt1(ByVal obj As clsObject)

        ' Two end panels in the back colour, from Y -20 to -10 and from Y +10 to +20, each 10 wide
        ' from X -5 to +5. They leave the band from -10 to +10 for the front face added next. Both
        ' rectangles share one entry and one style, so changing the colour changes both.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10}, New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +10, .Width = 10, .Height = 10}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Transparent, CCTimer_Back), .StyleShape = New clsStyleShape()})
        ' Central face from Y -10 to +10 (Y1 -10 plus Height 20). It fills exactly the gap between
        ' the two end panels, so the three rectangles tile the body without overlap.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Transparent, CCTimer_Front), .StyleShape = New clsStyleShape()})
        ' Three horizontal strokes across the full width at Y -15, +10 and +15. The strokes at -15
        ' and +15 sit midway through each end panel, and +10 lies on the seam between the face and
        ' the positive-Y panel. Colours are passed as (CCTimer_Lines, Transparent), the reverse
        ' order of the filled panels, which pass Transparent first.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = +5, .Y2 = -15},
                                                                                                                                                                                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = +5, .Y2 = +10},
                                                                                                                                                                                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +15, .X2 = +5, .Y2 = +15}
                                                                                                                                                                                                                       },
                                         .StyleColor = New clsStyleColor(CCTimer_Lines, System.Drawing.Color.Transparent), .StyleShape = New clsStyleShape()})
        ' Outline of the whole body, X -5 to +5 and Y -20 to +20, styled with
        ' WithBlackTransparent. It comes after the panels and lines in the list.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

        ' Screws sit at X ±2.5 and at Y offsets written as 20 - 2 = 18 and 15 - 2 = 13, so each is
        ' 2 units inside the edge it relates to. The offset +18 is 2 inside the +20 body edge, and
        ' +13 is 2 inside the +15 line. The positive-Y end gets three screws: both columns at 18,
        ' and the right column also at 13.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, +(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, +(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, +(+15 - 2))

        ' Negating the same 18 mirrors the outer pair to Y -18. There is no counterpart to the +13
        ' screw here, so this end has two screws instead of three.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, -(+20 - 2))

        ' LED slots each span X -4 to -2 and are 1 unit high, at rows Y -4 to -3, -1.5 to -0.5 and
        ' +1 to +2, spaced 2.5 apart. In State0 all three rows use the off colour with a black
        ' edge.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                                                                                                                                                                                               New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1},
                                                                                                                                                                                                               New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = +1.0, .Width = 2, .Height = 1}
                                                                                                                                                                                                              },
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape()})
        ' State1 lights only the first row green; the next entry fills the other two rows with the
        ' off colour, so each state draws each row exactly once.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1},
                                                                                                                                                                                                               New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = +1.0, .Width = 2, .Height = 1}
                                                                                                                                                                                                              },
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape()})
        ' State2 turns the first and third rows off, and the following entry paints the middle row
        ' red, the only red in this routine.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                                                                                                                                                                                               New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = +1.0, .Width = 2, .Height = 1}
                                                                                                                                                                                                              },
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedRed), .StyleShape = New clsStyleShape()})
        ' State3 turns the first two rows off, and the next entry lights the third row green.
        ' Adding a state means supplying one entry per row for it; otherwise no entry in this
        ' routine covers that row for that state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State3, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1},
                                                                                                                                                                                                               New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .Width = 2, .Height = 1}
                                                                                                                                                                                                              },
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State3, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = +1.0, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape()})

        ' Row captions start at X -1.5, just right of the LED column that ends at -2. Their Y
        ' values are the row centres: -4 + 0.5 gives -3.5, -1.5 + 0.5 gives -1.0, and +1 + 0.5
        ' gives +1.5, which is why Left_Middle positioning is used. Inside this initializer,
        ' .StyleColor and .StyleText refer to the members already set on the new clsDrawInfo, so
        ' the text object gets the same styles.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("Star", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' Second caption, centred on the middle LED row at -1.0; it is tagged Always, so the text
        ' stays in every state while only the LED fills change.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1.0}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("Transition", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = +1.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("Delta", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' Module tag centred at (0, 9), just inside the face, whose edge is at +10. It uses a
        ' 10-point font with the second of its three Boolean flags set to True, unlike the
        ' 12-point captions, where all three flags are False.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("Mod.SD1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        ' Label band across the face from Y -10 to -5.5 (Y1 -10 plus Height 4.5), black-edged and
        ' filled with CCTimer_ID. It ends 1.5 units before the first LED row at Y -4 and is the
        ' last entry appended.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_ID), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Uses the same body, screws and label band as the star-delta routine, but only one LED slot
    ''' (X -4 to -2, Y -4 to -3) and one caption. The slot is off in State0 and green in both State1
    ''' and State2, so those two states look the same. No entry is tagged State3 here, so no slot is
    ''' drawn for that state.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerFlasherOn1Mt1(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10}, New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +10, .Width = 10, .Height = 10}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Transparent, CCTimer_Back), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Transparent, CCTimer_Front), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = +5, .Y2 = -15},
                                                                                                                                                                                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = +5, .Y2 = +10},
                                                                                                                                                                                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +15, .X2 = +5, .Y2 = +15}
                                                                                                                                                                                                                       },
                                         .StyleColor = New clsStyleColor(CCTimer_Lines, System.Drawing.Color.Transparent), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

        ' Same screw pattern as the star-delta body: three at Y +18 and +13, and two at Y -18.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, +(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, +(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, +(+15 - 2))

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, -(+20 - 2))

        ' Each state entry repeats the same rectangle, so moving the slot means editing all three
        ' entries together.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape()})
        ' Caption at Y -3.5, the centre of the LED slot, starting at X -1.5, just right of the
        ' slot's edge at -2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' Module tag at (0, 9); this text is the only difference from the routine below.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("Mod.OnFl1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        ' Label band from Y -10 to -5.5, appended last as in the other routines.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_ID), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Builds the same drawing as the flasher-on routine entry for entry, with identical geometry,
    ''' state colours and the "On" caption; only the module tag text differs. A change to the shared
    ''' body has to be repeated in all three routines, because each lists its entries inline and
    ''' shares only the screw placement through a helper.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevTimerFlasherOff1Mt1(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10}, New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +10, .Width = 10, .Height = 10}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Transparent, CCTimer_Back), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Transparent, CCTimer_Front), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = +5, .Y2 = -15},
                                                                                                                                                                                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = +5, .Y2 = +10},
                                                                                                                                                                                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = +15, .X2 = +5, .Y2 = +15}
                                                                                                                                                                                                                       },
                                         .StyleColor = New clsStyleColor(CCTimer_Lines, System.Drawing.Color.Transparent), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, +(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, +(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, +(+15 - 2))

        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -(+20 - 2))
        SetDrawInfo_Mounting_ScrewCompact(obj, +2.5, -(+20 - 2))

        ' Single LED slot: off in State0, green in State1 and State2, and no State3 entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State0, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedOff), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State1, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.State2, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -4, .Width = 2, .Height = 1}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_LedGreen), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -3.5}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
        ' The module tag text is the only element that sets this routine apart from the flasher-on
        ' one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 9}},
                                         .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                         .GL_Text = New clsGLText("Mod.OffFl1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        ' Same label band as in the other two routines.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = mdlDrawInfo.Enum_DrawInfoState.Always, .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                                         .StyleColor = New clsStyleColor(System.Drawing.Color.Black, CCTimer_ID), .StyleShape = New clsStyleShape()})

    End Sub

End Module
