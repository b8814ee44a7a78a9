' Builds the vector drawings for a four-column fuseswitch-disconnector and three two-pole modular
' contactor variants by appending clsDrawInfo entries to the DrawInfo list of the clsObject passed
' in. Each entry pairs a primitive (rectangle, line, line strip or ellipse) with one or more
' coordinate records, a colour pair and a border style, and carries a State tag. Always entries
' form the fixed housing, while State0, State1 and State2 entries hold the parts that differ from
' state to state. Coordinates are centred on the device: x runs -20..20 for the fuseswitch and
' -5..5 for the contactors, and y runs -20..20 for all of them. Screws are added through
' SetDrawInfo_Mounting_ScrewCompact, and nothing here clears DrawInfo before appending.
Imports System.Drawing
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports BezierSegments = System.Collections.Generic.List(Of PdfSharp.Drawing.XPoint)
Partial Module mdl_DataDrawInfo_Mounting

#Region "Fuseswitch-Disconnector"
    ''' <summary>
    ''' Draws a 40-by-40 unit split into four 10-wide columns centred at x = -15, -5, 5 and 15, with
    ''' a screw above and below each column. State0 shows intact carriers and a low bar at y 0.5.
    ''' State1 has no carrier entries and moves the bar up to y -4.5. State2 shows dashed carriers
    ''' with red cores and keeps the raised bar. The line strip along the bottom of the front face
    ''' has a different height in State0 than in State1 and State2.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevFuseSDisc4M(obj As clsObject)
        ' Back bands cover the terminal zones y -20..-10 and 10..20. Transparent is passed as the
        ' first colour and the fill colour second, the same pattern every background fill here
        ' uses, while the Line entries reverse it.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .Width = 40, .Height = 10}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Back),
            .StyleShape = New clsStyleShape})
        ' The front face fills the 20-unit span between the two bands, y -10..10, across the full
        ' width.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 20}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCFuseSDisc_Front),
            .StyleShape = New clsStyleShape})
        ' The y = 10 line closes the front face against the lower band. The verticals at x = -10,
        ' 0 and 10 split the 40-unit width into four 10-unit columns, whose centres are reused by
        ' every per-column list below. No line is drawn at y = -10; the ID strip appended later
        ' begins there instead.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .X2 = 20, .Y2 = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -20, .X2 = -10, .Y2 = 20},
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -20, .X2 = 0, .Y2 = 20},
                                                         New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -20, .X2 = 10, .Y2 = 20}},
            .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        ' This gives one screw per column in each band. x is the column centre, and y = ±15 is the
        ' middle of each 10-unit band, for example -20..-10 for the upper band.
        SetDrawInfo_Mounting_ScrewCompact(obj, -15, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -15, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, -5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 15, -15)
        SetDrawInfo_Mounting_ScrewCompact(obj, 15, 15)
        ' Each State0 carrier is 8 wide and inset 1 unit from its column edges; the first spans x
        ' -19..-11 around centre -15. It covers y -4.5..0.5, starting 1 unit below the ID strip,
        ' which ends at -5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = -4.5, .Width = 8, .Height = 5},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = -4.5, .Width = 8, .Height = 5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -4.5, .Width = 8, .Height = 5},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = -4.5, .Width = 8, .Height = 5}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey1),
            .StyleShape = New clsStyleShape})
        ' Inner State0 windows are 5 by 2.5 and centred in each carrier, since -17.5 + 2.5 = -15.
        ' Their y range of -2..0.5 sits on the carrier's bottom edge.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17.5, .Y1 = -2, .Width = 5, .Height = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -2, .Width = 5, .Height = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -2, .Width = 5, .Height = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 12.5, .Y1 = -2, .Width = 5, .Height = 2.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey2),
            .StyleShape = New clsStyleShape})
        ' X1 lies on each column centre and Y1 = -2 on the top edge of the inner window. RadiusX
        ' 2.5 equals the window's half-width of 5 / 2.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Ellipse,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -2, .RadiusX = 2.5, .RadiusY = 2},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2, .RadiusX = 2.5, .RadiusY = 2},
                                                         New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -2, .RadiusX = 2.5, .RadiusY = 2},
                                                         New clsDrawInfoXYWHR With {.X1 = 15, .Y1 = -2, .RadiusX = 2.5, .RadiusY = 2}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseGrey3),
            .StyleShape = New clsStyleShape})
        ' In State2 the carriers are narrower and taller: 4 wide (x -17..-13 around -15) and y
        ' -2..8.5, so they extend below the State2 strip's raised level of 3.5 and nearly to its
        ' base at 9. The clsStyleShape overload supplies a 1 px dashed border.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17, .Y1 = -2, .Width = 4, .Height = 10.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = -2, .Width = 4, .Height = 10.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = -2, .Width = 4, .Height = 10.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 13, .Y1 = -2, .Width = 4, .Height = 10.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedGrey),
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})
        ' The red core sits inside each damaged carrier at y 1..5.5 with the same x range.
        ' BorderSize.None is passed together with Dashed, so the dashed frame comes only from the
        ' entry above.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -17, .Y1 = 1, .Width = 4, .Height = 4.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -7, .Y1 = 1, .Width = 4, .Height = 4.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = 1, .Width = 4, .Height = 4.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 13, .Y1 = 1, .Width = 4, .Height = 4.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_FuseDamagedRed),
            .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Dashed)})
        ' The State0 bar is 1 unit high and spans all four columns at y 0.5..1.5, directly under
        ' the carriers' bottom edge at 0.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 0.5, .Width = 40, .Height = 1}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
            .StyleShape = New clsStyleShape})
        ' The State1 bar is 2 units high at y -4.5..-2.5, the band where the State0 carriers
        ' start. No carrier entry is tagged State1, so nothing else occupies that space in this
        ' state.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -4.5, .Width = 40, .Height = 2}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
            .StyleShape = New clsStyleShape})
        ' State2 uses the same rectangle as State1. It has to be repeated because each entry holds
        ' a single State tag.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -4.5, .Width = 40, .Height = 2}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_Lever),
            .StyleShape = New clsStyleShape})
        ' The State0 strip is an 18-point square wave. It stays low at y 9 across each column (for
        ' example -19..-11) and rises to y 7 over the 2-unit gaps between columns and over the
        ' 1-unit end pieces at x ±20..±19.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 19, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 19, .Y1 = 7},
                                                         New clsDrawInfoXYWHR With {.X1 = 20, .Y1 = 7}},
            .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        ' The State1 strip uses the same x points, but its raised segments sit at y 3.5 instead of
        ' 7. Each notch is therefore 9 - 3.5 = 5.5 units deep instead of 2.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 19, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 19, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 20, .Y1 = 3.5}},
            .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        ' State2 repeats the State1 strip point for point. Edit both lists together, or the two
        ' states will stop matching.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State2,
            .Primitive = Enum_DrawInfoPrimitive.LineStrip,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -19, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -11, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -9, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 9, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 11, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 19, .Y1 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 19, .Y1 = 3.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 20, .Y1 = 3.5}},
            .StyleColor = New clsStyleColor(CCFuseSDisc_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        ' The ID strip spans the top of the front face, y -10..-5.5, at full width. It uses
        ' Color.Black as its first colour, unlike the background fills, which use Transparent. It
        ' is appended after every state entry.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 4.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCFuseSDisc_ID),
            .StyleShape = New clsStyleShape})
        ' The full 40-by-40 outline covers the whole footprint and is the last entry this sub
        ' appends. Its colours come from WithBlackTransparent, chained on a new clsStyleColor.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 40}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
    End Sub

