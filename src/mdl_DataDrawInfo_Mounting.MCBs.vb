' Builds vector drawings of DIN-rail breakers by appending clsDrawInfo entries to the DrawInfo
' list of the clsObject passed in. Each public Sub stands alone. It adds back, front, divider-line
' and mounting layers, then calls the screw and lever-base helpers for each module, then adds the
' lever bars and the ID field, always in that order. All shapes share one frame centred on the
' origin: 40 units tall from Y -20 to 20 and 10 units wide per module, so a two-module device
' spans X -10 to 10. Nothing is cleared first, so calling a Sub twice on one object appends a
' second copy of every layer.
Partial Module mdl_DataDrawInfo_Mounting
    '###################################################################################################
    '   Global Fct.
    '###################################################################################################
#Region "Global Fct."

#Region "CCMCB_"
    'CCMCB:     Circuit Breaker
    '           Device: Mounting Type: Lever
    'Type Line:
#End Region

#Region "CCRCCB_"
    'CCRCCB:    Residual-Current Circuit Breaker
    '           Device: Mounting Type: Lever
    'Type Line:
#End Region

#End Region 'Global Fct.

#Region "DIN Device"


    ''' <summary>
    ''' Draws a two-module device from X -10 to 10. Fill layers pass Color.Transparent as the first
    ''' clsStyleColor argument and the fill colour second, while the divider lines pass CCMCB_Lines
    ''' first and Transparent second. The back field is two strips, Y -20 to -10 and 10 to 20,
    ''' around a front field from -10 to 10. The horizontal line at Y 10 marks the front's lower
    ''' edge, and the vertical line at X 0 splits the two modules. The mounting field covers the
    ''' whole 20 by 40 footprint.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevLever2M(obj As clsObject)
        'Type Back Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .Width = 20, .Height = 10}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Back),
                             .StyleShape = New clsStyleShape()})

        'Type Front Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Front),
                             .StyleShape = New clsStyleShape()})

        'Type Line (border)
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = 10, .X2 = 10, .Y2 = 10},
                                 New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -20, .X2 = 0, .Y2 = 20}},
                             .StyleColor = New clsStyleColor(CCMCB_Lines, Color.Transparent),
                             .StyleShape = New clsStyleShape()})

        'Mounting Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .Width = 20, .Height = 40}},
                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                             .StyleShape = New clsStyleShape()})

        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15)
        ' Screws sit at each module centre: X -5 for the span -10 to 0 and X 5 for 0 to 10. They
        ' also sit at Y -15 and 15, the midpoints of the upper and lower back strips. Each module
        ' therefore gets one screw per strip, four in total here, and the same rule gives six in
        ' the three-module Sub and eight in the four-module Sub.
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15)

        'Mounting On / Off Base
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -5, 2, CCMCB_Lever)
        ' Each module gets an Off base at Y 2 and an On base at Y 6, both at the module centre and
        ' both coloured CCMCB_Lever. All Off calls come before all On calls, so whatever the
        ' helpers append for Off precedes what they append for On.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 5, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -5, 6, CCMCB_Lever)
        ' The lever below is two groups of three 1.5-high bars. The State0 group stacks them from
        ' Y 5 to 9.5 and the State1 group from Y -1.5 to 3, so the two positions are 6.5 apart (5
        ' minus -1.5). Y 6 of the On bases falls inside the State0 group and Y 2 of the Off bases
        ' inside the State1 group. Each bar is inset 0.5 from both sides: X -9.5 with width 19
        ' ends at 9.5. Every other layer here uses State Always.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 5, 6, CCMCB_Lever)

        'Type lever: General
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State0,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 5, .Width = 19, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 6.5, .Width = 19, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 8, .Width = 19, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'Type lever: Position Off
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State1,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = -1.5, .Width = 19, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 0, .Width = 19, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -9.5, .Y1 = 1.5, .Width = 19, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'ID Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 4.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_ID),
                             .StyleShape = New clsStyleShape()})

    End Sub


    ''' <summary>
    ''' Three-module variant of the two-module Sub, spanning X -15 to 15 with the same Y layout.
    ''' Vertical dividers at X -5 and 5 fall on the boundaries between the modules -15 to -5, -5 to
    ''' 5 and 5 to 15. Lever bars start at -14.5 with width 29, keeping the 0.5 inset. The ID field
    ''' is filled with CCGrey05, not CCMCB_ID as in the two- and four-module Subs, so changing
    ''' CCMCB_ID leaves this device's ID field unchanged.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevLever3M(obj As clsObject)
        'Type Back Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = 30, .Height = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = 10, .Width = 30, .Height = 10}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Back),
                             .StyleShape = New clsStyleShape()})

        'Type Front Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = 30, .Height = 20}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Front),
                             .StyleShape = New clsStyleShape()})

        'Type Line (border)
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = 10, .X2 = 15, .Y2 = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .X2 = -5, .Y2 = 20},
                                 New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -20, .X2 = 5, .Y2 = 20}},
                             .StyleColor = New clsStyleColor(CCMCB_Lines, Color.Transparent),
                             .StyleShape = New clsStyleShape()})

        'Mounting Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = 30, .Height = 40}},
                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                             .StyleShape = New clsStyleShape()})

        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, -15)
        ' One screw per strip at each module centre, X -10, 0 and 10. Y -15 and 15 are again the
        ' midpoints of the back strips.
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 10, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 10, 15)

        'Mounting On / Off Base
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -10, 2, CCMCB_Lever)
        ' Off bases at Y 2 and On bases at Y 6 for each of the three module centres, the same Y
        ' positions used for two modules.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 0, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 10, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -10, 6, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 0, 6, CCMCB_Lever)
        ' The three On bases mirror the Off bases. The State0 bar group that follows runs from X
        ' -14.5 to 14.5, so it spans all three base X positions.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 10, 6, CCMCB_Lever)

        'Type lever: General
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State0,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 5, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 6.5, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 8, .Width = 29, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'Type lever: Position Off
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State1,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = -1.5, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 0, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 1.5, .Width = 29, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})


        'ID Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = 30, .Height = 4.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                             .StyleShape = New clsStyleShape()})

    End Sub


    ''' <summary>
    ''' Matches the three-module Sub in footprint, dividers, lever bars, lever bases, CCGrey05 ID
    ''' fill and layer order. Only the screw layout differs: the first two modules keep one centre
    ''' screw per strip, while the third gets two, giving eight screws instead of six. The two Subs
    ''' share no helper for their common layers, so a change to those layers has to be repeated in
    ''' both to keep them alike.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevLever3MCompact(obj As clsObject)
        'Type Back Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = 30, .Height = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = 10, .Width = 30, .Height = 10}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Back),
                             .StyleShape = New clsStyleShape()})

        'Type Front Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = 30, .Height = 20}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Front),
                             .StyleShape = New clsStyleShape()})

        'Type Line (border)
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = 10, .X2 = 15, .Y2 = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .X2 = -5, .Y2 = 20},
                                 New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -20, .X2 = 5, .Y2 = 20}},
                             .StyleColor = New clsStyleColor(CCMCB_Lines, Color.Transparent),
                             .StyleShape = New clsStyleShape()})

        'Mounting Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -20, .Width = 30, .Height = 40}},
                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                             .StyleShape = New clsStyleShape()})

        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -10, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15)
        ' The third module runs from X 5 to 15. Instead of one screw at its centre 10, it gets two
        ' at its quarter points: 7.5 (midway between 5 and 10) and 12.5 (midway between 10 and
        ' 15). Each of these again appears in both strips, at Y -15 and 15.
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 12.5, -15)
        ' This gives eight screw calls, as many as the four-module Sub, on a footprint only 30
        ' wide.
        SetDrawInfo_Mounting_ScrewCompact(obj, 12.5, 15)

        'Mounting On / Off Base
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -10, 2, CCMCB_Lever)
        ' Lever bases stay at the three module centres -10, 0 and 10, as in the non-compact Sub.
        ' The split screws of the third module therefore do not move its lever base, which sits at
        ' 10 between the screws at 7.5 and 12.5.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 0, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 10, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -10, 6, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 0, 6, CCMCB_Lever)
        ' Off bases come before On bases here too, so apart from the two extra screw calls this
        ' Sub appends its entries in the same sequence as the three-module Sub.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 10, 6, CCMCB_Lever)

        'Type lever: General
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State0,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 5, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 6.5, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 8, .Width = 29, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'Type lever: Position Off
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State1,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = -1.5, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 0, .Width = 29, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -14.5, .Y1 = 1.5, .Width = 29, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'ID Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -10, .Width = 30, .Height = 4.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCGrey05),
                             .StyleShape = New clsStyleShape()})


    End Sub


    ''' <summary>
    ''' Four-module variant spanning X -20 to 20, with dividers at -10, 0 and 10 between the modules
    ''' -20 to -10, -10 to 0, 0 to 10 and 10 to 20. Lever bars run from -19.5 with width 39. The
    ''' middle Off bar is written with Y -0.0, which as a Double compares equal to 0, the value the
    ''' other Subs use. The ID field uses CCMCB_ID, as the two-module Sub does.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevLever4M(obj As clsObject)
        'Type Back Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .Width = 40, .Height = 10}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Back),
                             .StyleShape = New clsStyleShape()})

        'Type Front Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 20}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCMCB_Front),
                             .StyleShape = New clsStyleShape()})

        'Type Line (border)
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .X2 = 20, .Y2 = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .X2 = -10, .Y2 = 20},
                                 New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -20, .X2 = 0, .Y2 = 20},
                                 New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -20, .X2 = 10, .Y2 = 20}},
                             .StyleColor = New clsStyleColor(CCMCB_Lines, Color.Transparent),
                             .StyleShape = New clsStyleShape()})

        'Mounting Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 40}},
                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                             .StyleShape = New clsStyleShape()})

        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -15, -15)
        ' Eight screws, one per strip at each module centre: X -15, -5, 5 and 15, the midpoints of
        ' the four 10-unit spans.
        SetDrawInfo_Mounting_ScrewCompact(obj, -15, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 15, -15)
        ' The outermost screws at X -15 and 15 sit 5 inside the footprint edges at -20 and 20.
        ' This is the same margin that X -5 and 5 keep from the edges in the two-module Sub.
        SetDrawInfo_Mounting_ScrewCompact(obj, 15, 15)

        'Mounting On / Off Base
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -15, 2, CCMCB_Lever)
        ' All four Off bases at Y 2 are appended before the four On bases at Y 6, the same
        ' ordering as the smaller Subs.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -5, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 5, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 15, 2, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -15, 6, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -5, 6, CCMCB_Lever)
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 5, 6, CCMCB_Lever)
        ' After the bases, the lever bar groups span X -19.5 to 19.5. State0 bars stay at Y 5 to
        ' 9.5 and State1 bars at -1.5 to 3, as in every Sub here, so only X scales with module
        ' count.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 15, 6, CCMCB_Lever)

        'Type lever: General
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State0,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 5, .Width = 39, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 6.5, .Width = 39, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 8, .Width = 39, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'Type lever: Position Off
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State1,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = -1.5, .Width = 39, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = -0.0, .Width = 39, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -19.5, .Y1 = 1.5, .Width = 39, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCMCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'ID Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = Enum_DrawInfoState.Always,
                        .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 4.5}},
                        .StyleColor = New clsStyleColor(Color.Black, CCMCB_ID),
                        .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Single-module residual-current device from X -5 to 5, coloured only from the CCRCCB_ values.
    ''' With one module there is no vertical divider, so the line layer has just the horizontal edge
    ''' at Y 10. After the ID field (Y -10 to -5.5) it adds a rounded test button from X -2.5 to 2.5
    ''' and Y -5 to -2. It also adds a 'T' anchored Center_Middle at (0, -3.35), close to the
    ''' button's vertical centre of -3.5. GL_Text reads .StyleColor and .StyleText from the same
    ''' initializer, so those two must stay listed before GL_Text.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevRCCB1MCompact(obj As clsObject)
        'Type Back Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCRCCB_Back),
                             .StyleShape = New clsStyleShape()})

        'Type Front Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
                             .StyleColor = New clsStyleColor(Color.Transparent, CCRCCB_Front),
                             .StyleShape = New clsStyleShape()})

        'Type Line (border)
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10}},
                             .StyleColor = New clsStyleColor(CCRCCB_Lines, Color.Transparent),
                             .StyleShape = New clsStyleShape()})

        'Mounting Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
                             .StyleColor = New clsStyleColor().WithBlackTransparent(),
                             .StyleShape = New clsStyleShape()})

        'Screw
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -15)
        ' A single 10-wide module still gets two screws per strip, at X -2.5 and 2.5. These are
        ' the quarter points of -5 to 5, the same split the compact three-module Sub uses for its
        ' last module.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -15)
        ' The screws use the same ScrewCompact helper as the breaker Subs. No colour is passed to
        ' it, so their look does not follow the CCRCCB_ values.
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 15)

        'Mounting On / Off Base
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 0, 2, CCRCCB_Lever)
        ' One Off base at Y 2 and one On base at Y 6, both at the module centre X 0 and coloured
        ' CCRCCB_Lever. The lever bars that follow are 9 wide from X -4.5, keeping the 0.5 inset.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 0, 6, CCRCCB_Lever)

        'Type lever: General
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State0,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 5, .Width = 9, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 6.5, .Width = 9, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 8, .Width = 9, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCRCCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'Type lever: Position Off
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.State1,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = -1.5, .Width = 9, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 0, .Width = 9, .Height = 1.5},
                                 New clsDrawInfoXYWHR With {.X1 = -4.5, .Y1 = 1.5, .Width = 9, .Height = 1.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCRCCB_Lever),
                             .StyleShape = New clsStyleShape()})

        'ID Field
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
                             .StyleColor = New clsStyleColor(Color.Black, CCRCCB_ID),
                             .StyleShape = New clsStyleShape()})

        'Test Button: General
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .Width = 5, .Height = 3}},
                             .StyleColor = New clsStyleColor(Color.Black, CCRCCB_TestButton),
                             .StyleShape = New clsStyleShape()})

        'Type button: T
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Text,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3.35}},
                             .StyleColor = New clsStyleColor(CCRCCB_TestButtonText, Color.Transparent),
                             .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial,
                                                           clsStyleText.Enum_StyleText_FontSize.Pt18,
                                                           True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                             .GL_Text = New clsGLText("T", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})


    End Sub


#End Region 'DIN Device 

End Module
