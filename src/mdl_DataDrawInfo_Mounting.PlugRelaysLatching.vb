' Builds the drawing description of two latching relay plug symbols by appending clsDrawInfo
' entries to the passed object's DrawInfo list. The coordinate frame is centred on the origin,
' with the outline spanning x -7.5..7.5 and y -20..20. Entries tagged Always form the fixed
' housing, bands, screws, labels and contact legs, while entries tagged State0 to State3 hold what
' changes per state: a small marker rectangle and the lever line of each contact. Both subs share
' the same housing and body layout and differ in their contact sets and labels, and both rely on
' SetDrawInfo_Mounting_ScrewCompact and the module's CCRelayPlug colour values. Neither sub clears
' DrawInfo first, so calling one twice on the same object appends a second full copy.
Partial Module mdl_DataDrawInfo_Mounting

#Region "CCRelayPlug 1 Change Latch"
  ''' <summary>
  ''' Appends the single-contact variant: housing bands, nine screw positions, three text labels,
  ''' the body with its state marker, one contact whose lever changes with the state, and an ID
  ''' strip above the body. Its only effect is the growth of obj.DrawInfo, so obj and its DrawInfo
  ''' list must already exist, or the first Add throws a NullReferenceException.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting_DINDevRelayPlug1ChangeLatch(obj As clsObject)


    ' The two back-coloured bands cover the ends of the 40-unit height: the first spans y -20..-15
    ' (Y1 -20 plus height 5) and the second y 5..20 (5 plus 15), leaving -15..5 for the front band
    ' added next. A height changed here must be matched there, or the bands overlap or leave a
    ' gap.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -20, .Width = 15, .Height = 5},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .Width = 15, .Height = 15}
      },
      .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Back),
      .StyleShape = New clsStyleShape
    })
    ' The front band runs from y -15 to 5 (Y1 -15 plus height 20), exactly filling the space
    ' between the back bands, and its edges coincide with the divider lines at y -15 and 5.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -15, .Width = 15, .Height = 20}
      },
      .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Front),
      .StyleShape = New clsStyleShape
    })
    ' Horizontal dividers cross the full 15-unit width at the band edges y -15 and 5, and at y 10
    ' and 15, splitting the lower back band into three 5-unit rows. Line entries pass the line
    ' colour first and Transparent second, the reverse of the filled rectangles above.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -15, .X2 = 7.5, .Y2 = -15},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = 7.5, .Y2 = 5},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 10, .X2 = 7.5, .Y2 = 10},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 15, .X2 = 7.5, .Y2 = 15}
      },
      .StyleColor = New clsStyleColor(CCRelayPlug_Lines, Color.Transparent),
      .StyleShape = New clsStyleShape
    })
    ' Outline over the whole footprint, y -20 to 20 (Y1 -20 plus height 40), added after the
    ' filled bands and dividers.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -20, .Width = 15, .Height = 40}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })


    'Rundungen
    SetDrawInfo_Mounting_ScrewCompact(obj, -5, 18)
    ' The rows at y 18 and 13 lie in the lower back band (5..20), and their x offsets -5, 0 and 5
    ' are the same as the three contact legs drawn further down.
    SetDrawInfo_Mounting_ScrewCompact(obj, 0, 18)
    SetDrawInfo_Mounting_ScrewCompact(obj, 5, 18)
    SetDrawInfo_Mounting_ScrewCompact(obj, -5, 13)
    SetDrawInfo_Mounting_ScrewCompact(obj, 0, 13)
    SetDrawInfo_Mounting_ScrewCompact(obj, 5, 13)

    ' This row at y -18 falls inside the upper back band, which spans -20..-15.
    SetDrawInfo_Mounting_ScrewCompact(obj, -5, -18)
    SetDrawInfo_Mounting_ScrewCompact(obj, 0, -18)
    SetDrawInfo_Mounting_ScrewCompact(obj, 5, -18)


    ' Each label sits 1.5 to the right of its screw column: -5 + 1.5 = -3.5, 0 + 1.5 = 1.5, 5 +
    ' 1.5 = 6.5. All three are at y 11, in the row between the dividers at 10 and 15, and apart
    ' from X1 only the text string differs between them.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 11}},
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText().WithDrawNodeStyle2,
      .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
    })
    ' Middle column label at 0 + 1.5 = 1.5.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 11}},
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText().WithDrawNodeStyle2,
      .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
    })
    ' Right column label at 5 + 1.5 = 6.5, whose centre lies 1 unit inside the outline's right
    ' edge at 7.5.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = 11}},
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText().WithDrawNodeStyle2,
      .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
    })


    '-----------------
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.0, .Y1 = -10.0, .Width = 14, .Height = 14.5}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCRelayPlugLatch_Body),
      .StyleShape = New clsStyleShape
    })

    ' The body rectangle above spans x -7..7 and y -10..4.5, which is 0.5 inside the front band at
    ' each side and at the bottom. Here the legs at x -5, 0 and 5 start at y 3.5, and the outer
    ' legs bend onto the rail at y 1. That rail stops at -0.5 and resumes at 0.5, leaving a 1-unit
    ' gap under the middle leg, whose end at (0, 2.5) anchors the state-dependent lever. The first
    ' three segments meet the top (y -7.5) and bottom (y -5.5) edges of the marker rectangle, and
    ' the last three form a small step beside the 2x2 square.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -7.5},
        New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -9, .X2 = 2, .Y2 = -7.5},
        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -5.5, .X2 = 1, .Y2 = -4},
        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.5, .X2 = -5, .Y2 = 1},
        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1, .X2 = -0.5, .Y2 = 1},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 3.5, .X2 = 0, .Y2 = 2.5},
        New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 1, .X2 = 5, .Y2 = 1},
        New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 1, .X2 = 5, .Y2 = 3.5},
      New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -6, .X2 = -2.25, .Y2 = -6},
      New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -6, .X2 = -1.75, .Y2 = -7},
      New clsDrawInfoXYWHR With {.X1 = -1.75, .Y1 = -7, .X2 = -1.5, .Y2 = -7}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })


    ' Fixed square at x -3..-1, y -7.5..-5.5; it ends where the state marker at x -1..3 begins, so
    ' the two share the edge x = -1.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -7.5, .Width = 2, .Height = 2}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })

    ' Four marker entries with identical geometry follow, one per state, differing only in fill:
    ' State0 and State2 use the black-transparent style, and State1 and State3 are filled with
    ' CCGold. The marker spans x -1..3, so its centre x 1 lines up with the short segment at x 1
    ' below it.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State0,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })

    ' Gold-filled State1 marker; its coordinates must stay the same as the other three, or the
    ' marker shifts when the state changes.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State1,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCGold),
      .StyleShape = New clsStyleShape
    })

    ' State2 has the same unfilled look as State0 and differs from it only in lever direction.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State2,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })

    ' State3 is gold like State1, but its lever points left like State0, so fill and lever
    ' direction vary independently across the four states.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State3,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCGold),
      .StyleShape = New clsStyleShape
    })

    ' The lever runs from the middle leg end (0, 2.5) down to (-1, 0.5), past the left rail end at
    ' -0.5; State0 and State3 lean this way.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State0,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = -1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    ' State1 and State2 lean right, ending at (1, 0.5) beyond the right rail start at 0.5.
    ' Combined with the marker fill this gives State0 unfilled and left, State1 gold and right,
    ' State2 unfilled and right, and State3 gold and left.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State1,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    ' Same right lean as State1, paired with the unfilled marker.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State2,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    ' Left lean, like State0. The ID strip added after this spans y -14.5..-10 and rests on the
    ' body's top edge at y -10.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State3,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = -1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    '-----------------
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.0, .Y1 = -14.5, .Width = 14, .Height = 4.5}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCRelayPlugLatch_ID),
      .StyleShape = New clsStyleShape
    })
  End Sub
#End Region

#Region "CCRelayPlug 2 Change Latch"
  ''' <summary>
  ''' Appends the two-contact variant, with the same housing, screws, body, marker and ID strip as
  ''' the single-contact sub, but no text labels and a second contact set 3.5 units above the first.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting_DINDevRelayPlug2ChangeLatch(obj As clsObject)

    ' Same band geometry as the single-contact sub, y -20..-15 and 5..20; housing edits need
    ' repeating in both subs to keep the two symbols the same size.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -20, .Width = 15, .Height = 5},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .Width = 15, .Height = 15}
      },
      .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Back),
      .StyleShape = New clsStyleShape
    })
    ' Front band from y -15 to 5, between the two back bands.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -15, .Width = 15, .Height = 20}
      },
      .StyleColor = New clsStyleColor(Color.Transparent, CCRelayPlug_Front),
      .StyleShape = New clsStyleShape
    })
    ' Same four dividers as the single-contact symbol, at y -15, 5, 10 and 15.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -15, .X2 = 7.5, .Y2 = -15},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5, .X2 = 7.5, .Y2 = 5},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 10, .X2 = 7.5, .Y2 = 10},
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 15, .X2 = 7.5, .Y2 = 15}
      },
      .StyleColor = New clsStyleColor(CCRelayPlug_Lines, Color.Transparent),
      .StyleShape = New clsStyleShape
    })
    ' Full outline, y -20..20, as in the single-contact sub.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -20, .Width = 15, .Height = 40}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })


    'Rundungen
    SetDrawInfo_Mounting_ScrewCompact(obj, -5, 18)
    ' Screw rows match the single-contact sub; unlike there, no text labels follow them.
    SetDrawInfo_Mounting_ScrewCompact(obj, 0, 18)
    SetDrawInfo_Mounting_ScrewCompact(obj, 5, 18)
    SetDrawInfo_Mounting_ScrewCompact(obj, -5, 13)
    SetDrawInfo_Mounting_ScrewCompact(obj, 0, 13)
    SetDrawInfo_Mounting_ScrewCompact(obj, 5, 13)

    SetDrawInfo_Mounting_ScrewCompact(obj, -5, -18)
    SetDrawInfo_Mounting_ScrewCompact(obj, 0, -18)
    SetDrawInfo_Mounting_ScrewCompact(obj, 5, -18)


    '-----------------
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -7.0, .Y1 = -10.0, .Width = 14, .Height = 14.5}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCRelayPlugLatch_Body),
      .StyleShape = New clsStyleShape
    })

    ' After the three marker connectors, the next five segments form an upper contact set that is
    ' the lower set shifted by -3.5: rail at 1 - 3.5 = -2.5, outer legs up to 3.5 - 3.5 = 0, and
    ' middle leg ending at 2.5 - 3.5 = -1. The following five repeat the single-contact set at y
    ' 1, and the last three are the same small step. The upper legs stop at y 0, 1 unit clear of
    ' the lower rail.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -7.5},
        New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -9, .X2 = 2, .Y2 = -7.5},
        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -5.5, .X2 = 1, .Y2 = -4},
        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -5, .Y2 = -2.5},
        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.5, .X2 = -0.5, .Y2 = -2.5},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0, .Y2 = -1},
        New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = -2.5, .X2 = 5, .Y2 = -2.5},
        New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -2.5, .X2 = 5, .Y2 = 0},
        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 3.5, .X2 = -5, .Y2 = 1},
        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1, .X2 = -0.5, .Y2 = 1},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 3.5, .X2 = 0, .Y2 = 2.5},
        New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 1, .X2 = 5, .Y2 = 1},
        New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 1, .X2 = 5, .Y2 = 3.5},
        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -6, .X2 = -2.25, .Y2 = -6},
        New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -6, .X2 = -1.75, .Y2 = -7},
        New clsDrawInfoXYWHR With {.X1 = -1.75, .Y1 = -7, .X2 = -1.5, .Y2 = -7}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })


    ' Same fixed square, sharing the edge x = -1 with the marker.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.Always,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -7.5, .Width = 2, .Height = 2}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })

    ' Marker entries repeat the single-contact sub: State0 and State2 unfilled, State1 and State3
    ' gold.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State0,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })

    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State1,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCGold),
      .StyleShape = New clsStyleShape
    })

    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State2,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleShape = New clsStyleShape
    })

    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State3,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -7.5, .Width = 4, .Height = 2}
      },
      .StyleColor = New clsStyleColor(Color.Black, CCGold),
      .StyleShape = New clsStyleShape
    })

    ' Each state entry here holds two levers, one from each middle leg end, (0, -1) and (0, 2.5),
    ' each dropping 2 units. Both levers of a state point the same way; State0 points both left.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State0,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = -1, .Y2 = -3},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = -1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    ' State1 turns both levers right, to x 1.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State1,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 1, .Y2 = -3},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    ' State2 also points right, paired with the unfilled marker.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State2,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 1, .Y2 = -3},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })

    ' State3 points both levers left, paired with the gold marker.
    obj.DrawInfo.Add(New clsDrawInfo With {
      .State = mdlDrawInfo.Enum_DrawInfoState.State3,
      .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
      .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = -1, .Y2 = -3},
        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = -1, .Y2 = 0.5}
      },
      .StyleColor = New clsStyleColor(),
      .StyleShape = New clsStyleShape
    })


    ' The ID strip spans x -7..7 and y -14.5..-10, resting on the body's top edge at y -10.
    ' Together the body and strip cover -14.5..4.5, 0.5 inside the front band's -15..5.
    obj.DrawInfo.Add(New clsDrawInfo With {
    .State = mdlDrawInfo.Enum_DrawInfoState.Always,
    .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
      New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = -14.5, .Width = 14, .Height = 4.5}
    },
    .StyleColor = New clsStyleColor(Color.Black, CCRelayPlugLatch_ID),
    .StyleShape = New clsStyleShape
  })

  End Sub
#End Region

End Module
