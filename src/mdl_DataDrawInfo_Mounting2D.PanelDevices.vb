' Builds the 2D mounting-view drawing entries for panel devices, field devices and actuators,
' appending clsDrawInfo records to the DrawInfo list of the clsObject passed in. Each Sub loads
' one or two pictures through ToolFile_LoadDRes into the shared bmp variable and wraps each result
' in an entry at once. When a load yields Nothing, the entry falls back to a Rectangle of the same
' size. Two-state devices get a State0 entry from an _off picture and a State1 entry from an _on
' picture. The actuator instead adds vector overlays for State1 and State2 on top of a picture
' marked Always. Because bmp lives outside these Subs and is shared, each load has to come
' directly before the entry that tests it.
Partial Module mdl_DataDrawInfo_Mounting2D

    ''' <summary>
    ''' Adds a single State0 entry, so this device has no second picture for another state to switch
    ''' to. obj.DrawInfo must already exist, because Add is called on it directly. Nothing is
    ''' removed first, so a second call on the same obj leaves two identical entries in the list.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevAccessRail3(obj As clsObject)
        ' Assigned immediately before use because bmp is shared. All three If tests in the entry
        ' below read it, so a value left over from an earlier Sub would otherwise decide the
        ' primitive and the image.
        bmp = ToolFile_LoadDRes("DINGuide_3.png") '13.04.2025

        ' Every entry in this module follows this fallback pattern. With a picture, X1 and Y1 stay
        ' 0 and the image is anchored Center_Middle. Without one, a Rectangle of the same
        ' Width and Height is shifted by minus half its size, so it is centred on the origin too.
        ' Here 138 by 16 gives X1 = -69 and Y1 = -8, covering -69..69 and -8..8. Width and Height
        ' are set in both cases, so a size change needs only the literal pairs on that line to
        ' stay in step.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -138 / 2), .Y1 = If(bmp IsNot Nothing, 0, -16 / 2), .Width = 138, .Height = 16, .Opacity = 1}}, '13.04.2025
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape(),
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' A single-entry device like the rail, but tall and narrow. It is 9 wide by 41 high, and both
    ''' numbers are odd, so its fallback offsets are not whole numbers.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_DINDevAccessNeutralLink(obj As clsObject)
        ' Uses the same load-then-test order as the rail. If this picture cannot be loaded, the
        ' entry becomes a plain Rectangle and GL_Image stays Nothing.
        bmp = ToolFile_LoadDRes("NeutralLink.png") '13.04.2025

        ' VB's / operator is floating-point division, so -9 / 2 evaluates to -4.5 and -41 / 2 to
        ' -20.5. The fallback Rectangle is therefore aimed at -4.5..4.5 by -20.5..20.5 rather than
        ' a whole-unit box.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -9 / 2), .Y1 = If(bmp IsNot Nothing, 0, -41 / 2), .Width = 9, .Height = 41, .Opacity = 1}}, '13.04.2025
            .StyleColor = New clsStyleColor(),
            .StyleShape = New clsStyleShape(),
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Two-state push button whose entries share one 18 by 25 footprint, so switching between
    ''' State0 and State1 swaps the picture without moving or resizing the part. The off and on
    ''' files load separately. If only one is missing, that state alone is drawn as a Rectangle
    ''' while the other keeps its picture.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonRed(obj As clsObject)

        ' The _off picture feeds the State0 entry. It has to be loaded before that entry is built,
        ' because bmp is read three times inside it.
        bmp = ToolFile_LoadDRes("PanelPushR_off.png") '13.04.2025

        ' For 18 by 25 the fallback offsets are -9 and -12.5. VB's If operator evaluates only the
        ' branch it selects, so New clsGLImage is never reached with a bmp of Nothing.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' bmp is overwritten only after the State0 entry has been fully constructed. That entry
        ' therefore keeps the clsGLImage made from the _off picture, while the tests below see the
        ' result of the _on load.
        bmp = ToolFile_LoadDRes("PanelPushR_on.png") '13.04.2025

        ' Matches the State0 entry field for field except for the state and the picture. If the
        ' size literals here and above drift apart, the button changes size when its state
        ' changes.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Yellow variant of the two-state button, with the same 18 by 25 footprint and the same off/on
    ''' order as the red one. Only the resource names differ.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonYellow(obj As clsObject)

        ' Loaded first, for the State0 entry that directly follows.
        bmp = ToolFile_LoadDRes("PanelPushY_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' Reloaded only after the State0 entry is complete, so each entry tests the outcome of its
        ' own load and not of the other.
        bmp = ToolFile_LoadDRes("PanelPushY_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Green variant. A missing _on file on its own would leave just the State1 entry drawn as a
    ''' Rectangle, with State0 still showing the picture.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonGreen(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelPushG_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' The _on load for State1. If this call and the entry below changed places, State1 would
        ' test and wrap the _off picture left in bmp.
        bmp = ToolFile_LoadDRes("PanelPushG_on.png") '13.04.2025

        ' Opacity is 1, and the colour and shape are fresh default clsStyleColor and clsStyleShape
        ' objects, so neither entry carries custom styling.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Blue variant. Its geometry is identical to the other buttons, so its fallback Rectangle
    ''' again spans -9..9 by -12.5..12.5.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonBlue(obj As clsObject)

        ' Uses the single-letter code B in the resource name. The black button below uses Bl, so
        ' the two colours load different files.
        bmp = ToolFile_LoadDRes("PanelPushB_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelPushB_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' White variant. Its resource names follow the same PanelPush-letter-_off/_on scheme as the
    ''' other colours.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonWhite(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelPushW_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelPushW_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Grey uses the two-letter code Gr in its resource names. This keeps it apart from the G files
    ''' that the green button loads.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonGrey(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelPushGr_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelPushGr_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Black uses Bl, distinct from the B files loaded for blue, so each colour gets its own
    ''' pictures.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushButtonBlack(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelPushBl_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelPushBl_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -18 / 2), .Y1 = If(bmp IsNot Nothing, 0, -25 / 2), .Width = 18, .Height = 25, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Emergency button with the same two-state off/on arrangement as the colour buttons. Its
    ''' footprint is 35 by 33, larger and nearly square.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevPushEmergency(obj As clsObject)

        bmp = ToolFile_LoadDRes("STOP_off.png") '13.04.2025

        ' -35 / 2 and -33 / 2 evaluate to -17.5 and -16.5, so the fallback Rectangle covers
        ' -17.5..17.5 by -16.5..16.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -35 / 2), .Y1 = If(bmp IsNot Nothing, 0, -33 / 2), .Width = 35, .Height = 33, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' Loads the _on picture for State1. Because this assignment reuses bmp, it is the value
        ' that the State1 If tests read.
        bmp = ToolFile_LoadDRes("STOP_on.png") '13.04.2025

        ' Repeats the 35 by 33 footprint of State0, so the stop button stays in place when its
        ' state flips.
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -35 / 2), .Y1 = If(bmp IsNot Nothing, 0, -33 / 2), .Width = 35, .Height = 33, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Indicator lamp with a 15 by 18 footprint. The fallback offsets are -7.5 and -9, and the off
    ''' picture again goes to State0 and the on picture to State1.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevLampRed(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelSignR_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' The _on load for the red lamp. A failed load here only affects the State1 entry.
        bmp = ToolFile_LoadDRes("PanelSignR_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Yellow lamp, with the same 15 by 18 geometry and two-state order as the red lamp.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevLampYellow(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelSignY_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelSignY_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Green lamp. If its size changes, all four literal pairs in its two entries must change
    ''' together, or the states will disagree.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevLampGreen(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelSignG_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelSignG_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Blue lamp with the same structure. Both of its entries anchor the picture at Center_Middle,
    ''' matching the centred fallback rectangle.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevLampBlue(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelSignB_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelSignB_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' White lamp. Like the other lamps, it appends exactly two entries to obj.DrawInfo and does
    ''' not check what the list already holds.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_PanelDevLampWhite(obj As clsObject)

        bmp = ToolFile_LoadDRes("PanelSignW_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        bmp = ToolFile_LoadDRes("PanelSignW_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.State1,
             .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -15 / 2), .Y1 = If(bmp IsNot Nothing, 0, -18 / 2), .Width = 15, .Height = 18, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(),
             .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Two-state field limit switch. The 21 by 17 size gives fallback offsets of -10.5 and -8.5.
    ''' Here StyleColor and StyleShape share one line, which changes only the layout and not the
    ''' result.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_FieldDevSwitchLimitSPDT(obj As clsObject)

        ' The off picture is used for State0, following the same load-then-test order as the panel
        ' devices.
        bmp = ToolFile_LoadDRes("FieldDevSPDT_off.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -21 / 2), .Y1 = If(bmp IsNot Nothing, 0, -17 / 2), .Width = 21, .Height = 17, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape(),
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' The on picture is used for State1. It is loaded only after the State0 entry exists, so
        ' the two loads do not interfere with each other.
        bmp = ToolFile_LoadDRes("FieldDevSPDT_on.png") '13.04.2025

        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -21 / 2), .Y1 = If(bmp IsNot Nothing, 0, -17 / 2), .Width = 21, .Height = 17, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape(),
            .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

    ''' <summary>
    ''' Actuator body plus state overlays. One picture is marked Always, followed by an arc and a
    ''' small closed triangle for State1 and the same arc with a mirrored triangle for State2. The
    ''' overlays do not depend on bmp, so all four are added whether or not the picture loads.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_ActuatorMAT6T(obj As clsObject)

        ' This is the only load in this Sub. The overlays below are vector primitives and read
        ' nothing from bmp.
        bmp = ToolFile_LoadDRes("ActuatorMAT6T.png") '13.04.2025

        ' Its State is Always, unlike the numbered states of the overlays added after it. The 54
        ' by 76 body gives a fallback Rectangle of -27..27 by -38..38, which contains the arc
        ' centre at (0, 11.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -54 / 2), .Y1 = If(bmp IsNot Nothing, 0, -76 / 2), .Width = 54, .Height = 76, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

        ' Inside a With initializer, .RadiusY = .RadiusX reads the RadiusX already assigned
        ' earlier in the same initializer, so both radii are 29 / 2 = 14.5. Swapping their order
        ' would read RadiusX before it is set. The arc is centred at (0, 11.5) and runs from
        ' ArcStart 225 to 225 + 90 = 315. Both of its ends lie 14.5 × 0.707 ≈ 10.25 to either side
        ' of x = 0.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 23 / 2, .RadiusX = 29 / 2, .RadiusY = .RadiusX, .ArcStart = 225, .ArcSize = 90}}, '13.04.2025
                         .StyleColor = New clsStyleColor().WithWhiteTransparent(),
                         .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
                         })

        ' A closed three-point loop at (11, 2), (11, 0.5) and (9.5, 2), forming a right triangle
        ' with 1.5-unit legs. Its x range of 9.5..11 contains the arc end at about +10.25. The
        ' points set only X1 and Y1, with no Width or Height.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 2}, New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 0.5}, New clsDrawInfoXYWHR With {.X1 = 9.5, .Y1 = 2}}, '13.04.2025
                         .StyleColor = New clsStyleColor().WithWhite(),
                         .StyleShape = New clsStyleShape()
                         })

        ' Repeats the State1 arc exactly. Any change to the arc's centre, radius, angles or border
        ' style must be made in both entries, or the two states will not line up.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 23 / 2, .RadiusX = 29 / 2, .RadiusY = .RadiusX, .ArcStart = 225, .ArcSize = 90}}, '13.04.2025
                         .StyleColor = New clsStyleColor().WithWhiteTransparent(),
                         .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
                         })

        ' The State1 triangle mirrored in x. Each X1 is negated, which places the triangle around
        ' the arc end near -10.25, while the Y1 values stay at 2, 0.5 and 2.
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State2,
                         .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 2}, New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 0.5}, New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 2}}, '13.04.2025
                         .StyleColor = New clsStyleColor().WithWhite(),
                         .StyleShape = New clsStyleShape()
                         })

    End Sub

    ''' <summary>
    ''' A single entry marked Always, sized 3 by 8, so the fallback offsets are -1.5 and -4.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting2D_ActuatorMATTerminalLink(obj As clsObject)

        ' The only load in this Sub. As elsewhere, a result of Nothing turns the entry into a
        ' Rectangle with no GL_Image.
        bmp = ToolFile_LoadDRes("ActuatorMATj.png") '13.04.2025

        ' Sets both Width and Height in the picture case as well as the fallback, so the entry
        ' records a 3 by 8 size either way.
        obj.DrawInfo.Add(New clsDrawInfo With {
        .State = Enum_DrawInfoState.Always,
        .Primitive = If(bmp IsNot Nothing, Enum_DrawInfoPrimitive.Image, Enum_DrawInfoPrimitive.Rectangle), '13.04.2025
        .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = If(bmp IsNot Nothing, 0, -3 / 2), .Y1 = If(bmp IsNot Nothing, 0, -8 / 2), .Width = 3, .Height = 8, .Opacity = 1}}, '13.04.2025
             .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape(),
             .GL_Image = If(bmp IsNot Nothing, New clsGLImage(bmp, clsGLImage.Enum_GL_ImagePosition.Center_Middle), Nothing) '13.04.2025
        })

    End Sub

End Module
