' Holds the colour palette for each mounted device type as public, mutable module-level Color
' fields, and builds vector drawings by appending clsDrawInfo entries to a clsObject's DrawInfo
' list. Each entry pairs a visibility state (Always, State0 or State1) with a primitive (rounded
' rectangle, rectangle, line, line loop or circle), a list of clsDrawInfoXYWHR geometry records in
' coordinates centred on the origin, and a stroke/fill style. The energy-meter procedures also
' call the shared lever-base and screw helpers, which add their own entries at given offsets
' between the entries built here. Nothing is cleared first, so calling a procedure twice for the
' same object appends a second full copy of its shapes.
Partial Module mdl_DataDrawInfo_Mounting

    ' declare color codes for all styles
    '----------------------------------------------------------------------------------

    'Farbcode Energy Meter 
    '-----------------
    Public CCScrew As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Reddish colour kept in its own field; unlike the LimeGreen display fill in the energy-meter
    ''' procedures, it is read only through this name.
    ''' </summary>
    Public CCLeverOn As Color = Color.FromArgb(CType(255, Byte), CType(231, Byte), CType(78, Byte), CType(78, Byte))
    ''' <summary>
    ''' Uses the same named colour, LimeGreen, that the energy-meter procedures set directly as the
    ''' display fill. Changing this field does not change that display, because those procedures use
    ''' Color.LimeGreen and not this field.
    ''' </summary>
    Public CCLeverOff As Color = Color.LimeGreen
    ''' <summary>
    ''' Stroke for the thin inner divider lines of the energy-meter interface. Those entries pair it
    ''' with a Transparent fill, so only the line colour shows. It is a middle grey, darker than the
    ''' 243 front grey and lighter than the 65 ID grey.
    ''' </summary>
    Public CCEnergyMet_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Fill of the strip along the top edge of the energy-meter interface, drawn with a black
    ''' outline. In the single-phase layout it spans x −10..10; in the three-phase layout it spans
    ''' −20..20.
    ''' </summary>
    Public CCEnergyMet_ID As Color = Color.FromArgb(CType(255, Byte), CType(65, Byte), CType(65, Byte), CType(65, Byte))

    'Farbcode MCB 
    '-----------------
    Public CCMCB_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' The device blocks below reuse one set of greys: 230 for back, 243 for front and 148 for
    ''' lines. Each is a separate field, and Color is a value type, so reassigning one device's
    ''' field leaves every other device's colour unchanged.
    ''' </summary>
    Public CCMCB_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey shared in value with every other device's "_Lines" field.
    ''' </summary>
    Public CCMCB_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Holds the same ARGB values as CCMCB_ID and CCEnergyMet_ID. Changing one does not change the
    ''' others.
    ''' </summary>
    Public CCMCB_Lever As Color = Color.FromArgb(CType(255, Byte), CType(65, Byte), CType(65, Byte), CType(65, Byte))
    ''' <summary>
    ''' Same dark grey as the lever, kept as its own field so the ID colour can differ later without
    ''' affecting the lever.
    ''' </summary>
    Public CCMCB_ID As Color = Color.FromArgb(CType(255, Byte), CType(65, Byte), CType(65, Byte), CType(65, Byte))

    'Farbcode RCCB
    '-----------------
    Public CCRCCB_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Same greys as the MCB block. Only the test button, lever and ID colours set the RCCB palette
    ''' apart.
    ''' </summary>
    Public CCRCCB_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey, same value as the other devices' line fields.
    ''' </summary>
    Public CCRCCB_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Named system colour for the test button, paired with the white text colour below.
    ''' </summary>
    Public CCRCCB_TestButton As Color = Color.Crimson
    ''' <summary>
    ''' Text colour meant to contrast with the Crimson test button.
    ''' </summary>
    Public CCRCCB_TestButtonText As Color = Color.White
    ''' <summary>
    ''' Lever and ID share RoyalBlue, but they are separate fields.
    ''' </summary>
    Public CCRCCB_Lever As Color = Color.RoyalBlue
    ''' <summary>
    ''' Same RoyalBlue as the RCCB lever.
    ''' </summary>
    Public CCRCCB_ID As Color = Color.RoyalBlue

    'Farbcode Fuse Switch Disconnector
    '-----------------
    Public CCFuseSDisc_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Front grey, identical in value to CCFuseSDisc_FuseGrey3.
    ''' </summary>
    Public CCFuseSDisc_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey, the same 148 level as the other devices.
    ''' </summary>
    Public CCFuseSDisc_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Crimson, the same named colour as the fuse-switch ID and the RCCB test button.
    ''' </summary>
    Public CCFuseSDisc_Lever As Color = Color.Crimson
    ''' <summary>
    ''' Darkest of three fuse greys, at 168. The next two step up to 217 and 243, giving a
    ''' light-to-dark shading set for the fuse body.
    ''' </summary>
    Public CCFuseSDisc_FuseGrey1 As Color = Color.FromArgb(CType(255, Byte), CType(168, Byte), CType(168, Byte), CType(168, Byte))
    ''' <summary>
    ''' Middle fuse grey, at 217. It has the same value as CCFuseSDisc_FuseDamagedGrey.
    ''' </summary>
    Public CCFuseSDisc_FuseGrey2 As Color = Color.FromArgb(CType(255, Byte), CType(217, Byte), CType(217, Byte), CType(217, Byte))
    ''' <summary>
    ''' Lightest fuse grey, at 243. It equals the front grey, so a fuse part drawn in it blends with
    ''' the front face.
    ''' </summary>
    Public CCFuseSDisc_FuseGrey3 As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' The only palette colour with alpha 128 instead of 255, so it is about half transparent.
    ''' Whatever is drawn beneath it stays visible and is tinted red.
    ''' </summary>
    Public CCFuseSDisc_FuseDamagedRed As Color = Color.FromArgb(CType(128, Byte), CType(255, Byte), CType(0, Byte), CType(0, Byte))
    ''' <summary>
    ''' Same RGB as FuseGrey2, stored separately for the damaged-fuse drawing.
    ''' </summary>
    Public CCFuseSDisc_FuseDamagedGrey As Color = Color.FromArgb(CType(255, Byte), CType(217, Byte), CType(217, Byte), CType(217, Byte))
    ''' <summary>
    ''' ID colour, the same Crimson as the lever.
    ''' </summary>
    Public CCFuseSDisc_ID As Color = Color.Crimson

    'Farbcode ContactorModular
    '-----------------
    Public CCContactMod_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Same 243 front grey as the other devices.
    ''' </summary>
    Public CCContactMod_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey.
    ''' </summary>
    Public CCContactMod_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' The only non-grey colour in the modular-contactor palette, a blue-violet ID colour.
    ''' </summary>
    Public CCContactMod_ID As Color = Color.FromArgb(CType(255, Byte), CType(83, Byte), CType(83, Byte), CType(198, Byte))

    'Farbcode ContactorIndustric
    ' 2 colors: Dark (see below) and Bright
    ' Dark: can be switched by the variable below
    Public CCContactInd_Dark As Boolean = True
    ''' <summary>
    ''' Module fields are initialised once, in text order, when the module is first used. This If()
    ''' therefore reads CCContactInd_Dark at that moment, and setting the flag later does not
    ''' recompute Back or Front. To switch themes at run time, these two fields must be reassigned
    ''' as well.
    ''' </summary>
    Public CCContactInd_Back As Color = If(CCContactInd_Dark, Color.FromArgb(CType(255, Byte), CType(49, Byte), CType(55, Byte), CType(64, Byte)), Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte)))
    ''' <summary>
    ''' Evaluated together with Back, so the dark and bright pairs always match as long as both are
    ''' set from the same flag value.
    ''' </summary>
    Public CCContactInd_Front As Color = If(CCContactInd_Dark, Color.FromArgb(CType(255, Byte), CType(72, Byte), CType(81, Byte), CType(94, Byte)), Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte)))
    ''' <summary>
    ''' Does not depend on the Dark flag, so lines keep the 148 grey on both the dark and bright
    ''' bodies.
    ''' </summary>
    Public CCContactInd_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Fixed light grey, the same 230 value as the bright-theme back. It does not follow the Dark
    ''' flag.
    ''' </summary>
    Public CCContactInd_Locking As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' LED colours for off, red and green. The timer block repeats the same three values in its own
    ''' fields.
    ''' </summary>
    Public CCContactInd_LedOff As Color = Color.White
    ''' <summary>
    ''' Light red, identical in value to CCTimer_LedRed.
    ''' </summary>
    Public CCContactInd_LedRed As Color = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(102, Byte), CType(102, Byte))
    ''' <summary>
    ''' Bright green, identical in value to CCTimer_LedGreen.
    ''' </summary>
    Public CCContactInd_LedGreen As Color = Color.FromArgb(CType(255, Byte), CType(102, Byte), CType(255, Byte), CType(51, Byte))
    ''' <summary>
    ''' Dark green ID colour.
    ''' </summary>
    Public CCContactInd_ID As Color = Color.FromArgb(CType(255, Byte), CType(0, Byte), CType(128, Byte), CType(43, Byte))

    'Farbcode Relay and RelayPlug
    '-----------------
    Public CCRelayPlug_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Same front grey as the other devices.
    ''' </summary>
    Public CCRelayPlug_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey.
    ''' </summary>
    Public CCRelayPlug_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Blue ID for the plain relay/plug.
    ''' </summary>
    Public CCRelayPlug_ID As Color = Color.FromArgb(CType(255, Byte), CType(51, Byte), CType(153, Byte), CType(255, Byte))
    ''' <summary>
    ''' Lighter blue for the plug body, paired with the ID colour above.
    ''' </summary>
    Public CCRelayPlug_Body As Color = Color.FromArgb(CType(255, Byte), CType(153, Byte), CType(204, Byte), CType(255, Byte))
    ''' <summary>
    ''' Separate ID and body pair for the latching variant, in teal instead of blue.
    ''' </summary>
    Public CCRelayPlugLatch_ID As Color = Color.FromArgb(CType(255, Byte), CType(0, Byte), CType(153, Byte), CType(153, Byte))
    ''' <summary>
    ''' Lighter teal body colour, matching the latch ID above.
    ''' </summary>
    Public CCRelayPlugLatch_Body As Color = Color.FromArgb(CType(255, Byte), CType(51, Byte), CType(204, Byte), CType(204, Byte))

    'Farbcode Timer
    '-----------------
    Public CCTimer_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Same front grey as the other devices.
    ''' </summary>
    Public CCTimer_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey.
    ''' </summary>
    Public CCTimer_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' The three timer LED colours copy the industrial contactor's values but are independent
    ''' fields.
    ''' </summary>
    Public CCTimer_LedOff As Color = Color.White
    ''' <summary>
    ''' Same light red as CCContactInd_LedRed.
    ''' </summary>
    Public CCTimer_LedRed As Color = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(102, Byte), CType(102, Byte))
    ''' <summary>
    ''' Same bright green as CCContactInd_LedGreen.
    ''' </summary>
    Public CCTimer_LedGreen As Color = Color.FromArgb(CType(255, Byte), CType(102, Byte), CType(255, Byte), CType(51, Byte))
    ''' <summary>
    ''' Orange ID colour, a named system colour.
    ''' </summary>
    Public CCTimer_ID As Color = Color.Orange

    'Farbcode Trafo
    '-----------------
    Public CCTrafo_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Same front grey as the other devices.
    ''' </summary>
    Public CCTrafo_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey.
    ''' </summary>
    Public CCTrafo_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))
    ''' <summary>
    ''' Brown ID colour for the transformer.
    ''' </summary>
    Public CCTrafo_ID As Color = Color.FromArgb(CType(255, Byte), CType(102, Byte), CType(51, Byte), CType(0, Byte))

    'neutral link
    Public CCNeutralLink_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' Neutral link has only back, front and line colours and no ID colour.
    ''' </summary>
    Public CCNeutralLink_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))
    ''' <summary>
    ''' Line grey.
    ''' </summary>
    Public CCNeutralLink_Lines As Color = Color.FromArgb(CType(255, Byte), CType(148, Byte), CType(148, Byte), CType(148, Byte))

    'DIN-Rail
    '-----------------
    Public CCDINRail_Back As Color = Color.FromArgb(CType(255, Byte), CType(230, Byte), CType(230, Byte), CType(230, Byte))
    ''' <summary>
    ''' The DIN rail has only back and front greys, with no line or ID colour.
    ''' </summary>
    Public CCDINRail_Front As Color = Color.FromArgb(CType(255, Byte), CType(243, Byte), CType(243, Byte), CType(243, Byte))

    '----------------------------------------------------------------------------------
    '----- Assign DrawInfo

    ''' <summary>
    ''' Sets graphical draw information for the Mounting category object.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_EnergyMetLN(obj As clsObject)

        'Energy Meter Body
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -30, .Y1 = -40, .Width = 60, .Height = 80}
                         },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                       })

        'Energy Meter Display
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -20, .Y1 = -30, .Width = 40, .Height = 15}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, Color.LimeGreen),
                         .StyleShape = New clsStyleShape()
                       })

        'Interface
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = 7.5, .Width = 25, .Height = 20},
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = 30, .Width = 25, .Height = 10}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                         .StyleShape = New clsStyleShape()
                       })

        'Interface Lines
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -10, .Y1 = 7.5, .X2 = -10, .Y2 = 27.5},
                             New clsDrawInfoXYWHR() With {.X1 = 10, .Y1 = 7.5, .X2 = 10, .Y2 = 27.5}
                         },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                       })
        ' Added after the black outer divider lines. This centre line at x=0 uses the lighter
        ' energy-meter line grey with a transparent fill, so it reads as a finer division. It
        ' splits the 25-wide interface (x −12.5..12.5) into two 10-unit columns between the outer
        ' lines at x=±10.
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 7.5, .X2 = 0, .Y2 = 27.5}
                         },
                         .StyleColor = New clsStyleColor(CCEnergyMet_Lines, Color.Transparent),
                         .StyleShape = New clsStyleShape()
                       })

        'DIN-Schienenzapfen-links
        '-----------------
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -5, 19.5, CCBlue)
        ' Puts the lever bases at x=±5, the centres of the two columns split by the centre line at
        ' x=0. Each call appends its entries at this point in the list, after the interface lines.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 5, 19.5, CCBlue)

        'DIN-Schienenhebel-links
        '-----------------
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -5, 23.5, CCBlue)
        ' Same x positions as the bases above, but 4 units further in y (23.5 against 19.5). The
        ' screws further down also reuse x=±5.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 5, 23.5, CCBlue)

        '2 Hebelausformungen links
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -9.5, .Y1 = 22.5, .Width = 19, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -9.5, .Y1 = 24, .Width = 19, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -9.5, .Y1 = 25.5, .Width = 19, .Height = 1.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCBlue),
                         .StyleShape = New clsStyleShape()
                       })
        ' Same three 1.5-high bars as the State0 entry above, shifted by −6.5 in y: 16..20.5 here
        ' against 22.5..27 there. The bars touch (16+1.5=17.5, 17.5+1.5=19), forming one 4.5-high
        ' grip 19 wide (x −9.5..9.5). Only the State0/State1 tag picks which position applies.
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -9.5, .Y1 = 16, .Width = 19, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -9.5, .Y1 = 17.5, .Width = 19, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -9.5, .Y1 = 19, .Width = 19, .Height = 1.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCBlue),
                         .StyleShape = New clsStyleShape()
                       })

        '####################################################################################################

        'Energy Meter Klemmen unten
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -10, .Y1 = 7.5, .Width = 20, .Height = 4.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCEnergyMet_ID),
                         .StyleShape = New clsStyleShape()
                       })

        'Screws
        '-----------------
        SetDrawInfo_Mounting_Screw(obj, -5, 35)
        ' Screws sit at y=35, the vertical centre of the lower interface rectangle (y 30, height
        ' 10). They line up in x with the lever columns at ±5.
        SetDrawInfo_Mounting_Screw(obj, 5, 35)
    End Sub

    ''' <summary>
    ''' Sets graphical draw information for the Mounting category object.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_EnergyMetLLLN(obj As clsObject)

        'Energy Meter Body
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -30, .Y1 = -40, .Width = 60, .Height = 80}
                         },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                       })

        'Energy Meter Display
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -20, .Y1 = -30, .Width = 40, .Height = 15}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, Color.LimeGreen),
                         .StyleShape = New clsStyleShape()
                       })

        'Interface
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -22.5, .Y1 = 7.5, .Width = 45, .Height = 20},
                             New clsDrawInfoXYWHR() With {.X1 = -22.5, .Y1 = 30, .Width = 45, .Height = 10}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                         .StyleShape = New clsStyleShape()
                       })

        'Interface Lines
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -20, .Y1 = 7.5, .X2 = -20, .Y2 = 27.5},
                             New clsDrawInfoXYWHR() With {.X1 = 20, .Y1 = 7.5, .X2 = 20, .Y2 = 27.5}
                         },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                       })
        ' The outer black lines at x=±20 and these three lighter lines at −10, 0 and 10 split the
        ' 45-wide interface (x −22.5..22.5) into four 10-unit columns: −20..−10, −10..0, 0..10 and
        ' 10..20. Their centres, ±15 and ±5, are the x positions used below for lever bases and
        ' screws.
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -10, .Y1 = 7.5, .X2 = -10, .Y2 = 27.5},
                             New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 7.5, .X2 = 0, .Y2 = 27.5},
                             New clsDrawInfoXYWHR() With {.X1 = 10, .Y1 = 7.5, .X2 = 10, .Y2 = 27.5}
                         },
                         .StyleColor = New clsStyleColor(CCEnergyMet_Lines, Color.Transparent),
                         .StyleShape = New clsStyleShape()
                       })

        'DIN-Schienenzapfen-links
        '-----------------
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -15, 19.5, CCBlue)
        ' Second of four column-centred lever bases, at x=−5, inside the −10..0 column.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, -5, 19.5, CCBlue)
        ' Third lever base, at x=5, centred in the 0..10 column.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 5, 19.5, CCBlue)
        ' Fourth lever base, at x=15, centred in the 10..20 column.
        SetDrawInfo_Mounting_LeverBaseOffDIN(obj, 15, 19.5, CCBlue)

        'DIN-Schienenhebel-links
        '-----------------
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -15, 23.5, CCBlue)
        ' Lever parts for the four columns follow the same x order as the bases, 4 units further
        ' in y at 23.5.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, -5, 23.5, CCBlue)
        ' Lever part at x=5, the 0..10 column.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 5, 23.5, CCBlue)
        ' Lever part at x=15, the 10..20 column.
        SetDrawInfo_Mounting_LeverBaseOnDIN(obj, 15, 23.5, CCBlue)

        '2 Hebelausformungen links
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.State0,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -19.5, .Y1 = 22.5, .Width = 39, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -19.5, .Y1 = 24, .Width = 39, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -19.5, .Y1 = 25.5, .Width = 39, .Height = 1.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCBlue),
                         .StyleShape = New clsStyleShape()
                       })
        ' Widened counterpart of the single-phase State1 grip: 39 wide (x −19.5..19.5) instead of
        ' 19, so it spans all four columns. As in that layout, the bars run 16..20.5 here against
        ' 22.5..27 in the State0 entry.
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.State1,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -19.5, .Y1 = 16, .Width = 39, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -19.5, .Y1 = 17.5, .Width = 39, .Height = 1.5},
                             New clsDrawInfoXYWHR() With {.X1 = -19.5, .Y1 = 19, .Width = 39, .Height = 1.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCBlue),
                         .StyleShape = New clsStyleShape()
                       })

        '####################################################################################################

        'Energy Meter Klemmen unten
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -20, .Y1 = 7.5, .Width = 40, .Height = 4.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCEnergyMet_ID),
                         .StyleShape = New clsStyleShape()
                       })

        'Screws
        '-----------------
        SetDrawInfo_Mounting_Screw(obj, -15, 35)
        ' Four screws at y=35, one per column centre (−15, −5, 5, 15), inside the lower interface
        ' band y 30..40.
        SetDrawInfo_Mounting_Screw(obj, -5, 35)
        ' Screw at x=5, centre of the 0..10 column.
        SetDrawInfo_Mounting_Screw(obj, 5, 35)
        ' Screw at x=15, centre of the 10..20 column.
        SetDrawInfo_Mounting_Screw(obj, 15, 35)
    End Sub

    ''' <summary>
    ''' Sets graphical draw information for the Mounting category object.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_GroundingCross(obj As clsObject)

        'Back
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -15, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = 07.5},
                             New clsDrawInfoXYWHR() With {.X1 = 12.5, .Y1 = 07.5},
                             New clsDrawInfoXYWHR() With {.X1 = 12.5, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = 15, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = 15, .Y1 = 65},
                             New clsDrawInfoXYWHR() With {.X1 = -15, .Y1 = 65}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(CType(255, Byte), CType(153, Byte), CType(102, Byte), CType(51, Byte))),
                         .StyleShape = New clsStyleShape().WithoutBorder
                       })
        ' The back outline just before this spans x −15..15 and y −10..65, with a notch cut from x
        ' −12.5..12.5 down to y 7.5, leaving two 2.5-wide prongs. This silver loop is a 5-wide
        ' strip (x −2.5..2.5) running from y −5 to 50 and then tapering to a point at (0, 60). The
        ' black line entry that follows draws its centre line over the same −5..60 span.
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -5},
                             New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = -5},
                             New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = 50},
                             New clsDrawInfoXYWHR() With {.X1 = 00, .Y1 = 60},
                             New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = 50}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCSilver),
                         .StyleShape = New clsStyleShape()
                       })

        'Lines
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -15, .Y1 = -10, .X2 = -12.5, .Y2 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = +15, .Y1 = -10, .X2 = +12.5, .Y2 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = 00, .Y1 = -5, .X2 = 00, .Y2 = 60}
                         },
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()
                       })

        'Front
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = -8.5, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = -8.5, .Y1 = -8.5},
                             New clsDrawInfoXYWHR() With {.X1 = -11, .Y1 = -8.5},
                             New clsDrawInfoXYWHR() With {.X1 = -11, .Y1 = 6},
                             New clsDrawInfoXYWHR() With {.X1 = 11, .Y1 = 6},
                             New clsDrawInfoXYWHR() With {.X1 = 11, .Y1 = -8.5},
                             New clsDrawInfoXYWHR() With {.X1 = 8.5, .Y1 = -8.5},
                             New clsDrawInfoXYWHR() With {.X1 = 8.5, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = 12.5, .Y1 = -10},
                             New clsDrawInfoXYWHR() With {.X1 = 12.5, .Y1 = 07.5},
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = 07.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte), CType(128, Byte))),
                         .StyleShape = New clsStyleShape()
                       })

        'connections
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -15, .Y1 = -1, .Width = 4, .Height = 2},
                             New clsDrawInfoXYWHR() With {.X1 = 11, .Y1 = -1, .Width = 4, .Height = 2}
                         },
                         .StyleColor = New clsStyleColor().WithBlack,
                         .StyleShape = New clsStyleShape().WithoutBorder
                       })

        'hole
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = 2.5, .Y1 = -2, .Width = 2.5, .Height = 4}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCSilver),
                         .StyleShape = New clsStyleShape()
                       })
        ' Two small circles at (4, −1) and (4, 1) sit inside the silver hole rectangle added just
        ' before (x 2.5..5, y −2..2). Only RadiusX is set, at 0.5, so the shape depends on how the
        ' Circle primitive uses that record's other fields.
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -1, .RadiusX = 0.5},
                             New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = +1, .RadiusX = 0.5}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte), CType(128, Byte))),
                         .StyleShape = New clsStyleShape()
                       })
    End Sub

    ''' <summary>
    ''' Sets graphical draw information for the Mounting category object.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_GroundingRCColumn(obj As clsObject)

        'Back
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -10, .Y1 = -67.5, .Width = 20, .Height = 62.5},
                             New clsDrawInfoXYWHR() With {.X1 = -12.5, .Y1 = -5, .Width = 25, .Height = 12.5} 'addon in front
                         },
                         .StyleColor = New clsStyleColor(Color.Black, CCSilver),
                         .StyleShape = New clsStyleShape().WithoutBorder
                       })

        'Line
        '-----------------
        obj.DrawInfo.Add(New clsDrawInfo() With {
                         .State = mdlDrawInfo.Enum_DrawInfoState.Always,
                         .Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                             New clsDrawInfoXYWHR() With {.X1 = -7.5, .Y1 = -67.5, .Width = 1, .Height = 75},
                             New clsDrawInfoXYWHR() With {.X1 = 6.5, .Y1 = -67.5, .Width = 1, .Height = 75},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -65.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -55.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -45.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -35.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -25.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -15.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = -5.5, .Width = 16, .Height = 1},
                             New clsDrawInfoXYWHR() With {.X1 = -8, .Y1 = 4.5, .Width = 16, .Height = 1}
                         },
                         .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte), CType(128, Byte))),
                         .StyleShape = New clsStyleShape()
                       })
    End Sub

End Module