#End Region
#Region "Contactor Mod"
    ''' <summary>
    ''' Draws a 10-wide unit with two normally open poles at x = -2.5 and 2.5. Always entries draw
    ''' the housing, the terminal lines, six screws, the fixed stubs of both poles and a vertical
    ''' stem at x = 0. The State0 and State1 entries switch the indicator between unfilled and gold
    ''' and change both blades from open to closed.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod2P2NO(obj As clsObject)
        ' This uses the same banding as the fuseswitch, narrowed to width 10: back bands at y
        ' -20..-10 and 10..20.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
            .StyleShape = New clsStyleShape})
        ' The front face spans y -10..10 between the bands.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
            .StyleShape = New clsStyleShape})
        ' Lines at y -15 and 15 split each band in half, and the line at y 10 closes the front
        ' face. As in the fuseswitch, no line is drawn at y -10.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
            .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        ' Here the outline is appended before the screws and pole lines, whereas the fuseswitch
        ' sub appends its outline last.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
        ' There are six screws. Each band gets one screw per pole x (±2.5) on the outer row at y
        ' ±18, plus a single left screw at y ±13, which is 5 units closer to the front face.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -13)
        ' These are the fixed pole parts. The stem at x = 0 is broken between y -3 and -1, the
        ' exact height of the indicator rectangle (-3 plus height 2). At each pole x, the stubs at
        ' 5..6 and 8..9 leave a 2-unit gap from y 6 to 8, which the blade entries below span.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' The State0 indicator is the rectangle x -2..2, y -3..-1, placed in the stem gap and
        ' styled with WithBlackTransparent.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
        ' State1 repeats the same rectangle with CCGold as the second colour. Its geometry must
        ' match the State0 entry so the stem gap is covered in both states.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape})
        ' Open blades run from (x-1, 5.5) down to the top of the lower stub at (x, 8); for the
        ' left pole that is -3.5 to -2.5. At y 6 the blade is about 0.8 units left of the upper
        ' stub end (x, 6), so the two do not touch.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' For closed blades the top moves to x-0.5 (for example -3 on the left pole), and a bar at
        ' y 6 from x-0.5 to x joins the blade to the upper stub end. Each pole therefore needs two
        ' segments in this state.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 6, .X2 = -2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = 6, .X2 = 2.5, .Y2 = 6}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' The ID strip spans y -10..-5.5, leaving a 1-unit gap above the stem, which starts at
        ' -4.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
            .StyleShape = New clsStyleShape})
    End Sub
    ''' <summary>
    ''' The housing, screws, stem and indicator match the 2NO sub; only the pole lines differ. The
    ''' left pole keeps the normally open drawing. The right pole has a fixed blade, and a State0
    ''' bar closes it, so the right pole's appearance changes in the opposite direction to the left
    ''' pole's.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod2P1NO1NC(obj As clsObject)
        ' From here through the screws the housing entries are identical to the 2NO sub. A change
        ' to the housing has to be repeated in all three contactor subs.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
            .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
            .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
            .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
        ' The screw layout is the same as in the 2NO sub: outer rows at y ±18 for both poles and a
        ' single left screw at y ±13.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -13)
        ' The Always list includes the right pole's blade, from (3.5, 5.5) to (2.5, 8), placed
        ' between its stubs. It leans right, the opposite way to the left pole's open blade, and
        ' it is the same in every state.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' The indicator is the same State0 and State1 pair as in the 2NO sub: the same rectangle,
        ' unfilled in State0.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
        ' The gold State1 fill uses the same geometry as the State0 rectangle above.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape})
        ' In State0 the left blade is open as in the 2NO sub. A bar at y 6 runs from the right
        ' upper stub end (2.5) to 3.5, crossing the fixed right blade at about x 3.3 and closing
        ' that pole.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 6, .X2 = 3.5, .Y2 = 6}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' State1 closes the left pole with the same two segments as the 2NO sub. No right-pole
        ' entry is tagged State1, so the y 6 bar is absent and the right pole shows only its fixed
        ' blade.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 6, .X2 = -2.5, .Y2 = 6}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' This ID strip is the same as in the other contactor subs: y -10..-5.5 at full width.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
            .StyleShape = New clsStyleShape})
    End Sub
    ''' <summary>
    ''' Same housing, screws and indicator as the 2NO sub. Both poles are normally closed, drawn
    ''' like the right pole of the 1NO1NC sub: a fixed Always blade and a State0 bar at y = 6.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevContactorMod2P2NC(obj As clsObject)
        ' The housing bands, front face, terminal lines and outline below repeat the 2NO sub entry
        ' for entry.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Back),
            .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}},
            .StyleColor = New clsStyleColor(Color.Transparent, CCContactMod_Front),
            .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -15, .X2 = 5, .Y2 = -15},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10},
                                                         New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 15, .X2 = 5, .Y2 = 15}},
            .StyleColor = New clsStyleColor(CCContactMod_Lines, Color.Transparent),
            .StyleShape = New clsStyleShape})
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
        ' The six screws use the same coordinates as in the 2NO and 1NO1NC subs.
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 13)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, -18)
        SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, -13)
        ' Both blades, from x+1 at y 5.5 to x at y 8, sit in the Always list, so neither moves
        ' between states.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4.5, .X2 = 0, .Y2 = -3},
                                                         New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1, .X2 = 0, .Y2 = 0.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5, .X2 = -2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 8, .X2 = -2.5, .Y2 = 9},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5, .X2 = 2.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 8},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 8, .X2 = 2.5, .Y2 = 9}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' The State0 indicator is the unfilled rectangle in the stem gap, x -2..2, y -3..-1.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleShape = New clsStyleShape})
        ' State1 repeats the indicator rectangle with a gold fill, as in the other contactor subs.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -3, .Width = 4, .Height = 2}},
            .StyleColor = New clsStyleColor(Color.Black, CCGold),
            .StyleShape = New clsStyleShape})
        ' The bars at y = 6 run from each upper stub end to x+1 and appear only in State0. No
        ' State1 line entry exists, so State1 shows the bare blades.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 6, .X2 = -1.5, .Y2 = 6},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 6, .X2 = 3.5, .Y2 = 6}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape})
        ' The ID strip is appended last in this sub, after the State0 bars, and spans y -10..-5.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 4.5}},
            .StyleColor = New clsStyleColor(Color.Black, CCContactMod_ID),
            .StyleShape = New clsStyleShape})
    End Sub

#End Region

End Module
