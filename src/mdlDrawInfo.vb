' Declares the primitive kinds a drawing item can take and a state selector of Always plus eight
' numbered states.
Option Strict On
Option Explicit On
Option Infer Off

Public Module mdlDrawInfo

    ''' <summary>
    ''' Values run from 0 in declaration order, so Line is 0 and Image is 13.
    ''' </summary>
    Public Enum Enum_DrawInfoPrimitive
        Line
        LineStrip
        LineLoop
        Square
        SquareRounded
        Rectangle
        RectangleRounded
        Circle
        Ellipse
        ArcOpen
        ArcClosed
        ArcClosedByCenter
        Text
        Image
    End Enum

    Public Enum Enum_DrawInfoState
        Always
        State0
        State1
        State2
        State3
        State4
        State5
        State6
        State7
    End Enum

End Module
