Partial Module mdl_DataDrawInfo_Mounting

#Region "Wall Devices"

    ''' <summary>
    ''' Box of 53 x 36 centred on the origin, with every part tagged Always. The outline is a 48 x
    ''' 31 rectangle inset 2.5 on every side (26.5 - 24 and 18 - 15.5), drawn with a 5-pixel border.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevBox503(obj As clsObject)

        '--------------------------------
        'STATE_0
        '--------------------------------
        'Base
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -26.5F, .Y1 = -18.0F, .Width = 53.0F, .Height = 36.0F}}},
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(255, 255, 210, 128)),
                             .StyleShape = New clsStyleShape()})

        'Half-cylinder basic
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -24.0F, .Y1 = -1.5F, .Width = 2.0F, .Height = 3.0F}},
                                                {New clsDrawInfoXYWHR With {.X1 = 22.0F, .Y1 = -1.5F, .Width = 2.0F, .Height = 3.0F}}},
                             .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCGrey80),
                             .StyleShape = New clsStyleShape()})

        'Half-cylinder left
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -22.0F, .Y1 = 0.0F, .RadiusX = 1.5F}},
                                                {New clsDrawInfoXYWHR With {.X1 = 22.0F, .Y1 = 0.0F, .RadiusX = 1.5F}}},
                             .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCGrey80),
                             .StyleShape = New clsStyleShape()})

        'Half-cylinder front
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Line,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -24.0F, .Y1 = -1.5F, .X2 = -22.0F, .Y2 = -1.5F}},
                                                {New clsDrawInfoXYWHR With {.X1 = -24.0F, .Y1 = +1.5F, .X2 = -22.0F, .Y2 = +1.5F}},
                                                {New clsDrawInfoXYWHR With {.X1 = +24.0F, .Y1 = -1.5F, .X2 = 22.0F, .Y2 = -1.5F}},
                                                {New clsDrawInfoXYWHR With {.X1 = +24.0F, .Y1 = +1.5F, .X2 = 22.0F, .Y2 = +1.5F}}},
                             .StyleColor = New clsStyleColor(),
                             .StyleShape = New clsStyleShape()})

        'Half-cylinder right
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -22.0F, .Y1 = 0.0F, .RadiusX = 1.5F, .RadiusY = 1.5F, .ArcStart = 270.0F, .ArcSize = 180.0F}},
                                                {New clsDrawInfoXYWHR With {.X1 = 22.0F, .Y1 = 0.0F, .RadiusX = 1.5F, .RadiusY = 1.5F, .ArcStart = 90.0F, .ArcSize = 180.0F}}},
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey80),
                             .StyleShape = New clsStyleShape()})

        'Screw holes
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.Circle,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -22.0F, .Y1 = 0.0F, .RadiusX = 1.0F}},
                                                {New clsDrawInfoXYWHR With {.X1 = 22.0F, .Y1 = 0.0F, .RadiusX = 1.0F}}},
                             .StyleColor = New clsStyleColor(Drawing.Color.Black, Drawing.Color.FromArgb(255, 255, 210, 128)),
                             .StyleShape = New clsStyleShape()})

        'Outline
        obj.DrawInfo.Add(New clsDrawInfo With {
                             .State = Enum_DrawInfoState.Always,
                             .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                             .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -24.0F, .Y1 = -15.5F, .Width = 48.0F, .Height = 31.0F}}},
                             .StyleColor = New clsStyleColor(Drawing.Color.FromArgb(255, 204, 82, 0), Drawing.Color.Transparent),
                             .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})
    End Sub

    ''' <summary>
    ''' Four mirrored LineLoop quadrants tile the frame. Each one starts at a radius-1.5 outer
    ''' corner and runs along the outer edge to x = 0. It then steps in 3.5 to the opening edge at y
    ''' = ±12.5 and follows the opening side at x = ±19.5 down to y = 0. Last it rounds a radius-1
    ''' notch about (±22, 0) and closes at x = ±24.5. The right pieces negate X and the bottom
    ''' pieces negate Y of the top-left points, so a point edit must be made in all four.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevFrame3M(obj As clsObject)

        '--------------------------------
        'STATE_0
        '--------------------------------
        'Left
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = -24.5F, .Y1 = -14.5F}},
        {New clsDrawInfoXYWHR With {.X1 = -24.35F, .Y1 = -15.1F}},
        {New clsDrawInfoXYWHR With {.X1 = -24.05F, .Y1 = -15.55F}},
        {New clsDrawInfoXYWHR With {.X1 = -23.6F, .Y1 = -15.85F}},
        {New clsDrawInfoXYWHR With {.X1 = -23.0F, .Y1 = -16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = -19.5F, .Y1 = -12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = -19.5F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.05F, .Y1 = -0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.3F, .Y1 = -0.7F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.7F, .Y1 = -0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.0F, .Y1 = -1.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.3F, .Y1 = -0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.755F, .Y1 = -0.755F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.95F, .Y1 = -0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = -23.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -24.5F, .Y1 = 0.0F}}},
                     .StyleColor = New clsStyleColor(Drawing.Color.Transparent, Drawing.Color.FromArgb(127, 100, 149, 237)),
                     .StyleShape = New clsStyleShape()})

        'Right
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = 24.5F, .Y1 = -14.5F}},
        {New clsDrawInfoXYWHR With {.X1 = 24.35F, .Y1 = -15.1F}},
        {New clsDrawInfoXYWHR With {.X1 = 24.05F, .Y1 = -15.55F}},
        {New clsDrawInfoXYWHR With {.X1 = 23.6F, .Y1 = -15.85F}},
        {New clsDrawInfoXYWHR With {.X1 = 23.0F, .Y1 = -16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = -12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = 19.5F, .Y1 = -12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = 19.5F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 21.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 21.05F, .Y1 = -0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = 21.3F, .Y1 = -0.7F}},
        {New clsDrawInfoXYWHR With {.X1 = 21.7F, .Y1 = -0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = 22.0F, .Y1 = -1.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 22.3F, .Y1 = -0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = 22.755F, .Y1 = -0.755F}},
        {New clsDrawInfoXYWHR With {.X1 = 22.95F, .Y1 = -0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = 23.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 24.5F, .Y1 = 0.0F}}},
                     .StyleColor = New clsStyleColor(Drawing.Color.Transparent, Drawing.Color.FromArgb(127, 100, 149, 237)),
                     .StyleShape = New clsStyleShape()})

        'Bottom left
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = -24.5F, .Y1 = 14.5F}},
        {New clsDrawInfoXYWHR With {.X1 = -24.35F, .Y1 = 15.1F}},
        {New clsDrawInfoXYWHR With {.X1 = -24.05F, .Y1 = 15.55F}},
        {New clsDrawInfoXYWHR With {.X1 = -23.6F, .Y1 = 15.85F}},
        {New clsDrawInfoXYWHR With {.X1 = -23.0F, .Y1 = 16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = 16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = 0.0F, .Y1 = 12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = -19.5F, .Y1 = 12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = -19.5F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.05F, .Y1 = 0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.3F, .Y1 = 0.7F}},
        {New clsDrawInfoXYWHR With {.X1 = -21.7F, .Y1 = 0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.0F, .Y1 = 1.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.3F, .Y1 = 0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.755F, .Y1 = 0.755F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.95F, .Y1 = 0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = -23.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -24.5F, .Y1 = 0.0F}}},
                     .StyleColor = New clsStyleColor(Drawing.Color.Transparent, Drawing.Color.FromArgb(127, 100, 149, 237)),
                     .StyleShape = New clsStyleShape()})

        'Bottom right
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.LineLoop,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = +24.5F, .Y1 = +14.5F}},
        {New clsDrawInfoXYWHR With {.X1 = +24.35F, .Y1 = +15.1F}},
        {New clsDrawInfoXYWHR With {.X1 = +24.05F, .Y1 = +15.55F}},
        {New clsDrawInfoXYWHR With {.X1 = +23.6F, .Y1 = +15.85F}},
        {New clsDrawInfoXYWHR With {.X1 = +23.0F, .Y1 = +16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = +0.0F, .Y1 = +16.0F}},
        {New clsDrawInfoXYWHR With {.X1 = +0.0F, .Y1 = +12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = +19.5F, .Y1 = +12.5F}},
        {New clsDrawInfoXYWHR With {.X1 = +19.5F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = +21.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = +21.05F, .Y1 = 0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = +21.3F, .Y1 = 0.7F}},
        {New clsDrawInfoXYWHR With {.X1 = +21.7F, .Y1 = 0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = +22.0F, .Y1 = 1.0F}},
        {New clsDrawInfoXYWHR With {.X1 = +22.3F, .Y1 = 0.95F}},
        {New clsDrawInfoXYWHR With {.X1 = +22.755F, .Y1 = 0.755F}},
        {New clsDrawInfoXYWHR With {.X1 = +22.95F, .Y1 = 0.3F}},
        {New clsDrawInfoXYWHR With {.X1 = +23.0F, .Y1 = 0.0F}},
        {New clsDrawInfoXYWHR With {.X1 = +24.5F, .Y1 = 0.0F}}},
                     .StyleColor = New clsStyleColor(Drawing.Color.Transparent, Drawing.Color.FromArgb(127, 100, 149, 237)),
                     .StyleShape = New clsStyleShape()})

        'Tran Whole
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = -24.5F, .Y1 = -16.0F, .Width = 49.0F, .Height = 32.0F}}},
                     .StyleColor = New clsStyleColor().WithBlackTransparent(),
                     .StyleShape = New clsStyleShape()})

        'Tran Front
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = -19.5F, .Y1 = -12.5F, .Width = 39.0F, .Height = 25.0F}}},
                     .StyleColor = New clsStyleColor().WithBlackTransparent(),
                     .StyleShape = New clsStyleShape()})

        'Holes Left-Right
        obj.DrawInfo.Add(New clsDrawInfo With {
                     .State = Enum_DrawInfoState.Always,
                     .Primitive = Enum_DrawInfoPrimitive.Circle,
                     .XYWHR = New List(Of clsDrawInfoXYWHR) From {
        {New clsDrawInfoXYWHR With {.X1 = 22.0F, .Y1 = 0.0F, .RadiusX = 1.0F}},
        {New clsDrawInfoXYWHR With {.X1 = -22.0F, .Y1 = 0.0F, .RadiusX = 1.0F}}},
                     .StyleColor = New clsStyleColor().WithBlackTransparent(),
                     .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Base is four bars around the opening. The side bars are 8 wide at x = -27.5 and +19.5, and
    ''' the top and bottom bars are 6.5 tall at y = -19 and +12.5, so they overlap in 8 x 6.5 corner
    ''' areas.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevCover3M(obj As clsObject)

        '--------------------------------
        'STATE_0
        '--------------------------------
        'Base
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                                {New clsDrawInfoXYWHR With {.X1 = -27.5F, .Y1 = -19.0F, .Width = 8.0F, .Height = 38.0F}},
                                                {New clsDrawInfoXYWHR With {.X1 = +19.5F, .Y1 = -19.0F, .Width = 8.0F, .Height = 38.0F}},
                                                {New clsDrawInfoXYWHR With {.X1 = -27.5F, .Y1 = -19.0F, .Width = 55.0F, .Height = 6.5F}},
                                                {New clsDrawInfoXYWHR With {.X1 = -27.5F, .Y1 = +12.5F, .Width = 55.0F, .Height = 6.5F}}},
                         .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCGrey90),
                         .StyleShape = New clsStyleShape()})

        'Tran Front
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                            {New clsDrawInfoXYWHR With {.X1 = -27.5F, .Y1 = -19.0F, .Width = 55.0F, .Height = 38.0F}}},
                         .StyleColor = New clsStyleColor().WithBlackTransparent(),
                         .StyleShape = New clsStyleShape()})

        'Tran Back
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                            {New clsDrawInfoXYWHR With {.X1 = -19.5F, .Y1 = -12.5F, .Width = 39.0F, .Height = 25.0F}}},
                         .StyleColor = New clsStyleColor().WithBlackTransparent(),
                         .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Plate is 13 x 25 centred on the origin. 25 is the opening height of the frame and cover, and
    ''' 3 x 13 = 39 is the opening width, so three plates fill one opening.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_WallDevBlankPlate(obj As clsObject)

        '--------------------------------
        'STATE_0
        '--------------------------------
        'Tran Front
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                         .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                            {New clsDrawInfoXYWHR With {.X1 = -6.5F, .Y1 = -12.5F, .Width = 13.0F, .Height = 25.0F}}},
                         .StyleColor = New clsStyleColor(),
                         .StyleShape = New clsStyleShape()})

    End Sub

