' Builds vector drawings for mounted-device graphics by appending clsDrawInfo entries to the
' DrawInfo list of a clsObject that the caller supplies. Each private helper adds a fixed set of
' primitives (rectangles, rounded rectangles, circles, closed line loops, lines and text) in local
' coordinates. Most helpers offset their points by shift_x and shift_y, so one shape can be placed
' at several spots. Each entry carries a draw state: Always, a state the helper fixes, or a state
' the caller passes. A caller therefore builds a two-state picture by calling the state-taking
' helpers once per state. The helpers keep no state of their own and return nothing; their only
' effect is the growth of obj.DrawInfo, in the order of the Add calls, and
' SetDrawInfo_MountingPushButtonBase reuses SetDrawInfo_Mounting_ScrewCompact for its screws.
Partial Module mdl_DataDrawInfo_Mounting

    '*** Const ***

    Private Sub SetDrawInfo_RotarySwitchSel7(ByVal obj As clsObject, ByVal state As Enum_DrawInfoState)

        ' Adds three closed quadrilaterals, all under the passed state, so a caller invokes this
        ' once for each state it wants drawn. This first one is a diagonal strip from the corner
        ' pair (-2.2,-4.2),(-4.2,-2.2) to the edge (-1,1),(1,-1). Its centre line runs from
        ' (-3.2,-3.2) to (0,0).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -2.2, .Y1 = -4.2},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.2, .Y1 = -2.2},
                                                        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1},
                                                        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -1}},
                                                    .StyleColor = New clsStyleColor(Color.Black, CCGrey10),
                                                    .StyleShape = New clsStyleShape()})
        ' The second strip lies inside the first: each of its corners (-2.2,-2.95), (-2.95,-2.2),
        ' (-1,-0.25) and (-0.25,-1) falls within the first quadrilateral. It uses Color.White
        ' where the first uses CCGrey10. Because it is added after the first, it follows it in
        ' obj.DrawInfo.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -2.2, .Y1 = -2.95},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.95, .Y1 = -2.2},
                                                        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = -0.25},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.25, .Y1 = -1}},
                                                    .StyleColor = New clsStyleColor(Color.Black, Color.White),
                                                    .StyleShape = New clsStyleShape()})
        ' The third strip shares the edge (1,-1),(-1,1) with the first and continues the same
        ' diagonal the other way, ending at the edge (4.3,6.3),(6.3,4.3), whose midpoint is
        ' (5.3,5.3). Its far end is about 7.5 units from the origin along the diagonal, against
        ' about 4.5 for the first strip, so together they form one long bar through the origin,
        ' split at the shared edge.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = -1},
                                                        New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.3, .Y1 = 6.3},
                                                        New clsDrawInfoXYWHR With {.X1 = 6.3, .Y1 = 4.3}},
                                                     .StyleColor = New clsStyleColor(Color.Black, CCGrey20),
                                                     .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the state-independent body of a push button. Every entry, including those added by the
    ''' screw calls, uses Enum_DrawInfoState.Always rather than a passed state. The two side
    ''' rectangles span x 8.5 to 12.5 and 12.5 to 16.5, with y from -6.5 to 6.5. They touch each
    ''' other at x 12.5, and the left one starts exactly where the rounded square ends, at x 8.5.
    ''' </summary>
    Private Sub SetDrawInfo_MountingPushButtonBase(ByVal obj As clsObject)

        'State: State0 + State1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                    New clsDrawInfoXYWHR With {.X1 = 8.5, .Y1 = -6.5, .Width = 4, .Height = 13},
                    New clsDrawInfoXYWHR With {.X1 = 12.5, .Y1 = -6.5, .Width = 4, .Height = 13}},
            .StyleColor = New clsStyleColor(Color.Black, CCGrey10),
            .StyleShape = New clsStyleShape()})
        ' The rounded square runs from (-8.5,-8.5) and is 17 wide and high, so it is centred on
        ' the origin with half-size 8.5. The circles added later have radius 8 and 7.5, so they
        ' fit inside it with 0.5 to 1 unit to spare.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -8.5, .Y1 = -8.5, .Width = 17, .Height = 17}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCGrey90),
                                                 .StyleShape = New clsStyleShape()})
        ' Each screw centre sits at the horizontal middle of a side rectangle: 8.5 + 4/2 = 10.5
        ' and 12.5 + 4/2 = 14.5, at y -2.5 and 2.5. A compact screw has outer radius 1.5, so it
        ' spans 3 of the rectangle's 4 units of width and leaves 0.5 on each side. If a rectangle
        ' moves, its two screw calls must move with it.
        SetDrawInfo_Mounting_ScrewCompact(obj, 10.5, -2.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 10.5, 2.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 14.5, -2.5)
        SetDrawInfo_Mounting_ScrewCompact(obj, 14.5, 2.5)
        ' This is the outer ring: radius 8 at the origin with a 2-pixel solid border. It takes
        ' CCGrey30 and CCGrey70 as its two colour arguments.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 8}},
                                                 .StyleColor = New clsStyleColor(CCGrey30, CCGrey70),
                                                 .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px2, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})
        ' The second ring has radius 7.5 and a 3-pixel border. Its second colour is
        ' Color.Transparent, so only the first colour, CCGrey40, can show. Both circles are added
        ' after the four screw calls, so they come later in obj.DrawInfo than every screw entry.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7.5}},
                                                 .StyleColor = New clsStyleColor(CCGrey40, Color.Transparent),
                                                 .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px3, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})

    End Sub

    ''' <summary>
    ''' Adds the button's coloured cap for one state; to get both states, call it once with State0
    ''' and once with State1. State0 yields a single disc of radius 7 in the given colour. State1
    ''' yields a CCGrey40 disc of radius 7 followed by a coloured disc of radius 6. Any other state
    ''' value yields only a radius-6 disc, because the radius test below picks 7 for State0 alone.
    ''' </summary>
    Private Sub SetDrawInfo_MountingPushButtonColor(ByVal obj As clsObject, ByVal state As Enum_DrawInfoState, ByVal color As Color)

        ' Only State1 gets the extra grey disc, and it precedes the coloured disc in obj.DrawInfo.
        ' Its radius of 7 matches the State0 cap, which leaves a 1-unit grey band between radius 6
        ' and 7 around the smaller State1 disc.
        If state = Enum_DrawInfoState.State1 Then
            ' The literal State1 here equals the passed state, because this line runs only inside
            ' the If.
            obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                            New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7}},
                                                     .StyleColor = New clsStyleColor(CCGrey40, CCGrey40),
                                                     .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px2, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})
        End If
        ' The radius is 7 for State0 and 6 for any other state. For example, State0 gives a
        ' radius-7 disc in the given colour with nothing else from this helper, while State1 gives
        ' the grey radius-7 disc plus this radius-6 one. The same colour is passed as both colour
        ' arguments, so both parts of the style match.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = If(state = Enum_DrawInfoState.State0, 7, 6)}},
                                                 .StyleColor = New clsStyleColor(color, color),
                                                 .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px2, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})

    End Sub

    ''' <summary>
    ''' Draws the State0 face of a lever in three parts. First, a 6 by 6 square from (shift_x-3,
    ''' shift_y-3) in the given colour. Second, a 6 by 4 band over its middle in CCLeverOff. Third,
    ''' the label Off. For example, a shift of (10,0) gives a square from x 7 to 13 and y -3 to 3, a
    ''' band from y -2 to 2, and text anchored at (10,0.1). SetDrawInfo_Mounting_LeverBaseOnDIN
    ''' repeats this geometry for State1, so size changes must be made in both.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_LeverBaseOffDIN(ByVal obj As clsObject, ByVal shift_x As Single, ByVal shift_y As Single, ByVal color As Color)

        'State: State0
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -3 + shift_x, .Y1 = -3 + shift_y, .Width = 6, .Height = 6}},
                                                 .StyleColor = New clsStyleColor(Color.Black, color),
                                                 .StyleShape = New clsStyleShape()})
        ' The band is as wide as the square but 2 units shorter, which leaves a 1-unit strip of
        ' the passed colour above and below it.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -3 + shift_x, .Y1 = -2 + shift_y, .Width = 6, .Height = 4}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCLeverOff),
                                                 .StyleShape = New clsStyleShape()})
        ' The label is anchored at the square's centre, offset by 0.1 in y, and uses Center_Middle
        ' positioning. Inside the object initializer, .StyleColor and .StyleText read the members
        ' already assigned on the new clsDrawInfo. Both must therefore stay listed before
        ' .GL_Text; if they were moved after it, clsGLText would receive them before they were
        ' set.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Text,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 0.1 + shift_y}},
                                                 .StyleColor = (New clsStyleColor()).WithWhiteTransparent,
                                                 .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                 .GL_Text = New clsGLText("Off", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' This is the State1 twin of the Off helper, with the same square, band and text placement. It
    ''' differs in three ways: every entry uses State1, the band uses CCLeverOn, and the label is
    ''' On.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_LeverBaseOnDIN(ByVal obj As clsObject, ByVal shift_x As Single, ByVal shift_y As Single, ByVal color As Color)

        'State: State1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -3 + shift_x, .Y1 = -3 + shift_y, .Width = 6, .Height = 6}},
                                                 .StyleColor = New clsStyleColor(Color.Black, color),
                                                 .StyleShape = New clsStyleShape()})
        ' This is the same 6 by 4 band as in the Off version, centred vertically on shift_y.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -3 + shift_x, .Y1 = -2 + shift_y, .Width = 6, .Height = 4}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCLeverOn),
                                                 .StyleShape = New clsStyleShape()})
        ' As in the Off helper, .StyleColor and .StyleText must come before .GL_Text, because the
        ' clsGLText constructor reads them from the object being initialised.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Text,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 0.1 + shift_y}},
                                                 .StyleColor = (New clsStyleColor()).WithWhiteTransparent,
                                                 .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center),
                                                 .GL_Text = New clsGLText("On", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws a full-size screw head centred on (shift_x, shift_y), all under Always. It has three
    ''' parts: an outer disc of radius 2.5 with default colours, an inner disc of radius 2.2, and a
    ''' 12-vertex closed outline in the shape of an X. SetDrawInfo_Mounting_ScrewCompact draws the
    ''' same three parts at a smaller scale.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_Screw(ByVal obj As clsObject, ByVal shift_x As Single, ByVal shift_y As Single)

        ' The outer disc uses the default clsStyleColor. The 0.3 difference between its radius and
        ' the next disc's radius is the width of the ring between the two circles.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = shift_y, .RadiusX = 2.5}},
                                                 .StyleColor = New clsStyleColor(),
                                                 .StyleShape = New clsStyleShape()})
        ' The inner disc uses an opaque grey, built from ARGB components, as its first colour and
        ' CCScrew as its second. The cross below reuses the same grey.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = shift_y, .RadiusX = 2.2}},
                                                 .StyleColor = New clsStyleColor(Color.FromArgb(255, 148, 148, 148), CCScrew),
                                                 .StyleShape = New clsStyleShape()})
        ' The vertices trace two bars crossing along the diagonals. The arm tips are at (±1.5,±1)
        ' and (±1,±1.5), and the inner notches at (±0.5,0) and (0,±0.5). The farthest vertex, such
        ' as (1.5,1), is about 1.80 from the centre, inside the 2.2 inner disc. Every point
        ' carries the same shift, so the cross moves as one piece.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -0.5 + shift_x, .Y1 = shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -1.5 + shift_x, .Y1 = 1 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -1 + shift_x, .Y1 = 1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = 0.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 1 + shift_x, .Y1 = 1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 1.5 + shift_x, .Y1 = 1 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.5 + shift_x, .Y1 = shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 1.5 + shift_x, .Y1 = -1 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 1 + shift_x, .Y1 = -1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = -0.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -1 + shift_x, .Y1 = -1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -1.5 + shift_x, .Y1 = -1 + shift_y}},
                                                 .StyleColor = New clsStyleColor(Color.FromArgb(255, 148, 148, 148), Color.White),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' A smaller version of SetDrawInfo_Mounting_Screw with the same three parts. The radii are 1.5
    ''' and 1.2 instead of 2.5 and 2.2, and the cross shrinks to tips at (±0.8,±0.5) and
    ''' (±0.5,±0.8). SetDrawInfo_MountingPushButtonBase calls it four times.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_ScrewCompact(ByVal obj As clsObject, ByVal shift_x As Single, ByVal shift_y As Single)

        ' The outer disc uses default colours; the ring between it and the next disc is 0.3 wide,
        ' as in the full-size screw.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = shift_y, .RadiusX = 1.5}},
                                                 .StyleColor = New clsStyleColor(),
                                                 .StyleShape = New clsStyleShape()})
        ' The inner disc uses the same grey first colour and CCScrew second colour as the
        ' full-size screw.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = shift_y, .RadiusX = 1.2}},
                                                 .StyleColor = New clsStyleColor(Color.FromArgb(255, 148, 148, 148), CCScrew),
                                                 .StyleShape = New clsStyleShape()})
        ' The vertices run in the opposite vertical order to the full-size screw, starting
        ' downward from (-0.3,0). The cross is symmetric about both axes, so the outline has the
        ' same shape. The farthest vertex, such as (0.8,0.5), is about 0.94 from the centre,
        ' within the 1.2 disc.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -0.3 + shift_x, .Y1 = shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.8 + shift_x, .Y1 = -0.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.5 + shift_x, .Y1 = -0.8 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = -0.3 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.5 + shift_x, .Y1 = -0.8 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.8 + shift_x, .Y1 = -0.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.3 + shift_x, .Y1 = shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.8 + shift_x, .Y1 = 0.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.5 + shift_x, .Y1 = 0.8 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = shift_x, .Y1 = 0.3 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.5 + shift_x, .Y1 = 0.8 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.8 + shift_x, .Y1 = 0.5 + shift_y}},
                                                 .StyleColor = New clsStyleColor(Color.FromArgb(255, 148, 148, 148), Color.White),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a 15 by 15 rail section centred on (shift_x, 0); only x can be shifted, and y is
    ''' fixed. All entries are Always. They are added in this order: two edge strips, the left and
    ''' right profile halves, a rounded slot in the middle, and four horizontal lines. For example,
    ''' shift_x 0 covers x -7.5 to 7.5 and shift_x 15 covers 7.5 to 22.5, so sections placed 15
    ''' apart meet without a gap or overlap.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_DINDevAccessRailBase(ByVal obj As clsObject, ByVal shift_x As Single)

        ' Two 15 by 2.5 strips, at y -7.5 to -5 and y 5 to 7.5. Each uses Color.Transparent as its
        ' first colour and CCDINRail_Front as its second.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = -7.5, .Width = 15, .Height = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = 5, .Width = 15, .Height = 2.5}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCDINRail_Front),
                                                 .StyleShape = New clsStyleShape()})
        ' The left half of the profile runs from x -7.5 to 0, between y -5 and 5. Between y -1.5
        ' and 1.5 the outline leaves x 0 and curves outward through (-4.35,-1.25) and (-4.9,-0.5)
        ' to (-5,0), then back the same way. This makes a bulge that reaches x -5 at y 0. LineLoop
        ' supplies the closing edge from (-7.5,5) back to the first vertex (-7.5,-5).
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = -5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = -5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.35 + shift_x, .Y1 = -1.25},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.6 + shift_x, .Y1 = -1},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.9 + shift_x, .Y1 = -0.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5 + shift_x, .Y1 = 0},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.9 + shift_x, .Y1 = 0.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.6 + shift_x, .Y1 = 1},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.35 + shift_x, .Y1 = 1.25},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 5},
                                                        New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = 5}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCDINRail_Back),
                                                 .StyleShape = New clsStyleShape()})
        ' The right half is the left loop mirrored about x = shift_x, with every x offset negated.
        ' Both halves use CCDINRail_Back, so a change to one curve must be mirrored in the other
        ' to keep the profile symmetric.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = 7.5 + shift_x, .Y1 = -5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = -5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.35 + shift_x, .Y1 = -1.25},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.6 + shift_x, .Y1 = -1},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.9 + shift_x, .Y1 = -0.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 5 + shift_x, .Y1 = 0},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.9 + shift_x, .Y1 = 0.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.6 + shift_x, .Y1 = 1},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.35 + shift_x, .Y1 = 1.25},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 5},
                                                        New clsDrawInfoXYWHR With {.X1 = 7.5 + shift_x, .Y1 = 5}},
                                                 .StyleColor = New clsStyleColor(Color.Transparent, CCDINRail_Back),
                                                 .StyleShape = New clsStyleShape()})
        ' A rounded 10 by 3 slot from (-5,-1.5) to (5,1.5). Its ends at x ±5 match the tips of the
        ' two bulges, and its edges at y ±1.5 match the levels where the bulges begin. It is
        ' styled with WithBlackTransparent on a fresh clsStyleColor.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                            New clsDrawInfoXYWHR With {.X1 = -5 + shift_x, .Y1 = -1.5, .Width = 10, .Height = 3}},
                                                 .StyleColor = (New clsStyleColor()).WithBlackTransparent,
                                                 .StyleShape = New clsStyleShape()})
        ' These Line entries give both endpoints, (X1,Y1) and (X2,Y2), instead of Width and
        ' Height. The four lines at y -7.5, -5, 5 and 7.5 run the full 15-unit width and coincide
        ' with the outer and inner edges of the two strips added first.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                            New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = -7.5, .X2 = 7.5 + shift_x, .Y2 = -7.5},
                                                            New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = -5, .X2 = 7.5 + shift_x, .Y2 = -5},
                                                            New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = 5, .X2 = 7.5 + shift_x, .Y2 = 5},
                                                            New clsDrawInfoXYWHR With {.X1 = -7.5 + shift_x, .Y1 = 7.5, .X2 = 7.5 + shift_x, .Y2 = 7.5}},
                                                 .StyleColor = New clsStyleColor(),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Adds one closed 16-vertex outline, centred on (shift_x, shift_y), under the passed state,
    ''' with black as its first colour and Color.Ivory as its second. The outline is four-fold
    ''' symmetric: outer points at (±4.5,0) and (0,±4.5), corners at (±3.5,±3.5), and points at 3.5
    ''' or 2.5 in between. Rotating any vertex 90° about the centre gives another vertex; for
    ''' example, (-4.5,0) maps to (0,-4.5). The whole shape fits in a 9 by 9 box.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayGear0(ByVal obj As clsObject, ByVal state As Enum_DrawInfoState, ByVal shift_x As Single, ByVal shift_y As Single)

        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -4.5 + shift_x, .Y1 = 0 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = 0 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = -3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.5 + shift_x, .Y1 = -2.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = -4.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = -3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = -3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 2.5 + shift_x, .Y1 = -2.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.5 + shift_x, .Y1 = 0 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = 0 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = 3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 2.5 + shift_x, .Y1 = 2.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 4.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 0 + shift_x, .Y1 = 3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = 3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.5 + shift_x, .Y1 = 2.5 + shift_y}},
                                                 .StyleColor = New clsStyleColor(Color.Black, Color.Ivory),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Takes the same arguments as SetDrawInfo_Mounting_RelayGear0 and fits the same 9 by 9 box,
    ''' but has a different 16-vertex outline. On the left and right sides the points pair up as
    ''' (±4.5,±2) with (±3.5,±1.5); on the top and bottom, as (±2,±4.5) with (±1.5,±3.5). It uses
    ''' the default clsStyleColor rather than the black and ivory of RelayGear0.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayGear1(ByVal obj As clsObject, ByVal state As Enum_DrawInfoState, ByVal shift_x As Single, ByVal shift_y As Single)

        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -4.5 + shift_x, .Y1 = -2 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = -1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -2 + shift_x, .Y1 = -4.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -1.5 + shift_x, .Y1 = -3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 2 + shift_x, .Y1 = -4.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 1.5 + shift_x, .Y1 = -3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.5 + shift_x, .Y1 = -2 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = -1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.5 + shift_x, .Y1 = 2 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 3.5 + shift_x, .Y1 = 1.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 2 + shift_x, .Y1 = 4.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = 1.5 + shift_x, .Y1 = 3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -2 + shift_x, .Y1 = 4.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -1.5 + shift_x, .Y1 = 3.5 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.5 + shift_x, .Y1 = 2 + shift_y},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.5 + shift_x, .Y1 = 1.5 + shift_y}},
                                                 .StyleColor = New clsStyleColor(),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Adds one unshifted closed outline under the passed state, spanning x -13.5 to 13.5. Tracing
    ''' the vertices gives a 2 by 1 tab at the left end (y 3.5 to 4.5), a thin bar along y 3.5 to 4,
    ''' and a 2 by 4 post at the right end rising to y 7.5. The loop closes from (11.5,4) back to
    ''' (-11.5,4). It uses black as its first colour and CCGold as its second.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayContact12NO(ByVal obj As clsObject, ByVal state As Enum_DrawInfoState)

        ' The first vertex, (-11.5,4), is also where the loop closes, on the bar's upper edge just
        ' right of the left tab.
        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 4},
                                                        New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 4.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -13.5, .Y1 = 4.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -13.5, .Y1 = 3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 13.5, .Y1 = 3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 13.5, .Y1 = 7.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 11.5, .Y1 = 7.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 11.5, .Y1 = 4}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' The outline is the same as in SetDrawInfo_Mounting_RelayContact12NO except for the four
    ''' left-end vertices, each of which is 0.5 larger in y. As a result, the bar's lower edge runs
    ''' from (-13.5,4) to (13.5,3.5), a change of 0.5 over 27 units, while the right-end post stays
    ''' the same. The single entry uses whatever state is passed.
    ''' </summary>
    Private Sub SetDrawInfo_Mounting_RelayContact12NC(ByVal obj As clsObject, ByVal state As Enum_DrawInfoState)

        'State: State0, State1
        obj.DrawInfo.Add(New clsDrawInfo With {.State = state, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                                                 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                        New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 4.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -11.5, .Y1 = 5},
                                                        New clsDrawInfoXYWHR With {.X1 = -13.5, .Y1 = 5},
                                                        New clsDrawInfoXYWHR With {.X1 = -13.5, .Y1 = 4},
                                                        New clsDrawInfoXYWHR With {.X1 = 13.5, .Y1 = 3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 13.5, .Y1 = 7.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 11.5, .Y1 = 7.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 11.5, .Y1 = 4}},
                                                 .StyleColor = New clsStyleColor(Color.Black, CCGold),
                                                 .StyleShape = New clsStyleShape()})

    End Sub

End Module
