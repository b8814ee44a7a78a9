' Builds two vector symbols for one wall-mounted relay device by appending clsDrawInfo entries to
' the DrawInfo collection of a clsObject passed in. Both methods use one local coordinate frame.
' It holds a 30 by 23 housing from (-15,-17.5), a 30 by 7 strip joined to it at Y 5.5, and six
' screws at Y 8 spaced 5 apart from X -12.5 to 12.5. Entries tagged Always form the fixed outline.
' Entries tagged State0 to State7 hold eight alternative variants of the moving parts and are told
' apart only by their State value. The first method draws a flat face whose two contact gaps
' change per state, and the second draws a cut-away view whose per-state parts come from relay
' helper calls. Both group the states the same way, so states 1 and 2, 3 and 4, 5 and 6, and 0 and
' 7 share contact positions.
Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Appends the flat face in a fixed order: housing, strip with a small window, wire paths from
    ''' the six screw positions to two gaps near the centre, screws, and a dotted column. Then, for
    ''' each of eight states, it appends a rectangle under the window and the lever lines that
    ''' bridge or miss the gaps. obj.DrawInfo must already exist, and nothing is cleared first, so a
    ''' second call on the same object adds every entry again.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevRelay2P4St2(ByVal obj As clsObject)

        'Display
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -17.5, .Width = 30, .Height = 23}},
                            .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 205, 237, 250)),
                            .StyleShape = New clsStyleShape}) 'Housing

        ' The strip starts at Y 5.5, exactly where the housing ends (-17.5 + 23 = 5.5), so the two
        ' share an edge. The second rectangle spans X -1.2 to 1.2 and Y -3.5 to -1. The per-state
        ' rectangle has the same width and sits directly under it, from Y -1 to 4.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = 5.5, .Width = 30, .Height = 7}, 'Terminal
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -3.5, .Width = 2.4, .Height = 2.5}}, 'media
                            .StyleColor = New clsStyleColor(),
                            .StyleShape = New clsStyleShape}) 'Display

        ' Each wire starts at Y 5.5 on the strip edge above a screw and turns inward. The outer
        ' pair at X ±12.5 rise to Y -8.5 and the middle pair at X ±7.5 stop at Y -5, and both
        ' pairs end at X ±2.5. That leaves two gaps 5 wide for the per-state levers. The inner
        ' pair at X ±2.5 turn at Y 1.5 and end at X ±1.2, the side edges of the per-state
        ' rectangle. The last two segments meet at (0,-3.5) and form a triangle whose base corners
        ' sit on the window's lower edge.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -12.5, .Y1 = 5.5, .X2 = -12.5, .Y2 = -8.5}, 'Terminal screws
                            New clsDrawInfoXYWHR With {.X1 = -12.5, .Y1 = -8.5, .X2 = -2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = 12.5, .Y1 = 5.5, .X2 = 12.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = 12.5, .Y1 = -8.5, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 5.5, .X2 = -7.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 5.5, .X2 = 7.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 5.5, .X2 = -2.5, .Y2 = 1.5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -1.2, .Y2 = 1.5},
                            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 5.5, .X2 = 2.5, .Y2 = 1.5},
                            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.5, .X2 = 1.2, .Y2 = 1.5},
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .X2 = 0, .Y2 = -3.5}, 'Laterale Linien des Symbols am Display
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3.5, .X2 = 1.2, .Y2 = -1}},
                           .StyleColor = New clsStyleColor,
                           .StyleShape = New clsStyleShape}) 'Terminal screws

        ' Each screw centre matches a wire X value above, so the screws are 5 apart, and Y 8 lies
        ' inside the strip's span of 5.5 to 12.5. The helper gets only the object and a position.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -12.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 12.5, 8)

        ' Five dashes, each 0.5 long and 1 apart, run along X 0 from Y -4 to -8.5 between the
        ' window and the upper gap. Some states add a sixth dash from Y -9 to -9.5 to continue the
        ' column.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4, .X2 = 0, .Y2 = -4.5}, 'Wago Logo on Display
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -5.5},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -6, .X2 = 0, .Y2 = -6.5},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7, .X2 = 0, .Y2 = -7.5},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -8, .X2 = 0, .Y2 = -8.5}},
                           .StyleColor = New clsStyleColor,
                           .StyleShape = New clsStyleShape}) 'Details

        'Drawing of State
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' In State0 both gaps stay open. Each lever starts at X -3, offset 2.5 from its left
        ' wire's level (Y -11 against -8.5, Y -7.5 against -5), and slopes to the right wire end
        ' at (2.5,-8.5) or (2.5,-5). The extra dash at X 0 extends the dotted column one step.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -11, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -7.5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -9.5}},
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        ' Odd states fill the state rectangle with CCGold and even states keep the default
        ' clsStyleColor. So the fill changes at every state step, while the lever lines change
        ' only between pairs of states.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                           .StyleColor = New clsStyleColor(Color.Black, CCGold),
                           .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' State1 closes both gaps. Each lever starts at X -3, only 0.5 off its left wire's level,
        ' and ends on the right wire end. A 0.6 stub at X -2.5 crosses the lever near Y -8.95 and
        ' joins it to the left wire end at (-2.5,-8.5) or (-2.5,-5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -9, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -8.5, .X2 = -2.5, .Y2 = -9.1},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -5.5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -5.6}},
                           .StyleColor = New clsStyleColor,
                           .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' These are State1's four lever lines, so State1 and State2 differ only in the rectangle
        ' fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State2,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -9, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -8.5, .X2 = -2.5, .Y2 = -9.1},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -5.5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -5.6}},
                           .StyleColor = New clsStyleColor,
                           .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                            .StyleColor = New clsStyleColor(Color.Black, CCGold),
                            .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' In State3 the upper gap is closed with its stub, while the lower lever starts at
        ' (-3,-7.5) and stays open. State4 repeats these three lines with the default fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State3,
                            .Primitive = Enum_DrawInfoPrimitive.Line,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -9, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -8.5, .X2 = -2.5, .Y2 = -9.1},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -7.5, .X2 = 2.5, .Y2 = -5}},
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State4,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' These are the same three lines as State3, pairing an open lower gap with a closed upper
        ' one.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State4,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -9, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -8.5, .X2 = -2.5, .Y2 = -9.1},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -7.5, .X2 = 2.5, .Y2 = -5}},
                          .StyleColor = New clsStyleColor,
                          .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State5,
                           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                           .StyleColor = New clsStyleColor(Color.Black, CCGold),
                           .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' State5 inverts the State3 pattern. The upper lever starts at (-3,-11) and stays open,
        ' with the extra dotted-column dash, while the lower lever is closed with its stub.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State5,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -11, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -5.5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -5.6},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -9.5}},
                          .StyleColor = New clsStyleColor,
                          .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State6,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                            .StyleColor = New clsStyleColor,
                            .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' State6 reuses State5's four lines unchanged and differs from it only by the default
        ' rectangle fill.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State6,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -11, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -5.5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -5.6},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -9.5}},
                          .StyleColor = New clsStyleColor,
                          .StyleShape = New clsStyleShape}) 'Wago Logo on Display

        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State7,
                           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -1, .Width = 2.4, .Height = 5}},
                           .StyleColor = New clsStyleColor(Color.Black, CCGold),
                           .StyleShape = New clsStyleShape}) 'Triangle Orientation

        ' State7 opens both gaps like State0. It also adds a segment from (0,-4) to (0,-4.5), the
        ' same coordinates as the first always-drawn dash.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State7,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -11, .X2 = 2.5, .Y2 = -8.5},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -7.5, .X2 = 2.5, .Y2 = -5},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -4, .X2 = 0, .Y2 = -4.5},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -9, .X2 = 0, .Y2 = -9.5}},
                          .StyleColor = New clsStyleColor,
                          .StyleShape = New clsStyleShape}) 'Wago Logo on Display

    End Sub

    ''' <summary>
    ''' Appends the cut-away view of the same device. It draws the same housing, four CCGold
    ''' rectangles, a grey L-shaped outline around a hatched copper block, two small grey parts, and
    ''' five helper-built parts for each state. It finishes with a circle, the strip and the six
    ''' screws. Unlike the first method, the strip and screws come last instead of early.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevRelay2P4St2inview(ByVal obj As clsObject)

        'Display
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = -17.5, .Width = 30, .Height = 23}},
                            .StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 205, 237, 250)),
                            .StyleShape = New clsStyleShape}) 'Housing

        'semaphore
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -13.5, .Y1 = 5, .Width = 2, .Height = 2.5},
                            New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = 5, .Width = 2, .Height = 2.5},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -5, .Width = 1, .Height = 12.5}, 'cables
                            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -5, .Width = 1, .Height = 12.5}},
                            .StyleColor = New clsStyleColor(Color.Black, CCGold),
                            .StyleShape = New clsStyleShape}) 'Housing

        ' The six points trace a closed L-shaped outline 0.5 thick: an upright bar from X -3 to
        ' -2.5 spanning Y -10.5 to -4.5, joined to a base bar from Y -10.5 to -10 that reaches X
        ' 8.5. The gold rectangles added before it are centred at X -12.5, -7.5, -2.5 and 2.5 (for
        ' example -13.5 + 2/2 = -12.5). The two tall ones run from Y -5 to 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -4.5},
                            New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -10.5},
                            New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = -10.5},
                            New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = -10},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10},
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -4.5}},
                           .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                           .StyleShape = New clsStyleShape}) 'Housing

        ' The copper block spans X -2.5 to 3 and Y -10 to -5. Its left edge lies on the inner edge
        ' of the upright bar and its lower edge on the base bar, so it fills the inner corner of
        ' the L.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -10, .Width = 5.5, .Height = 5}},
                           .StyleColor = New clsStyleColor(Color.Black, CCCopper),
                           .StyleShape = New clsStyleShape}) 'Contact

        ' Eleven hatch lines start at each 0.5 step of X from -2.5 to 2.5. Each one shifts 0.5
        ' right over its height of 5, so the last ends at X 3 on the block's right edge and none
        ' leaves the block.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.Line,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -5, .X2 = -1.5, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -5, .X2 = -1, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -5, .X2 = -0.5, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -5, .X2 = 0, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0.5, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = -5, .X2 = 1, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -5, .X2 = 1.5, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = -5, .X2 = 2, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 2, .Y1 = -5, .X2 = 2.5, .Y2 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 3, .Y2 = -10}},
                           .StyleColor = New clsStyleColor(),
                           .StyleShape = New clsStyleShape}) 'Contact

        ' This 1 by 1 square spans X 3 to 4 and Y -8 to -7, touching the copper block's right edge
        ' at X 3.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = 3, .Y1 = -8, .Width = 1, .Height = 1}},
                           .StyleColor = New clsStyleColor(Color.Black, CCGrey80),
                           .StyleShape = New clsStyleShape}) 'LCD Symbol

        ' The four points form a bar 1.5 wide that stands on the base bar at Y -10 (X 6.5 to 8).
        ' It rises to Y -3.5 (X 6 to 7.5), leaning 0.5 left over its height.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                           .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                           .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = 6.5, .Y1 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 8, .Y1 = -10},
                            New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -3.5},
                            New clsDrawInfoXYWHR With {.X1 = 6, .Y1 = -3.5}},
                           .StyleColor = New clsStyleColor(Color.Black, CCGrey30),
                           .StyleShape = New clsStyleShape}) 'LCD Symbol

        'connector 1 - Relay 1 - no
        Call SetDrawInfo_Mounting_RelaySpringRight(obj, Enum_DrawInfoState.State0)
        ' Each state gets five helper calls. Spring and movement always use the same direction in
        ' a state: Right for even states and Left for odd ones.
        Call SetDrawInfo_Mounting_RelayHMoveRight(obj, Enum_DrawInfoState.State0)
        ' Both gear variants are placed at (-5,-0.5), the centre of the circle appended after the
        ' state blocks. The gear follows the Contact34 variant in every state: Gear0 with
        ' Contact34NO in states 0, 3, 4 and 7, and Gear1 with Contact34NC in states 1, 2, 5 and 6.
        Call SetDrawInfo_Mounting_RelayGear0(obj, Enum_DrawInfoState.State0, -5, -0.5)
        ' The contact variants track the first method state by state. Contact12NC appears in
        ' states 1 to 4, where that method closes the upper gap. Contact34NC appears in states 1,
        ' 2, 5 and 6, where it closes the lower gap.
        Call SetDrawInfo_Mounting_RelayContact12NO(obj, Enum_DrawInfoState.State0)
        Call SetDrawInfo_Mounting_RelayContact34NO(obj, Enum_DrawInfoState.State0)

        Call SetDrawInfo_Mounting_RelaySpringLeft(obj, Enum_DrawInfoState.State1)
        Call SetDrawInfo_Mounting_RelayHMoveLeft(obj, Enum_DrawInfoState.State1)
        Call SetDrawInfo_Mounting_RelayGear1(obj, Enum_DrawInfoState.State1, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NC(obj, Enum_DrawInfoState.State1)
        Call SetDrawInfo_Mounting_RelayContact34NC(obj, Enum_DrawInfoState.State1)

        'connector 1 - Relay 2 - nc
        Call SetDrawInfo_Mounting_RelaySpringRight(obj, Enum_DrawInfoState.State2)
        Call SetDrawInfo_Mounting_RelayHMoveRight(obj, Enum_DrawInfoState.State2)
        ' State2 has the same gear and contacts as State1, and only the direction of spring and
        ' movement differs.
        Call SetDrawInfo_Mounting_RelayGear1(obj, Enum_DrawInfoState.State2, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NC(obj, Enum_DrawInfoState.State2)
        Call SetDrawInfo_Mounting_RelayContact34NC(obj, Enum_DrawInfoState.State2)

        Call SetDrawInfo_Mounting_RelaySpringLeft(obj, Enum_DrawInfoState.State3)
        Call SetDrawInfo_Mounting_RelayHMoveLeft(obj, Enum_DrawInfoState.State3)
        Call SetDrawInfo_Mounting_RelayGear0(obj, Enum_DrawInfoState.State3, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NC(obj, Enum_DrawInfoState.State3)
        ' States 3 and 4 pair Contact12NC with Contact34NO and Gear0, and they differ only in
        ' direction.
        Call SetDrawInfo_Mounting_RelayContact34NO(obj, Enum_DrawInfoState.State3)

        'connector 2 - Relay 1 - no
        Call SetDrawInfo_Mounting_RelaySpringRight(obj, Enum_DrawInfoState.State4)
        Call SetDrawInfo_Mounting_RelayHMoveRight(obj, Enum_DrawInfoState.State4)
        Call SetDrawInfo_Mounting_RelayGear0(obj, Enum_DrawInfoState.State4, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NC(obj, Enum_DrawInfoState.State4)
        Call SetDrawInfo_Mounting_RelayContact34NO(obj, Enum_DrawInfoState.State4)

        Call SetDrawInfo_Mounting_RelaySpringLeft(obj, Enum_DrawInfoState.State5)
        Call SetDrawInfo_Mounting_RelayHMoveLeft(obj, Enum_DrawInfoState.State5)
        ' States 5 and 6 invert the pairing to Contact12NO with Contact34NC and use Gear1.
        Call SetDrawInfo_Mounting_RelayGear1(obj, Enum_DrawInfoState.State5, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NO(obj, Enum_DrawInfoState.State5)
        Call SetDrawInfo_Mounting_RelayContact34NC(obj, Enum_DrawInfoState.State5)

        'connector 2 - Relay 2 - no
        Call SetDrawInfo_Mounting_RelaySpringRight(obj, Enum_DrawInfoState.State6)
        Call SetDrawInfo_Mounting_RelayHMoveRight(obj, Enum_DrawInfoState.State6)
        Call SetDrawInfo_Mounting_RelayGear1(obj, Enum_DrawInfoState.State6, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NO(obj, Enum_DrawInfoState.State6)
        Call SetDrawInfo_Mounting_RelayContact34NC(obj, Enum_DrawInfoState.State6)

        Call SetDrawInfo_Mounting_RelaySpringLeft(obj, Enum_DrawInfoState.State7)
        Call SetDrawInfo_Mounting_RelayHMoveLeft(obj, Enum_DrawInfoState.State7)
        ' State7 matches State0's gear and both contact variants, but with the Left direction.
        Call SetDrawInfo_Mounting_RelayGear0(obj, Enum_DrawInfoState.State7, -5, -0.5)
        Call SetDrawInfo_Mounting_RelayContact12NO(obj, Enum_DrawInfoState.State7)
        Call SetDrawInfo_Mounting_RelayContact34NO(obj, Enum_DrawInfoState.State7)

        ' The circle of radius 1 shares the (-5,-0.5) centre passed to every gear call. It is
        ' appended after all state parts.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                                 .Primitive = Enum_DrawInfoPrimitive.Circle,
                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                 New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -0.5, .RadiusX = 1}},
                                 .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                                 .StyleShape = New clsStyleShape}) 'mounts

        ' This is the same strip as in the first method, from Y 5.5 to 12.5 under the housing. The
        ' gold rectangles end inside its span, at Y 7.5.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always,
                            .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                            New clsDrawInfoXYWHR With {.X1 = -15, .Y1 = 5.5, .Width = 30, .Height = 7}},
                            .StyleColor = New clsStyleColor(),
                            .StyleShape = New clsStyleShape}) 'Display

        ' These are the first method's six screw positions. Four of them line up with the gold
        ' rectangle centres at X -12.5, -7.5, -2.5 and 2.5, while X 7.5 and 12.5 have no gold
        ' part.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -12.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -7.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -2.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 2.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 7.5, 8)
        Call SetDrawInfo_Mounting_ScrewCompact(obj, 12.5, 8)

    End Sub

End Module
