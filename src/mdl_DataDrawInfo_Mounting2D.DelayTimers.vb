Partial Module mdl_DataDrawInfo_Mounting2D

#Region "MODULE_DYNAMIC"

    ''' <summary>
    ''' Adds three picture entries, one for each of State0 to State2 (TMR_01 to TMR_03), then three
    ''' labels shown in every state. The method only appends to obj.DrawInfo and never clears it, so
    ''' entries already there are kept. A Nothing obj fails at the first Add, after the first
    ''' picture has been loaded.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevTimerOnDelay1Mt1(obj As clsObject)
        ' The If tests below run when this entry is built. Reloading bmp for the next state does
        ' not change the Primitive, offsets or clsGLImage argument already stored here.
        bmp = ToolFile_LoadDRes("TMR_01.png")
        ' When the picture is missing, Primitive becomes the value 5 instead of Image, GL_Image
        ' stays Nothing, and the 9 by 41 box is offset by half its size (-4.5 = -9/2, -20.5 =
        ' -41/2). With a picture the offsets stay 0 and placement comes from Center_Middle. Keep
        ' the fallback offsets at half of Width and Height if the size changes. The If mixes an
        ' Integer literal with an enum member, so its result is numeric and is cast back with
        ' CType.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' Same layout as State0; only the picture file and the state differ. Each state falls back
        ' on its own, so a missing TMR_02 still leaves State0 and State2 with their pictures.
        bmp = ToolFile_LoadDRes("TMR_02.png")
        ' State1 entry of the on-delay symbol. In the fallback case the box still spans the same
        ' area as the other states: X1 + Width = -4.5 + 9 = 4.5 and Y1 + Height = -20.5 + 41 =
        ' 20.5. So the box runs from -4.5 to 4.5 and from -20.5 to 20.5, equally on both sides of
        ' 0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })
        ' bmp is a module-level field shared by every method here, so each load must sit directly
        ' before the Add that reads it. Putting another load between this line and the State2 Add
        ' below would give State2 the wrong picture or the wrong fallback decision.
        bmp = ToolFile_LoadDRes("TMR_03.png")
        ' Last picture entry of the on-delay symbol; unlike the on/off-delay methods, no State3
        ' entry is added. Each entry creates its own XYWHR list, clsStyleColor and clsStyleShape
        ' with New, so editing one state's geometry or style touches no other state.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' Text entries use State Always, so they show in every picture state. The GL_Text line
        ' reads .StyleColor and .StyleText from this same initializer. VB assigns initializer
        ' members in the order written, so both must stay listed before GL_Text, or clsGLText gets
        ' their values before they are assigned.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("Delay",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' Same X1 as the "Delay" label. Y1 differs by 2.5 (-2 against -4.5), which sets the gap
        ' between the two lines. Both labels use Left_Middle positioning with Center alignment, so
        ' moving one without the other breaks the pairing.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                            .GL_Text = New clsGLText("On",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' Module-code label. It is smaller (Pt10), sets the second style flag to True unlike the
        ' two labels above, and uses Center_Middle at (0, 10). The string is the only thing that
        ' differs between the Mt1 and Mt2 variants of a symbol.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                       .Primitive = Enum_DrawInfoPrimitive.Text,
                                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}},
                                                       .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt10,
                                                          False, True, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                        .GL_Text = New clsGLText("Mod.OnD1",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Same entries as the Mt1 on-delay method; only the module-code label reads "Mod.OnD2". A
    ''' layout change made in one variant must be repeated in the other to keep them matching.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevTimerOnDelay1Mt2(obj As clsObject)
        ' Loads TMR_01 again rather than reusing bmp, because the module field still holds
        ' whatever the previous call loaded last (TMR_03 or TMR_04).
        bmp = ToolFile_LoadDRes("TMR_01.png")
        ' Start of the six entries this Mt2 method appends: three pictures in state order, then
        ' three text entries. Calling it twice on the same obj leaves twelve new entries, because
        ' nothing here removes earlier ones.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' Mixed results across states are possible. Take TMR_01 present and TMR_02 missing: the
        ' State0 entry has Primitive Image with offsets 0, 0. The State1 entry then gets Primitive
        ' 5, offsets -4.5, -20.5 and GL_Image Nothing.
        bmp = ToolFile_LoadDRes("TMR_02.png")
        ' Width 9 and Height 41 are set in both branches, so the stored box size is 9 by 41
        ' whether or not the picture loads. Only the offsets, Primitive and GL_Image switch on the
        ' bmp test.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })
        ' Third and last picture load of this method. After the call returns, bmp keeps this
        ' TMR_03 result, and any method run next in this module finds it there until its own first
        ' load.
        bmp = ToolFile_LoadDRes("TMR_03.png")
        ' State2 entry, the final picture state for both on-delay variants. Opacity 1 is set on
        ' every picture box. The text entries below set only X1 and Y1, leaving Opacity, Width and
        ' Height at whatever clsDrawInfoXYWHR gives them by default.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' 'Delay' label, the first of the two stacked words. Its placement rests only on the point
        ' (-2, -4.5) and the Left_Middle position passed to clsGLText. The State Always entry is
        ' not tied to any one of State0 to State2.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("Delay",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' 'On' label, with a Y1 2.5 greater than 'Delay' (-2 minus -4.5). Its clsStyleText has the
        ' same arguments but is a separate instance. Changing the font of one label therefore does
        ' not change the other.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                            .GL_Text = New clsGLText("On",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' Mt2 code label; everything else in this method matches the Mt1 on-delay version.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                       .Primitive = Enum_DrawInfoPrimitive.Text,
                                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}},
                                                       .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt10,
                                                          False, True, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                        .GL_Text = New clsGLText("Mod.OnD2",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle)})


    End Sub

    ''' <summary>
    ''' Off-delay has three states like on-delay, but its pictures are TMR_01, TMR_03 and TMR_04;
    ''' TMR_02 is not loaded here. The "Delay", "On" and code label positions match the on-delay
    ''' symbol.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevTimerOffDelay1Mt1(obj As clsObject)
        ' Off-delay starts from TMR_01 like the other symbols, so State0 uses the same picture
        ' file in all five methods; only the later states differ.
        bmp = ToolFile_LoadDRes("TMR_01.png")
        ' State0 entry of the off-delay symbol. Its fallback decision rests only on this TMR_01
        ' load, because the load above overwrites whatever bmp held from an earlier method.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' State1 here maps to TMR_03, not TMR_02 as in the on-delay methods.
        bmp = ToolFile_LoadDRes("TMR_03.png")
        ' TMR_03 also feeds State2 of the on-delay and on/off-delay methods. Changing that file
        ' therefore changes this State1 picture and those State2 pictures together.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' State2 maps to TMR_04 here, the same file the on/off-delay methods use for State3.
        bmp = ToolFile_LoadDRes("TMR_04.png")
        ' After this method returns, bmp holds the TMR_04 result. This is one of the leftover
        ' values the note in the Mt2 on-delay method refers to.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' 'Delay' label for the off-delay symbol. The two words and their positions match the
        ' on-delay symbol, so apart from the picture files only the code label tells the two
        ' symbols apart.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("Delay",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' 'On' label, which reads 'On' on the off-delay symbol too. The string is a literal here,
        ' so changing the wording for off-delay means editing this line, not the on-delay methods.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                            .GL_Text = New clsGLText("On",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' Code label 'Mod.OffD1'. Its Y1 of 10 is 12 more than the 'On' label's -2 and 14.5 more
        ' than the 'Delay' label's -4.5. Its X1 of 0 differs from their -2, and it uses
        ' Center_Middle where they use Left_Middle.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                       .Primitive = Enum_DrawInfoPrimitive.Text,
                                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}},
                                                       .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt10,
                                                          False, True, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                        .GL_Text = New clsGLText("Mod.OffD1",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' On/off-delay is the only symbol with four picture states, State0 to State3 mapped to TMR_01
    ''' to TMR_04 in order.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevTimerOnOffDelay1Mt1(obj As clsObject)
        ' Reloads TMR_01 for the same reason as the other methods: bmp still holds the last
        ' picture of whichever method ran before.
        bmp = ToolFile_LoadDRes("TMR_01.png")
        ' Entries are appended in the order State0, State1, State2, State3, then the three labels.
        ' obj.DrawInfo keeps that order, so anything reading the list in sequence meets the
        ' pictures before the text.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })
        ' TMR_02 serves State1 here as in the on-delay methods; the off-delay method never loads
        ' it.
        bmp = ToolFile_LoadDRes("TMR_02.png")
        ' State1 entry. With the picture present Primitive is Enum_DrawInfoPrimitive.Image;
        ' otherwise it is the numeric value 5, which this code never names.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })
        ' TMR_03 lands on State2 here, on State2 in on-delay and on State1 in off-delay, so one
        ' file sits at different state numbers across the symbols.
        bmp = ToolFile_LoadDRes("TMR_03.png")
        ' State2 entry. Its box and style objects are new for this entry alone, even though their
        ' values match every other picture entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })
        ' Fourth load. TMR_04 is also the off-delay State2 picture, so both symbols show this
        ' image at different state numbers.
        bmp = ToolFile_LoadDRes("TMR_04.png")
        ' State3 appears only in the on/off-delay methods. The fallback box and offsets are the
        ' same as for the other states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' The labels keep the same positions as on the three-state symbols, so adding a fourth
        ' picture state does not move them.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("Delay",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' 'On' label of the four-state symbol, at the same (-2, -2) and with the same style
        ' arguments as on the three-state symbols.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                            .GL_Text = New clsGLText("On",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' Code label 'Mod.OnOffD1', the longest code string in these methods. It keeps the same
        ' Pt10 size and the point (0, 10), so the values set here give the longer text no extra
        ' room.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                       .Primitive = Enum_DrawInfoPrimitive.Text,
                                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}},
                                                       .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt10,
                                                          False, True, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                        .GL_Text = New clsGLText("Mod.OnOffD1",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle)})


    End Sub

    ''' <summary>
    ''' Matches the Mt1 on/off-delay method entry for entry, except the code label "Mod.OnOffD2".
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevTimerOnOffDelay1Mt2(obj As clsObject)
        ' Mt2 calls ToolFile_LoadDRes again for each file rather than reusing pictures from a Mt1
        ' call. Each call therefore builds its own clsGLImage objects.
        bmp = ToolFile_LoadDRes("TMR_01.png")
        ' obj.DrawInfo must already exist on obj, because this method calls Add on it directly and
        ' never creates the list.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })
        ' The State0 entry above already holds its own clsGLImage. Overwriting bmp here is what
        ' lets the next Add test the TMR_02 result instead of TMR_01.
        bmp = ToolFile_LoadDRes("TMR_02.png")
        ' All 17 picture entries across the five methods share these XYWHR values. A change to the
        ' fallback box size or offsets must be made in each of them to keep the symbols
        ' consistent.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' Third load, TMR_03, for State2, matching the Mt1 on/off-delay order.
        bmp = ToolFile_LoadDRes("TMR_03.png")
        ' State2 entry. If only this file is missing, this entry alone gets Primitive 5 and the
        ' -4.5, -20.5 offsets, while the other three states keep their pictures.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' Fourth load. bmp is left holding this TMR_04 result when the method returns.
        bmp = ToolFile_LoadDRes("TMR_04.png")
        ' State3 entry, the last picture entry. Only the two on/off-delay methods add a State3
        ' entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3,
                                               .Primitive = CType(If(bmp Is Nothing, 5, Enum_DrawInfoPrimitive.Image), Enum_DrawInfoPrimitive),
                                               .XYWHR = New List(Of clsDrawInfoXYWHR) From _
                     {
                     New clsDrawInfoXYWHR() With {.X1 = If(bmp Is Nothing, -4.5, 0), .Y1 = If(bmp Is Nothing, -20.5, 0), .Width = 9, .Height = 41, .Opacity = 1}
                     },
               .StyleColor = New clsStyleColor,
               .StyleShape = New clsStyleShape,
              .GL_Image = If(bmp Is Nothing, Nothing,
                                            New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle))
                         })

        ' 'Delay' label. Every 'Delay' and 'On' label in this module builds clsStyleText from the
        ' same arguments: ArialNarrow, Pt12, three False flags and Center alignment.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -4.5}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("Delay",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' 'On' label, identical to the Mt1 version. With 'Delay' and the code label below, each
        ' call appends three text entries after the four pictures, seven entries in total.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                               .Primitive = Enum_DrawInfoPrimitive.Text,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -2}},
                        .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt12,
                                                          False, False, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                            .GL_Text = New clsGLText("On",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Left_Middle)})

        ' Mt2 code label; the only line that differs from the Mt1 on/off-delay method.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                                       .Primitive = Enum_DrawInfoPrimitive.Text,
                                                       .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 10}},
                                                       .StyleColor = (New clsStyleColor).WithBlackTransparent,
                        .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow,
                                                          clsStyleText.Enum_StyleText_FontSize.Pt10,
                                                          False, True, False,
                                                          clsStyleText.Enum_StyleText_AlignmentH.Center),
                        .GL_Text = New clsGLText("Mod.OnOffD2",
                                                 .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

#End Region


End Module