#End Region

#Region "DIN Devices"

    ''' <summary>
    ''' Body is 10 wide and 40 tall about the origin. Back strips cover y -20..-10 and +10..+20, the
    ''' front covers y -10..+10, and a line at y = +10 marks only the lower boundary.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevLever1M(obj As clsObject)

        '--------------------------------
        'STATE_0
        '--------------------------------
        'Base Back
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -20.0F, .Width = 10.0F, .Height = 10.0F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = +10.0F, .Width = 10.0F, .Height = 10.0F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCMCB_Back),
                    .StyleShape = New clsStyleShape()})

        'Base Front
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -10.0F, .Width = 10.0F, .Height = 20.0F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCMCB_Front),
                    .StyleShape = New clsStyleShape()})

        'Base Middle Line
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Line,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = +10.0F, .X2 = +5.0F, .Y2 = +10.0F}}},
                    .StyleColor = New clsStyleColor(CCMCB_Lines, Drawing.Color.Transparent),
                    .StyleShape = New clsStyleShape()})

        'Base Transparent Area
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -20.0F, .Width = 10.0F, .Height = 40.0F}}},
                    .StyleColor = New clsStyleColor().WithBlackTransparent(),
                    .StyleShape = New clsStyleShape()})

        'Screw Holes
        Call SetDrawInfo_Mounting_ScrewCompact(obj, +0.0F, -15.0F)
        ' Screw centres at y = ±15 sit in the middle of the 10-tall back strips (-20..-10 and
        ' +10..+20).
        Call SetDrawInfo_Mounting_ScrewCompact(obj, +0.0F, +15.0F)

        'Lever
        Call SetDrawInfo_Mounting_LeverBaseOffDIN(obj, +0.0F, +2.0F, CCMCB_Lever)
        ' Off base at y = +2 and on base at y = +6, both on x = 0. These are called for every
        ' state and come before the state-tagged bars in the list.
        Call SetDrawInfo_Mounting_LeverBaseOnDIN(obj, +0.0F, +6.0F, CCMCB_Lever)

        '--------------------------------
        'STATE_0
        '--------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +5.0F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +6.5F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +8.0F, .Width = 9.0F, .Height = 1.5F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Black, CCMCB_Lever),
                    .StyleShape = New clsStyleShape()})

        '--------------------------------
        'STATE_1
        '--------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = -1.5F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +0.0F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +1.5F, .Width = 9.0F, .Height = 1.5F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Black, CCMCB_Lever),
                    .StyleShape = New clsStyleShape()})

        '--------------------------------
        'TRAN
        '--------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -10.0F, .Width = 10.0F, .Height = 4.5F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey05),
                    .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Same body, lever bars and TRAN strip as the 1M device; only the screws differ, with four at
    ''' x = ±2.5 instead of two at x = 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_DINDevLever1MCompact(obj As clsObject)

        '--------------------------------
        'STATE_0
        '--------------------------------
        'Base Back
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -20.0F, .Width = 10.0F, .Height = 10.0F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = +10.0F, .Width = 10.0F, .Height = 10.0F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCMCB_Back),
                    .StyleShape = New clsStyleShape()})

        'Base Front
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -10.0F, .Width = 10.0F, .Height = 20.0F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Transparent, CCMCB_Front),
                    .StyleShape = New clsStyleShape()})

        'Base Middle Line
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Line,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = +10.0F, .X2 = +5.0F, .Y2 = +10.0F}}},
                    .StyleColor = New clsStyleColor(CCMCB_Lines, Drawing.Color.Transparent),
                    .StyleShape = New clsStyleShape()})

        'Base Transparent Area
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -20.0F, .Width = 10.0F, .Height = 40.0F}}},
                    .StyleColor = New clsStyleColor().WithBlackTransparent(),
                    .StyleShape = New clsStyleShape()})

        'Screw Holes
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -2.5F, -15.0F)
        ' ±2.5 is the centre of each 5-wide half of the 10-wide body. Every screw stays on the y =
        ' ±15 back-strip centres.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, -2.5F, +15.0F)
        ' Right-hand screw on the top back strip, at (+2.5, -15). It mirrors the first left-hand
        ' call about x = 0, so the right half 0..+5 holds it on its midline and the strip -20..-10
        ' holds it on its midline. If the left screws move in x, this offset must move by the same
        ' amount with the opposite sign to keep the pair symmetric. The four screw calls all come
        ' before the two lever helpers in the order of calls.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, +2.5F, -15.0F)
        ' Right-hand screw on the bottom back strip, at (+2.5, +15), the mirror of the line above
        ' about y = 0. Its strip spans +10..+20, so +15 is its centre. With this call the four
        ' screws sit at every sign combination of (±2.5, ±15), symmetric about both axes. The body
        ' is 10 wide, so a screw offset beyond ±5 in x would leave the body's footprint.
        Call SetDrawInfo_Mounting_ScrewCompact(obj, +2.5F, +15.0F)

        'Lever
        Call SetDrawInfo_Mounting_LeverBaseOffDIN(obj, +0.0F, +2.0F, CCMCB_Lever)
        ' Same lever offsets as the 1M device, so moving the lever means editing both subs.
        Call SetDrawInfo_Mounting_LeverBaseOnDIN(obj, +0.0F, +6.0F, CCMCB_Lever)

        '--------------------------------
        'STATE_0
        '--------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +5.0F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +6.5F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +8.0F, .Width = 9.0F, .Height = 1.5F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Black, CCMCB_Lever),
                    .StyleShape = New clsStyleShape()})

        '--------------------------------
        'STATE_1
        '--------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State1,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                           {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = -1.5F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +0.0F, .Width = 9.0F, .Height = 1.5F}},
                                       {New clsDrawInfoXYWHR With {.X1 = -4.5F, .Y1 = +1.5F, .Width = 9.0F, .Height = 1.5F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Black, CCMCB_Lever),
                    .StyleShape = New clsStyleShape()})

        '--------------------------------
        'TRAN
        '--------------------------------
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.Always,
                    .Primitive = Enum_DrawInfoPrimitive.Rectangle,
                    .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                       {New clsDrawInfoXYWHR With {.X1 = -5.0F, .Y1 = -10.0F, .Width = 10.0F, .Height = 4.5F}}},
                    .StyleColor = New clsStyleColor(Drawing.Color.Black, CCGrey05),
                    .StyleShape = New clsStyleShape()})

    End Sub

#End Region

End Module
