' Builds the 2D drawing entries for mounting-layout symbols (energy meters, earthing parts,
' cross-reference marks, wall switches and a relay) by appending clsDrawInfo records to a
' clsObject's DrawInfo list. Each public Sub loads one or more PNG resources through
' ToolFile_LoadDRes into the shared bmp field. Right after each load it adds one entry: an Image
' entry if a bitmap came back, or, if the result was Nothing, a Rectangle of the same size offset
' so its centre sits at the origin. Static symbols get one entry with State Always, while
' switching devices get one entry per state (State0, State1, and for some Subs State2 or State3),
' so each picture is bound to a state value. The relay Sub also appends line and small rectangle
' overlays after its image, some drawn in every state and some only in one. No Sub clears DrawInfo
' first, so calling one twice on the same object keeps both sets of entries.
Partial Module mdl_DataDrawInfo_Mounting2D

    ''' <summary>
    ''' Scratch holder reused by every Sub. Each load overwrites it, and only the Add that directly
    ''' follows reads it, so a value left from an earlier call never changes a result. After any
    ''' call it still references the last bitmap loaded, or Nothing.
    ''' </summary>
    Private bmp As Bitmap

    ''' <summary>
    ''' Two-state meter symbol: a State0 entry from the off picture, then a State1 entry from the on
    ''' picture, both with a 61 by 86 footprint.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_EnergyMetLN(ByVal obj As clsObject)
        ' A Nothing result here is the only thing that turns the next entry into its rectangle
        ' fallback. The call has no Try around it, so anything it throws reaches the caller before
        ' DrawInfo is touched.
        bmp = ToolFile_LoadDRes("EnerMet_2M_off.png")
        ' With a bitmap, X1 and Y1 stay 0 and clsGLImage gets the Center_Middle position. Without
        ' one, the rectangle corner is minus half the size: -61/2 = -30.5 and -86/2 = -43, which
        ' puts its centre on the origin. An obj of Nothing throws a NullReferenceException here,
        ' after the load has already run.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -30.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -43), .Width = 61, .Height = 86, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' Loaded independently of the off picture, so one state can end up as an image while the
        ' other falls back to a rectangle if only one of the two loads returns Nothing.
        bmp = ToolFile_LoadDRes("EnerMet_2M_on.png")
        ' Uses the same 61 by 86 geometry and offsets as the State0 entry, so a state change swaps
        ' the picture without moving or resizing the symbol.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -30.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -43), .Width = 61, .Height = 86, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Same structure as the single-phase meter, but with the 4M picture pair. Sizes and offsets
    ''' match exactly, so both meter kinds take the same 61 by 86 footprint.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_EnergyMetLLLN(ByVal obj As clsObject)
        ' Overwrites whatever bmp still held from an earlier call; that older bitmap is not read
        ' again in this Sub.
        bmp = ToolFile_LoadDRes("EnerMet_4M_off.png")
        ' State0 entry. The fallback corner (-30.5, -43) is half of 61 by 86, negated, so a
        ' missing picture still leaves a centred placeholder.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -30.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -43), .Width = 61, .Height = 86, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' Second load, for the on state. Its result alone decides whether State1 is an Image or a
        ' Rectangle.
        bmp = ToolFile_LoadDRes("EnerMet_4M_on.png")
        ' State1 entry that mirrors the State0 geometry, so the two states overlap exactly.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -30.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -43), .Width = 61, .Height = 86, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Single-entry static symbol with State Always rather than State0 or State1, so it is not
    ''' bound to one device state.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_GroundingEarthArtificial(ByVal obj As clsObject)
        ' If this returns Nothing, the symbol is drawn as a plain 30 by 74 rectangle instead of
        ' the picture.
        bmp = ToolFile_LoadDRes("GroundingEarthArt.png")
        ' The 30 by 74 footprint gives a fallback corner of (-15, -37), the negated half-size, so
        ' the rectangle centre is on the origin.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -37), .Width = 30, .Height = 74, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Same form as the artificial earth electrode, but taller: 30 by 90 instead of 30 by 74.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_GroundingEarthNatural(ByVal obj As clsObject)
        ' Loaded into the shared bmp, which the Add just below reads at once.
        bmp = ToolFile_LoadDRes("GroundingEarthNat.png")
        ' Only the height differs from the artificial version, so the fallback Y1 becomes -90/2 =
        ' -45 while X1 stays -15.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -45), .Width = 30, .Height = 90, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Flat terminal bar, 42 wide and only 7 high, drawn in every state.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_GroundingEarthTerminal5(ByVal obj As clsObject)
        ' A Nothing result gives a thin rectangle placeholder of the same 42 by 7 size.
        bmp = ToolFile_LoadDRes("GroundingEarthTerminal5.png")
        ' Halving the odd height gives a fractional offset: -7/2 = -3.5 for Y1, and -42/2 = -21
        ' for X1.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -21),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -3.5), .Width = 42, .Height = 7, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Wider terminal bar. Compared with the 5-way bar only the width changes, from 42 to 67; the
    ''' height stays 7.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_GroundingEarthTerminal10(ByVal obj As clsObject)
        ' The picture name is the only thing besides the width that separates this from the 5-way
        ' bar.
        bmp = ToolFile_LoadDRes("GroundingEarthTerminal10.png")
        ' Fallback corner: -67/2 = -33.5 for X1 and -7/2 = -3.5 for Y1. Change both numbers
        ' together with Width and Height to keep the rectangle centred.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -33.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -3.5), .Width = 67, .Height = 7, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Small outgoing cross-reference mark, 6 by 15, with one entry for every state.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_CrossRefOut5T(ByVal obj As clsObject)
        ' The result decides between the image and a 6 by 15 placeholder rectangle.
        bmp = ToolFile_LoadDRes("CrossRefOut5T.png")
        ' Fallback corner (-3, -7.5): half of 6 and half of 15, negated.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -3),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -7.5), .Width = 6, .Height = 15, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Incoming counterpart of the outgoing mark. The geometry is identical and only the picture
    ''' name differs.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_CrossRefInc5T(ByVal obj As clsObject)
        ' Loaded the same way as the outgoing mark, into the shared bmp.
        bmp = ToolFile_LoadDRes("CrossRefInc5T.png")
        ' Same 6 by 15 size and (-3, -7.5) fallback offset as the outgoing mark, so the two marks
        ' are interchangeable in size.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -3),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -7.5), .Width = 6, .Height = 15, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Every wall-device Sub from here on uses a 13 by 28 footprint with fallback corner (-6.5,
    ''' -14). The only exception is the relay, which is 20 wide.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevSPST(ByVal obj As clsObject)
        ' The SPST picture is also used by the plain push-button Sub further down.
        bmp = ToolFile_LoadDRes("WallWiringSPST.png")
        ' Single Always entry; -13/2 = -6.5 and -28/2 = -14 centre the fallback rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Double-pole single-throw variant. Only the picture name differs from the SPST Sub.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevDPST(ByVal obj As clsObject)
        ' A missing picture here gives the same 13 by 28 placeholder as every other wall device.
        bmp = ToolFile_LoadDRes("WallWiringDPST.png")
        ' Same offsets as SPST, so the two symbols line up when swapped on a layout.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Single-pole double-throw variant with the same 13 by 28 footprint.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevSPDT(ByVal obj As clsObject)
        ' Loaded into bmp and read at once by the entry below.
        bmp = ToolFile_LoadDRes("WallWiringSPDT.png")
        ' Single Always entry, so this symbol has no separate on and off pictures.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Double-pole double-throw variant. Its picture is also used by the interlocked push-button
    ''' Sub.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevDPDT(ByVal obj As clsObject)
        ' A Nothing result falls back to the 13 by 28 rectangle.
        bmp = ToolFile_LoadDRes("WallWiringDPDT.png")
        ' Same geometry as the other wall devices, with corner (-6.5, -14) in the fallback case.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Loads the SPST picture with the same geometry and state, so a push button and an SPST switch
    ''' produce identical entries.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevPushButton(ByVal obj As clsObject)
        ' The file name, not a push-button picture, sets what this symbol shows.
        bmp = ToolFile_LoadDRes("WallWiringSPST.png")
        ' A single Always entry, so pressing is not shown as a separate state here.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Loads the DPDT picture with matching geometry, so the output is identical to WallDevDPDT's.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevPushButtonInterlocked(ByVal obj As clsObject)
        ' Reuses the DPDT resource name.
        bmp = ToolFile_LoadDRes("WallWiringDPDT.png")
        ' A single Always entry, unlike the front interlocked push button, which has three state
        ' entries.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Front-view switch with two states: State0 takes the off picture and State1 the on picture,
    ''' both 13 by 28.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevFrontSwitch(ByVal obj As clsObject)
        ' The off picture is loaded first and feeds the State0 entry.
        bmp = ToolFile_LoadDRes("WallSwitchFr_off.png")
        ' State0 entry. If the picture is missing, it falls back to a centred 13 by 28 rectangle.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' Loaded separately, so a missing on picture affects only State1.
        bmp = ToolFile_LoadDRes("WallSwitchFr_on.png")
        ' State1 entry with the same geometry, so toggling does not shift the symbol.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Front-view variant with the IO picture pair. The state layout is the same as the plain front
    ''' switch.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevFrontSwitchIO(ByVal obj As clsObject)
        ' Off picture of the IO pair, used for State0.
        bmp = ToolFile_LoadDRes("WallSwitchIOFr_off.png")
        ' State0 entry; the fallback corner is again (-6.5, -14).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' On picture of the IO pair, for State1.
        bmp = ToolFile_LoadDRes("WallSwitchIOFr_on.png")
        ' State1 entry that matches State0 in size and offset.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Front push button shown as two states, off in State0 and on in State1, with the same
    ''' footprint as the front switches.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevFrontPushButton(ByVal obj As clsObject)
        ' Off picture, feeding State0.
        bmp = ToolFile_LoadDRes("WallPushBFr_off.png")
        ' State0 entry; a missing picture gives the 13 by 28 placeholder.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' On picture, feeding State1.
        bmp = ToolFile_LoadDRes("WallPushBFr_on.png")
        ' State1 entry with the same geometry as State0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Three-state symbol: State0 is off, and State1 and State2 each take a different on picture.
    ''' This is the only Sub here that adds a State2 image entry.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevFrontPushButtonInterlocked(ByVal obj As clsObject)
        ' Off picture for State0.
        bmp = ToolFile_LoadDRes("WallDPushBFr_off.png")
        ' State0 entry with the usual 13 by 28 geometry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' First of the two on pictures. Its result alone decides the State1 primitive.
        bmp = ToolFile_LoadDRes("WallDPushBFr_on1.png")     'NO
        ' State1 entry, geometry identical to State0.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        ' Loaded last, so after the Sub returns, bmp holds this bitmap or Nothing.
        bmp = ToolFile_LoadDRes("WallDPushBFr_on2.png")     'NC
        ' State2 entry. All three states share one footprint, so any state change only swaps the
        ' picture.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -6.5),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 13, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})
    End Sub

    ''' <summary>
    ''' Relay symbol. After a 20 by 28 image entry, the Sub appends a line overlay with State
    ''' Always, then a line entry and a 2 by 1 rectangle at (5, 5.5) for each of State0 to State3.
    ''' State0 and State3 share the slanted segment from (-6.5, 6.5) to (-6, 5.5), while State1 and
    ''' State2 share two segments starting at X -6.25. The rectangle is white-transparent in State0
    ''' and State2 and uses CCGold in State1 and State3.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_WallDevRelay1P2St1(ByVal obj As clsObject)
        ' Only the first entry depends on this load.
        bmp = ToolFile_LoadDRes("WallRelay1P2St1.png")
        ' Being 20 wide, the fallback X1 is -20/2 = -10 while Y1 stays -14. The overlays that
        ' follow are fixed primitives with absolute coordinates and no bitmap, so they are added
        ' whether or not this load returns Nothing.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle),
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -10),
                                                                                               .Y1 = If(bmp IsNot Nothing, 0, -14), .Width = 20, .Height = 28, .Opacity = 1}},
            .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape, .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing)})

        'zelené líniové symboly
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 7, .X2 = -6, .Y2 = 6.5},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 5.5, .X2 = -6, .Y2 = 5},
                New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 7, .X2 = 2, .Y2 = 5},
                New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 7, .X2 = 6, .Y2 = 6.5},
                New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = 5.5, .X2 = 6, .Y2 = 5},
                New clsDrawInfoXYWHR With {.X1 = -6, .Y1 = 5, .X2 = 6, .Y2 = 5},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 5.5, .X2 = 5, .Y2 = 5.5},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 5.5, .X2 = 4, .Y2 = 6.5},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6.5, .X2 = 5, .Y2 = 6.5},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6, .X2 = 5, .Y2 = 5.5},
                New clsDrawInfoXYWHR With {.X1 = 4, .Y1 = 6, .X2 = 5, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})

        'bledé línovesymboly - State0 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})
        'bledý obdĺžnik
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})

        'bledé línovesymboly - State1 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})
        'zlatý obdĺžnik 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, mdl_const.CCGold), .StyleShape = New clsStyleShape})

        'bledé línovesymboly - State2 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5},
                New clsDrawInfoXYWHR With {.X1 = -6.25, .Y1 = 6.5, .X2 = -6, .Y2 = 6.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})
        'bledý obdĺžnik 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})

        'bledé línovesymboly - State3 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Line,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = -6.5, .Y1 = 6.5, .X2 = -6, .Y2 = 5.5}},
            .StyleColor = New clsStyleColor().WithWhiteTransparent(), .StyleShape = New clsStyleShape})
        'žltý obdĺžnik 
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 5.5, .Width = 2, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.White, mdl_const.CCGold), .StyleShape = New clsStyleShape})
    End Sub

End Module
