' Describes a lamp symbol as shape entries appended to an object's DrawInfo list: one circle for
' each of states 0 and 1, plus lines drawn in every state.
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Appends the state 0 circle (radius 2.5, black-transparent colors), then the state 1 circle
    ''' (Color.Black and CCWhite), then four lines shown in every state. The vertical leads run from
    ''' y -5 to -2.5 and from 2.5 to 5, stopping at the radius value. The diagonal ends at (±1.7,
    ''' ±1.7) lie about 2.40 from the origin, just under 2.5, and form the cross. The list is never
    ''' cleared, so a second call adds duplicate entries.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SignalingLampWhite(ByVal obj As clsObject)

        'State 0
        obj.DrawInfo.Add(New clsDrawInfo With {
                         .State = Enum_DrawInfoState.State0,
                         .Primitive = Enum_DrawInfoPrimitive.Circle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {
                         .RadiusX = 2.5!}},
                         .StyleColor = New clsStyleColor().WithBlackTransparent(),
                         .StyleShape = New clsStyleShape})

        'State 1
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = Enum_DrawInfoState.State1,
                        .Primitive = Enum_DrawInfoPrimitive.Circle,
                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                         New clsDrawInfoXYWHR With {
                        .RadiusX = 2.5!}},
                        .StyleColor = New clsStyleColor(Color.Black, CCWhite),
                        .StyleShape = New clsStyleShape})

        'Always
        obj.DrawInfo.Add(New clsDrawInfo With {
                        .State = Enum_DrawInfoState.Always,
                        .Primitive = Enum_DrawInfoPrimitive.Line,
                        .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                        New clsDrawInfoXYWHR With {
                        .X1 = 0.0!, .Y1 = -5.0!,
                        .X2 = 0.0!, .Y2 = -2.5!},
                        New clsDrawInfoXYWHR With {
                        .X1 = 0.0!, .Y1 = 2.5!,
                        .X2 = 0.0!, .Y2 = 5.0!},
                        New clsDrawInfoXYWHR With {
                        .X1 = -1.7!, .Y1 = -1.7!,
                        .X2 = 1.7!, .Y2 = 1.7!},
                        New clsDrawInfoXYWHR With {
                        .X1 = 1.7!, .Y1 = -1.7!,
                        .X2 = -1.7!, .Y2 = 1.7!}},
                        .StyleColor = New clsStyleColor,
                        .StyleShape = New clsStyleShape})

    End Sub

End Module
