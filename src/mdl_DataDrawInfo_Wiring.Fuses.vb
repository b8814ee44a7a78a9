' Fills a clsObject's DrawInfo list with the vector shapes of wiring symbols: one four-pole
' breaker and five fuse variants. Each routine builds a series of clsDrawInfo entries and appends
' them in a fixed order. An entry holds one primitive kind (Line, Rectangle or ArcOpen), a list of
' clsDrawInfoXYWHR geometry records and a state tag of State0, State1 or Always. Parts that differ
' between states are split into State0 and State1 entries at matching coordinates, while shared
' wiring is tagged Always. The routines only add to obj.DrawInfo and never clear it; the object
' passed in is the only state they share.
Partial Module mdl_DataDrawInfo_Wiring

#Region "Leitungsschutz 16_04_2026"

    ''' <summary>
    ''' Builds the four-pole symbol with pole centrelines at x = -7.5, -2.5, 2.5 and 7.5, five units
    ''' apart. State0 adds one slanted stroke per pole. State1 adds near-vertical strokes, short
    ''' ticks and one dash extension. Always adds the pole conductors, boxes, a dash chain linking
    ''' the poles, and a notch and arc on each pole.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_MiniatureCircuitBreaker4P(obj As clsObject)
        Dim X1 As Single
        Dim Y1 As Single
        Dim X2 As Single
        Dim Y2 As Single
        Dim Width As Single
        Dim Height As Single
        Dim Radius As Single
        Dim L As Single
        Dim H As Single

        Dim n As Integer
        Dim DrawInfoNeu As clsDrawInfo

        ' L is the pole pitch, and each State0 stroke runs half of it sideways. H is the stroke's
        ' vertical run, so with Y1 = -3 every stroke ends at y = 2.5.
        L = 5
        H = 5.5

        X1 = -10
        Y1 = -3
        Width = L
        Height = H

        ' Sets the loop count for the State0 strokes only; every later block is written out for
        ' exactly four poles and does not follow n.
        n = 4

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' Traced: i = 0 gives a stroke from (-10, -3) to (-7.5, 2.5), and i = 3 gives one from (5,
        ' -3) to (7.5, 2.5). Each stroke ends on a pole centreline at the bottom of the -2.5..2.5
        ' contact gap.
        For i = 0 To n - 1
            DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + Width * i, .Y1 = Y1, .X2 = X1 + Width * i + 0.5 * Width, .Y2 = Y1 + Height})
        Next i
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Shifting X1 to -13 makes X1 + 5.5 equal -7.5, the first pole; offsets of +5, +10 and +15
        ' reach the other poles. Y1 and Height keep their earlier values, so Y1 + Height below
        ' still evaluates to 2.5.
        X1 = -13

        ' Kontakte
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' Each pole gets two State1 records. The first is a 0.6-long tick at y = -2.5 that ends on
        ' the pole. The second is a stroke from half a unit left of the pole at y = -3 down to the
        ' pole at y = 2.5. For the first pole these are -8.1..-7.5 and (-8, -3) to (-7.5, 2.5).
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 4.9, .Y1 = -2.5, .X2 = X1 + 5.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5, .Y1 = -3, .X2 = X1 + 5.5, .Y2 = Y1 + Height})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 9.9, .Y1 = -2.5, .X2 = X1 + 10.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.0, .Y1 = -3, .X2 = X1 + 10.5, .Y2 = Y1 + Height})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 14.9, .Y1 = -2.5, .X2 = X1 + 15.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.0, .Y1 = -3, .X2 = X1 + 15.5, .Y2 = Y1 + Height})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 19.9, .Y1 = -2.5, .X2 = X1 + 20.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.0, .Y1 = -3, .X2 = X1 + 20.5, .Y2 = Y1 + Height})
        ' This extra dash covers x 6.5..7 at y = 0. The Always dash chain stops at x = 6. In
        ' State1 the fourth pole's stroke runs from (7, -3) to (7.5, 2.5) and crosses y = 0 near x
        ' = 7.27, so this dash carries the chain up to it. In State0 the slanted stroke from (5,
        ' -3) crosses y = 0 near x = 6.36, just past the chain's end.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 19.5, .Y1 = 0, .X2 = X1 + 20, .Y2 = 0})
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Linie
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' Each pole gets four conductor pieces: y -5..-2.5, 2.5..5.5, 7..8 and 9.5..12.5. The
        ' -2.5..2.5 gap is filled only by the state-dependent strokes. The gaps 5.5..7 and 8..9.5
        ' are left for the notch and the arc drawn further down.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = -5, .X2 = X1 + 5.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 2.5, .X2 = X1 + 5.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 7, .X2 = X1 + 5.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 9.5, .X2 = X1 + 5.5, .Y2 = 12.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = -5, .X2 = X1 + 10.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 2.5, .X2 = X1 + 10.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 7, .X2 = X1 + 10.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 9.5, .X2 = X1 + 10.5, .Y2 = 12.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = -5, .X2 = X1 + 15.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 2.5, .X2 = X1 + 15.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 7, .X2 = X1 + 15.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 9.5, .X2 = X1 + 15.5, .Y2 = 12.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = -5, .X2 = X1 + 20.5, .Y2 = -2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 2.5, .X2 = X1 + 20.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 7, .X2 = X1 + 20.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 9.5, .X2 = X1 + 20.5, .Y2 = 12.5})
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Kästchen
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' The first record is a 2 by 2 box centred at (-11.5, 0), where the short vertical in the
        ' mixed-line block passes through. The rest form a pair per pole: 4 wide from pole - 2 to
        ' pole + 2, stacked at y 5..7.5 and 7.5..10.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 0.5, .Y1 = -1, .Width = 2, .Height = 2})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 3.5, .Y1 = 5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 3.5, .Y1 = 7.5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 8.5, .Y1 = 5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 8.5, .Y1 = 7.5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 13.5, .Y1 = 5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 13.5, .Y1 = 7.5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 18.5, .Y1 = 5, .Width = 4, .Height = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 18.5, .Y1 = 7.5, .Width = 4, .Height = 2.5})
        ' The rectangles and the arcs use WithBlackTransparent. The mixed-line block gets a fresh
        ' default clsStyleColor, and the earlier line blocks set no style at all.
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Mischung aus Linien
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' The left marker has three parts. A short vertical at x = -13 spans y ±0.5. A horizontal
        ' runs from -13 to -10. A vertical at -11.5 spans -1.5..1.5 through the 2 by 2 box.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1, .Y1 = -0.5, .X2 = X1, .Y2 = 0.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1, .Y1 = 0, .X2 = X1 + 3, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = -1.5, .X2 = X1 + 1.5, .Y2 = 1.5})
        ' There are 16 dashes, each half a unit long with half-unit gaps, running along y = 0 from
        ' X1 + 3.5 = -9.5 to X1 + 19 = 6 and crossing all four poles. Every record is one dash, so
        ' the dash pattern comes only from these offsets.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 3.5, .Y1 = 0, .X2 = X1 + 4, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 4.5, .Y1 = 0, .X2 = X1 + 5, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 0, .X2 = X1 + 6, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 6.5, .Y1 = 0, .X2 = X1 + 7, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 7.5, .Y1 = 0, .X2 = X1 + 8, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 8.5, .Y1 = 0, .X2 = X1 + 9, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 9.5, .Y1 = 0, .X2 = X1 + 10, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 0, .X2 = X1 + 11, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 11.5, .Y1 = 0, .X2 = X1 + 12, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 12.5, .Y1 = 0, .X2 = X1 + 13, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 13.5, .Y1 = 0, .X2 = X1 + 14, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 14.5, .Y1 = 0, .X2 = X1 + 15, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 0, .X2 = X1 + 16, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 16.5, .Y1 = 0, .X2 = X1 + 17, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 17.5, .Y1 = 0, .X2 = X1 + 18, .Y2 = 0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 18.5, .Y1 = 0, .X2 = X1 + 19, .Y2 = 0})
        ' Seven dashes run down x = -11.5 from y 2 to 8.5. Two-dash branches follow at y = 6.25
        ' and 8.75, the mid-heights of the upper (5..7.5) and lower (7.5..10) boxes. The branches
        ' run from -11.5 to -10 and stop half a unit short of the first box edge at -9.5.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 2, .X2 = X1 + 1.5, .Y2 = 2.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 3, .X2 = X1 + 1.5, .Y2 = 3.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 4, .X2 = X1 + 1.5, .Y2 = 4.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 5.0, .X2 = X1 + 1.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 6.0, .X2 = X1 + 1.5, .Y2 = 6.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 7, .X2 = X1 + 1.5, .Y2 = 7.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 8.0, .X2 = X1 + 1.5, .Y2 = 8.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 6.25, .X2 = X1 + 2, .Y2 = 6.25})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 2.5, .Y1 = 6.25, .X2 = X1 + 3, .Y2 = 6.25})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 1.5, .Y1 = 8.75, .X2 = X1 + 2, .Y2 = 8.75})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 2.5, .Y1 = 8.75, .X2 = X1 + 3, .Y2 = 8.75})
        ' There are six segments per pole. Traced for the first pole: the pole runs 5..5.5, a line
        ' goes right to -6, down to y 7, and back to -7.5, forming a notch of x -7.5..-6 by y
        ' 5.5..7 inside the upper box. The pole then continues 7..8 and 9.5..10, leaving 8..9.5
        ' for the arc.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 5, .X2 = X1 + 5.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 5.5, .X2 = X1 + 7, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 7, .Y1 = 5.5, .X2 = X1 + 7, .Y2 = 7.0})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 7, .Y1 = 7, .X2 = X1 + 5.5, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 7, .X2 = X1 + 5.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 9.5, .X2 = X1 + 5.5, .Y2 = 10})
        ' Same six segments for the second pole at X1 + 10.5 = -2.5, with the notch reaching x -1.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 5, .X2 = X1 + 10.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 5.5, .X2 = X1 + 12, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 12, .Y1 = 5.5, .X2 = X1 + 12, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 12, .Y1 = 7, .X2 = X1 + 10.5, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 7, .X2 = X1 + 10.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 9.5, .X2 = X1 + 10.5, .Y2 = 10})
        ' Same six segments for the third pole at X1 + 15.5 = 2.5, with the notch reaching x 4.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 5, .X2 = X1 + 15.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 5.5, .X2 = X1 + 17, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 17, .Y1 = 5.5, .X2 = X1 + 17, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 17, .Y1 = 7, .X2 = X1 + 15.5, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 7, .X2 = X1 + 15.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 9.5, .X2 = X1 + 15.5, .Y2 = 10})
        ' Same six segments for the fourth pole at X1 + 20.5 = 7.5, with the notch reaching x 9.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 5, .X2 = X1 + 20.5, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 5.5, .X2 = X1 + 22, .Y2 = 5.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 22, .Y1 = 5.5, .X2 = X1 + 22, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 22, .Y1 = 7, .X2 = X1 + 20.5, .Y2 = 7})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 7, .X2 = X1 + 20.5, .Y2 = 8})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 9.5, .X2 = X1 + 20.5, .Y2 = 10})
        DrawInfoNeu.StyleColor = New clsStyleColor
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Bögen
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.ArcOpen}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' Y1 = 8.75 is the midpoint of the 8..9.5 gap left in each pole, and the 0.75 radius is
        ' half the gap's length. A 180-degree sweep starting at 270 ends at 90, so the arc's two
        ' ends are the circle's vertical extremes. There is one record per pole, in pole order.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 5.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 10.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 15.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = X1 + 20.5, .Y1 = 8.75, .RadiusX = 0.75, .RadiusY = 0.75, .ArcStart = 270, .ArcSize = 180})
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

    End Sub
    ''' <summary>
    ''' Builds a single fused pole on x = 0 inside a box spanning x -1.2..1.2 and y -2.5..2.5.
    ''' State0 draws the box in black-transparent plus an inner line from -1.5 to 1.5. State1
    ''' redraws the same box styled with Color.Black and CCRed and has no inner line. The Always
    ''' leads stop at ±1.5, so in State1 a 3-unit gap remains at the centre.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ProtectionFuse1P(obj As clsObject)

        ' Kästchen, idx = 0
        Dim DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' This inner segment joins the two Always leads end to end; it appears only under State0.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .X2 = 0, .Y2 = 1.5}) ' State0
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Repeats the State0 box geometry instead of sharing it, so any change to the box size
        ' must be made in both entries.
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor(Color.Black, CCRed)
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' The leads run from the outer ends at ±5 to ±1.5. This is one unit inside the box edges
        ' at ±2.5, where they meet the State0 inner line.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.5, .X2 = 0, .Y2 = 5})
        obj.DrawInfo.Add(DrawInfoNeu)

    End Sub
    ''' <summary>
    ''' Same layout as the single-pole fuse, moved so the fused pole sits at x = -2.5 with its box
    ''' at -2.5 - 1.2 = -3.7. A second conductor at x = 2.5 is drawn as one unbroken Always line
    ''' with no box and no state entry.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ProtectionFuse1PN(obj As clsObject)

        ' Kästchen, idx = 0
        Dim DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5, .X2 = -2.5, .Y2 = 1.5})
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor(Color.Black, CCRed)
        obj.DrawInfo.Add(DrawInfoNeu)


        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -2.5, .Y2 = 5})
        ' The unboxed conductor spans the full -5..5 height in one record, so it looks the same in
        ' every state.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = 5})
        obj.DrawInfo.Add(DrawInfoNeu)

    End Sub
    ''' <summary>
    ''' Builds two fused poles at x = -2.5 and 2.5, with each box placed at pole - 1.2. Every entry
    ''' holds one record per pole in the same left-to-right order.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ProtectionFuse2P(obj As clsObject)

        ' Kästchen, idx = 0
        Dim DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5, .X2 = -2.5, .Y2 = 1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.5, .X2 = 2.5, .Y2 = 1.5})
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        ' The State1 boxes must match the State0 boxes record for record, or the two states would
        ' show boxes in different places.
        DrawInfoNeu.StyleColor = New clsStyleColor(Color.Black, CCRed)
        obj.DrawInfo.Add(DrawInfoNeu)


        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' Each pole's pair of leads leaves the -1.5..1.5 stretch to that pole's State0 inner line.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -2.5, .Y2 = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.5, .X2 = 2.5, .Y2 = 5})
        obj.DrawInfo.Add(DrawInfoNeu)

    End Sub
    ''' <summary>
    ''' Builds three fused poles at x = -5, 0 and 5 with the same 5-unit pitch. The boxes start at
    ''' -6.2, -1.2 and 3.8, which is each pole minus 1.2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ProtectionFuse3P(obj As clsObject)

        ' Kästchen, idx = 0
        Dim DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -6.2, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 3.8, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.5, .X2 = -5, .Y2 = 1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5, .X2 = 0, .Y2 = 1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -1.5, .X2 = 5, .Y2 = 1.5})
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Same three boxes as the State0 entry, in the same order, with the Color.Black and CCRed
        ' style.
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -6.2, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -1.2, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 3.8, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor(Color.Black, CCRed)
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        ' Six leads, two per pole: -5..-1.5 and 1.5..5.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.5, .X2 = -5, .Y2 = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 1.5, .X2 = 0, .Y2 = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = -5, .X2 = 5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 5, .Y1 = 1.5, .X2 = 5, .Y2 = 5})
        obj.DrawInfo.Add(DrawInfoNeu)

    End Sub
    ''' <summary>
    ''' Builds three fused poles at x = -7.5, -2.5 and 2.5, plus an unboxed fourth conductor at 7.5,
    ''' all on a 5-unit pitch. The box X values are -8.7, -3.7 and 1.3, each pole minus 1.2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_ProtectionFuse3PN(obj As clsObject)

        ' Kästchen, idx = 0
        Dim DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -8.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor().WithBlackTransparent
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .X2 = -7.5, .Y2 = 1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5, .X2 = -2.5, .Y2 = 1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -1.5, .X2 = 2.5, .Y2 = 1.5})
        obj.DrawInfo.Add(DrawInfoNeu)

        ' Same three boxes as the State0 entry, in the same order; there is none for the fourth
        ' conductor.
        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Rectangle}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -8.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -3.7, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = -2.5, .Width = 2.4, .Height = 5})
        DrawInfoNeu.StyleColor = New clsStyleColor(Color.Black, CCRed)
        obj.DrawInfo.Add(DrawInfoNeu)

        DrawInfoNeu = New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line}
        DrawInfoNeu.XYWHR = New List(Of clsDrawInfoXYWHR)
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -5, .X2 = -7.5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 1.5, .X2 = -7.5, .Y2 = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -2.5, .Y2 = 5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -1.5})
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 1.5, .X2 = 2.5, .Y2 = 5})
        ' The fourth conductor at x = 7.5 is a single -5..5 record with no inner segment, so it
        ' has no gap in either state.
        DrawInfoNeu.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -5, .X2 = 7.5, .Y2 = 5})
        obj.DrawInfo.Add(DrawInfoNeu)

    End Sub

#End Region

End Module
