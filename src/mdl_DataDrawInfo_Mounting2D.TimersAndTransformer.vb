' Fills the DrawInfo list of a clsObject with drawing records for DIN-rail timer modules, a
' single-phase AC transformer and two access rails in the 2D mounting view. Each method appends
' clsDrawInfo entries in a fixed order: first one image entry per numbered state, each loaded
' through ToolFile_LoadDRes into bmp, then text, line, rectangle or circle entries tagged Always.
' When a resource does not load, that entry becomes a rectangle of the same size, shifted by minus
' half its width and height so that it stays centred like the Center_Middle image. The methods
' only append and never clear the list, so calling one twice on the same object leaves duplicate
' entries. bmp is not declared in these methods, so each load overwrites a value that outlives the
' call.
Partial Module mdl_DataDrawInfo_Mounting2D


  ''' <summary>
  ''' Builds a three-state timer face. State0 and State2 use TMR_05.png and State1 uses TMR_06.png,
  ''' and two Always texts add the "On" label and the "Mod.OnPul1" caption. obj.DrawInfo must
  ''' already be a list, because nothing here creates it and Add on Nothing would throw.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevTimerPulseOnRelay1Mt1(obj As clsObject)
    ' bmp is read again before every entry, and that entry's Primitive, offsets and GL_Image all
    ' branch on the fresh value, so a missing file affects only the states that use it.
    bmp = ToolFile_LoadDRes("TMR_05.png")
    ' Fallback example: when bmp is Nothing, this becomes a Rectangle at X1 -4.5, Y1 -20.5 with
    ' size 9 by 41, which is -9/2 and -41/2, so it is centred on the origin like the Center_Middle
    ' image placed at 0,0. Width, Height and Opacity are kept in both cases.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    bmp = ToolFile_LoadDRes("TMR_06.png")
    ' State1 differs from State0 only in the file it loads; size, offsets and styles are
    ' identical.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    ' TMR_05.png is loaded again instead of reusing the State0 bitmap, so State2 gets its own
    ' clsGLImage built from a separate load result.
    bmp = ToolFile_LoadDRes("TMR_05.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    ' Inside a VB With initializer, .StyleColor and .StyleText refer to the object being built,
    ' and members are assigned in the order listed. clsGLText therefore receives the styles set
    ' just before it, and moving GL_Text ahead of them would pass it unset values. The label sits
    ' at -2, -4.5, anchored Left_Middle in 12 pt Arial Narrow.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
    ' The caption is placed at 0,10 and anchored Center_Middle in 10 pt. It differs from the 12 pt
    ' label in the fourth clsStyleText argument, which is True here.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Mod.OnPul1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
  End Sub
  ''' <summary>
  ''' Uses four states instead of three: TMR_07 to TMR_10 map to State0 through State3, each a
  ''' different file, with the same 9 by 41 size and fallback offsets as the other timers.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevTimerStarDelta1Mt1(obj As clsObject)
    bmp = ToolFile_LoadDRes("TMR_07.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    bmp = ToolFile_LoadDRes("TMR_08.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    bmp = ToolFile_LoadDRes("TMR_09.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    ' Of the methods in this module, only this one adds a State3 entry.
    bmp = ToolFile_LoadDRes("TMR_10.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    ' The three lines "Star", "Transition" and "Delta" share X1 -2, 12 pt and Left_Middle
    ' anchoring, and step by 2.5 in Y: -4.5, -2, 0.5. The first sits at the same spot as the "On"
    ' label of the other timers.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Star", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Transition", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Delta", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
    ' The caption "Mod.SD1" uses the same 0,10 position and 10 pt style as the other timer
    ' captions.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Mod.SD1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
  End Sub
  ''' <summary>
  ''' Same structure as the pulse timer, except that State2 loads TMR_06.png instead of TMR_05.png.
  ''' States 1 and 2 therefore get the same image, and only State0 differs.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevTimerFlasherOn1Mt1(obj As clsObject)
    bmp = ToolFile_LoadDRes("TMR_05.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    bmp = ToolFile_LoadDRes("TMR_06.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    ' Each load still produces a separate clsGLImage, even though the file name matches State1.
    bmp = ToolFile_LoadDRes("TMR_06.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
    ' The caption text is the only thing that distinguishes this method's output from
    ' SetDrawInfo_Mounting2D_DINDevTimerFlasherOff1Mt1.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Mod.OnFl1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
  End Sub
  ''' <summary>
  ''' Produces the same images, states and "On" label as the flasher-on method; only the caption
  ''' changes, to "Mod.OffFl1".
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevTimerFlasherOff1Mt1(obj As clsObject)
    bmp = ToolFile_LoadDRes("TMR_05.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    bmp = ToolFile_LoadDRes("TMR_06.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    bmp = ToolFile_LoadDRes("TMR_06.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -4.5), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 9, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt12, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}}, .StyleColor = New clsStyleColor().WithBlackTransparent,
      .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, False, True, False, clsStyleText.Enum_StyleText_AlignmentH.Center), .GL_Text = New clsGLText("Mod.OffFl1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
  End Sub

  ''' <summary>
  ''' Builds a transformer drawing with no numbered states. It adds one Always image of 36 by 41,
  ''' then a schematic overlay of leads, two bars, four terminal nodes, terminal numbers, and
  ''' primary and secondary labels, all in the same coordinate space centred at 0,0.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevTrafoMonoACAC4M(obj As clsObject)
    bmp = ToolFile_LoadDRes("TrafoMono4M.png")
    ' This entry is tagged Always rather than State0. Its fallback rectangle starts at -18, -20.5,
    ' which is half of 36 and 41, so it stays centred like the image.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18), .Y1 = If(bmp IsNot Nothing, 0, -20.5), .Width = 36, .Height = 41, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    ' One Line entry holds six segments. Four 2-unit leads at x ±7.5 run from -1.5 to 0.5 and from
    ' 4 to 6, and two 15-unit horizontals at y 2 and 2.5 span -7.5 to 7.5. The lead ends at 0.5
    ' and 4 meet the edges of the rectangles in the next entry, so the two must change together.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .X2 = -7.5, .Y2 = 0.5},
                                                 New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5, .X2 = 7.5, .Y2 = 0.5},
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 4, .X2 = -7.5, .Y2 = 6},
                                                 New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 4, .X2 = 7.5, .Y2 = 6},
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2, .X2 = 7.5, .Y2 = 2},
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 2.5}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape})
    ' Adds two 15 by 1 rectangles styled WithBlack. The first spans y 0.5 to 1.5 and the second 3
    ' to 4, leaving the horizontals at 2 and 2.5 inside the 1.5-unit gap between them.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0.5, .Width = 15, .Height = 1},
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 3, .Width = 15, .Height = 1}}, .StyleColor = New clsStyleColor().WithBlack, .StyleShape = New clsStyleShape})
    ' Circles of radius 0.3 are centred exactly on the outer lead ends at y -1.5 and 6, and use
    ' WithDrawNodeLinkedStyle rather than a fixed colour. Keeping these coordinates in step with
    ' the lead endpoints keeps the nodes on the wire tips.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .RadiusX = 0.3},
                                                 New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5, .RadiusX = 0.3},
                                                 New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 6, .RadiusX = 0.3},
                                                 New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6, .RadiusX = 0.3}}, .StyleColor = New clsStyleColor().WithDrawNodeLinkedStyle, .StyleShape = New clsStyleShape})
    ' Terminal numbers use the default clsStyleText. Labels 1 and 2 sit on the -1.5 node centres
    ' and are anchored Center_Bottom.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    ' Labels 3 and 4 use y 6.2, which is 0.2 past the node centres at 6, and are anchored
    ' Center_Top. This mirrors the Center_Bottom anchoring used for labels 1 and 2.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 6.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
    ' "Primary ~" and "Secondary ~" are centred at x 0 on the two terminal-row y values, -1.5 and
    ' 6, midway between each pair of terminals at ±7.5.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText, .GL_Text = New clsGLText("Primary ~", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 6}}, .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText, .GL_Text = New clsGLText("Secondary ~", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})
  End Sub

  ''' <summary>
  ''' Adds a single State0 image entry for a rail of 46 by 16 and no Always entries.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevAccessRail1(obj As clsObject)
    bmp = ToolFile_LoadDRes("DINGuide_1.png")
    ' The fallback offsets -23 and -8 are half of 46 and 16, which keeps the rectangle centred on
    ' the origin.
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -23), .Y1 = If(bmp IsNot Nothing, 0, -8), .Width = 46, .Height = 16, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
  End Sub
  ''' <summary>
  ''' Same as the first rail but twice as wide: 92 by 16, with fallback offsets of -46 and -8.
  ''' </summary>
  Public Sub SetDrawInfo_Mounting2D_DINDevAccessRail2(obj As clsObject)
    bmp = ToolFile_LoadDRes("DINGuide_2.png")
    obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -46), .Y1 = If(bmp IsNot Nothing, 0, -8), .Width = 92, .Height = 16, .Opacity = 1}}, .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
  End Sub

End Module
