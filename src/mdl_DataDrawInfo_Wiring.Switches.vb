' Builds the line and circle geometry for several switch symbols by appending clsDrawInfo entries
' to the DrawInfo collection of the clsObject that each public method receives. Every entry pairs
' a state tag (State0 to State3, or Always) with a primitive and a list of clsDrawInfoXYWHR
' coordinate sets. Each entry also gets its own new clsStyleColor and clsStyleShape. Within a
' method, the parts whose coordinates differ between positions sit in state-tagged entries and the
' fixed leads sit in Always entries, so a state-tagged segment often ends exactly on an Always
' lead, as at (0, 2.5) in most methods. The methods only add; nothing here clears DrawInfo, so
' calling one twice on the same object leaves duplicate entries. All coordinates lie within x from
' -6.0 to 5.0 and y from -5.0 to 5.0.
Partial Module mdl_DataDrawInfo_Wiring
    ''' <summary>
    ''' Adds four entries: two state-tagged line sets, one Always line set and one Always circle
    ''' set. In both states the two slanted segments keep their ends at (-2.5, 2.5) and (2.5, 2.5),
    ''' where the Always leads down to y = 5 start. Only their ends at y = -3.0 move; the left one,
    ''' for example, goes from x = -4.9 in State0 to x = -3.0 in State1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchDPDT(obj As clsObject)
        ' State0 holds two parallel slanted segments 5.0 apart in x, plus a row of five 0.5-long
        ' segments on y = 0 with 0.5 gaps, running from x = -3.4 to 1.1. The row is five separate
        ' items, so changing its length means adding or removing items rather than editing one
        ' pair of ends.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -4.9, .Y1 = -3.0, .X2 = -2.5, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.1, .Y1 = -3.0, .X2 = 2.5, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.4, .Y1 = 0.0, .X2 = -2.9, .Y2 = 0.0},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.4, .Y1 = 0.0, .X2 = -1.9, .Y2 = 0.0},
                                                         New clsDrawInfoXYWHR With {.X1 = -1.4, .Y1 = 0.0, .X2 = -0.9, .Y2 = 0.0},
                                                         New clsDrawInfoXYWHR With {.X1 = -0.4, .Y1 = 0.0, .X2 = 0.1, .Y2 = 0.0},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.6, .Y1 = 0.0, .X2 = 1.1, .Y2 = 0.0}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' State1 moves the free ends to x = -3.0 and 2.0 and adds a short tick on y = -2.5 beside
        ' each, ending at x = -2.5 and 2.5. The five-segment row shifts right by 0.9 (-3.4 to -2.5
        ' at its first end, 1.1 to 2.0 at its last), so it stays between the two slanted segments
        ' where they cross y = 0, at about x = -2.73 and 2.27 here.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -3.1, .Y1 = -2.5, .X2 = -2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -3.0, .X2 = -2.5, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.0, .Y1 = -3.0, .X2 = 2.5, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0.0, .X2 = -2.0, .Y2 = 0.0},
                                                         New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0.0, .X2 = -1.0, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0.0, .X2 = 0.0, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0.0, .X2 = 1.0, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = 1.5, .Y1 = 0.0, .X2 = 2.0, .Y2 = 0.0}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' Ten fixed segments. Leads at x = -5 and x = 0 start from y = -5, each with a short tick
        ' at y = -2.5. A bar on y = -4 runs from the x = -5 lead to a stub at x = 2.5, and a step
        ' on y = -3.5 joins x = -2.5 to the x = 0 lead. The two lower leads run from y = 2.5 to 5.
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.Always,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -5, .X2 = -5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -2.5, .X2 = -4.5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5, .X2 = -2.5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.5, .X2 = 0.0, .Y2 = -3.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -5.0, .X2 = 0.0, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -2.5, .X2 = 0.5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -4, .X2 = 2.5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -4, .X2 = 2.5, .Y2 = -4.0},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 2.5, .X2 = -2.5, .Y2 = 5},
                                                        New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = 2.5, .X2 = 2.5, .Y2 = 5}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
        })

        ' Two circles of RadiusX 0.2 sit at (-5, -4) and (0, -3.5), the points where the y = -4
        ' bar meets the x = -5 lead and the y = -3.5 step meets the x = 0 lead. They set only X1,
        ' Y1 and RadiusX. This is the only entry in the file whose colour object goes through
        ' WithBlack.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Circle,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = -4.0, .RadiusX = 0.2},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -3.5, .RadiusX = 0.2}},
            .StyleColor = (New clsStyleColor).WithBlack,
            .StyleShape = New clsStyleShape
        })
    End Sub
    ''' <summary>
    ''' Adds three entries: a State0 line set, a State1 line set and an Always pair of leads on x =
    ''' 0. The slanted segment keeps its end at (0, 2.5) in both states. In State1 its other end
    ''' moves to x = -0.5 and a tick runs to (0, -2.5), the end of the upper lead; no State0 segment
    ''' reaches that point, since its free end stays at x = -2.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchLimitSPSTNO(obj As clsObject)
        ' Besides the slanted segment, State0 has a two-segment bend from (-1.7, -1.2) through
        ' (-3.0, -0.6) to (-0.5, 1.5). It is listed as two items that share the middle point, so
        ' moving that point means editing both items.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1.7, .Y1 = -1.2, .X2 = -3.0, .Y2 = -0.6},
                                                         New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -0.6, .X2 = -0.5, .Y2 = 1.5}
                                                         },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' In State1 the bend's first two points move right by 1.3, to (-0.4, -1.2) and (-1.7,
        ' -1.1), following the slanted segment, and its last point moves to (-0.1, 1.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -0.4, .Y1 = -1.2, .X2 = -1.7, .Y2 = -1.1},
                                                         New clsDrawInfoXYWHR With {.X1 = -1.7, .Y1 = -1.1, .X2 = -0.1, .Y2 = 1.5}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' Both leads are Always entries, so every state shares the same lead ends at (0, -2.5) and
        ' (0, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -5.0, .X2 = 0.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 2.5, .X2 = 0.0, .Y2 = 5}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

    End Sub
    ''' <summary>
    ''' Unlike SetDrawInfo_Wiring_SwitchLimitSPSTNO, the slanted segment and its bend are Always
    ''' entries here. No entry is tagged State1, so the only geometry that differs by state is the
    ''' single State0 segment.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchLimitSPSTNC(obj As clsObject)
        ' Runs on y = -2.5 from the end of the upper lead at x = 0 to x = 2.5. On the way it
        ' crosses the slanted segment near x = 2.27, where that segment passes y = -2.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' The slanted segment from (2.5, -3.0) to (0, 2.5) mirrors
        ' SetDrawInfo_Wiring_SwitchLimitSPSTNO's State0 segment about x = 0. The bend's two items
        ' share the point (0.4, -1.9).
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -5.0, .X2 = 0.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 2.5, .X2 = 0.0, .Y2 = 5.0},
                                                         New clsDrawInfoXYWHR With {.X1 = 1.7, .Y1 = -1.2, .X2 = 0.4, .Y2 = -1.9},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.4, .Y1 = -1.9, .X2 = 0.5, .Y2 = 1.4}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })
    End Sub
    ''' <summary>
    ''' Adds three entries. The slanted segment keeps its end at (0, 2.5) and swings between x =
    ''' -2.25 in State0 and x = 2.25 in State1, two ends that mirror each other about x = 0. Its
    ''' bend is listed with each state because its points move too.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_SwitchLimitSPDT(obj As clsObject)
        ' The tick beside this position, from (-2.5, -2.5) to (-1.9, -2.5), is kept in the Always
        ' entry below, so it belongs to no state; only the State1 tick is state-tagged.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State0,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -1.55, .Y1 = -1.2, .X2 = -2.9, .Y2 = -0.65},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.9, .Y1 = -0.65, .X2 = -0.4, .Y2 = 1.5}
                                                         },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' State1's tick reaches (2.5, -2.5), the end of the right upper lead. Its segment and tick
        ' reappear value for value as State2 in both larger rotary methods.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.State1,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 1.55, .Y1 = -1.35, .X2 = 0.25, .Y2 = -1.9},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.25, .Y1 = -1.9, .X2 = 0.4, .Y2 = 1.5}},
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

        ' Upper leads stand at x = -2.5 and 2.5 and a lower lead at x = 0. The x = -2.5 lead
        ' carries the State0 tick described above.
        obj.DrawInfo.Add(New clsDrawInfo With {
            .State = Enum_DrawInfoState.Always,
            .Primitive = Enum_DrawInfoPrimitive.Line,
            .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5.0, .X2 = -2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5.0, .X2 = 2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 2.5, .X2 = 0.0, .Y2 = 5.0}
                                                         },
            .StyleColor = New clsStyleColor,
            .StyleShape = New clsStyleShape
        })

    End Sub
    ''' <summary>
    ''' Adds two positions plus Always leads on x = 0. Each state draws the slanted segment, a
    ''' three-segment bracket (horizontal, a vertical from y = -1.5 to 1.5, horizontal) and a row of
    ''' 0.5-long segments on y = 0. From State0 to State1 the bracket and the row both move right by
    ''' 1.0; for example, the bracket's vertical goes from x = -5.0 to -4.0.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_RotarySwitch0I(obj As clsObject)
        ' The slanted segment uses the same coordinates as SetDrawInfo_Wiring_SwitchLimitSPSTNO's
        ' State0. The row here has four segments running from x = -5.0 to -1.5.
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State0,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = -1.5, .X2 = -5.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = -1.5, .X2 = -5.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = 1.5, .X2 = -6.0, .Y2 = 1.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = 0.0, .X2 = -4.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 0.0, .X2 = -3.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        ' State1 repeats SetDrawInfo_Wiring_SwitchLimitSPSTNO's State1 segment and tick. The row's
        ' last segment ends at x = -0.5, the same x as the slanted segment's free end.
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State1,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0.0, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -1.5, .X2 = -4.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = -1.5, .X2 = -4.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 1.5, .X2 = -5.0, .Y2 = 1.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 0.0, .X2 = -3.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0.0, .X2 = -0.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        ' These are the same two leads as in SetDrawInfo_Wiring_SwitchLimitSPSTNO; the lower one
        ' meets the slanted segment's fixed end at (0, 2.5).
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Line,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -5.0, .X2 = 0.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 2.5, .X2 = 0.0, .Y2 = 5}},
             .StyleColor = New clsStyleColor,
             .StyleShape = New clsStyleShape
         })
    End Sub
    ''' <summary>
    ''' Adds three positions. State0 and State1 repeat SetDrawInfo_Wiring_RotarySwitch0I value for
    ''' value, each as its own literal copy, so a change to one method does not reach the other.
    ''' State2 continues the +1.0 step, putting the bracket's vertical at x = -3.0 and the row at
    ''' -3.0 to 0.5.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_RotarySwitch0III(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State0,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = -1.5, .X2 = -5.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = -1.5, .X2 = -5.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = 1.5, .X2 = -6.0, .Y2 = 1.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = 0.0, .X2 = -4.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 0.0, .X2 = -3.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State1,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0.0, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -1.5, .X2 = -4.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = -1.5, .X2 = -4.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 1.5, .X2 = -5.0, .Y2 = 1.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 0.0, .X2 = -3.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0.0, .X2 = -0.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        ' State2's slanted segment and tick match SetDrawInfo_Wiring_SwitchLimitSPDT's State1. The
        ' tick ends at (2.5, -2.5) on the second upper lead, which only this method's Always entry
        ' and the next method add.
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State2,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = -1.5, .X2 = -3.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -1.5, .X2 = -3.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 1.5, .X2 = -4.0, .Y2 = 1.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0.0, .X2 = -0.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 0.0, .X2 = 0.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        ' The upper leads end at (0, -2.5) and (2.5, -2.5), the points the State1 and State2 ticks
        ' reach. The lower lead meets the fixed end of the slanted segment.
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Line,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -5.0, .X2 = 0.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5.0, .X2 = 2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 2.5, .X2 = 0.0, .Y2 = 5}},
             .StyleColor = New clsStyleColor,
             .StyleShape = New clsStyleShape
         })
    End Sub

    ''' <summary>
    ''' Adds four positions; State0 to State2 repeat SetDrawInfo_Wiring_RotarySwitch0III. Each step
    ''' moves the bracket's vertical right by 1.0 (x = -5, -4, -3, -2) and moves the slanted
    ''' segment's free end to x = -2.5, -0.5, 2.25 and then 4.75, while its other end stays at (0,
    ''' 2.5).
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_RotarySwitch0IIIIII(obj As clsObject)
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State0,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = -1.5, .X2 = -5.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = -1.5, .X2 = -5.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = 1.5, .X2 = -6.0, .Y2 = 1.5},
                                                         New clsDrawInfoXYWHR With {.X1 = -5.0, .Y1 = 0.0, .X2 = -4.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 0.0, .X2 = -3.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State1,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0.0, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -1.5, .X2 = -4.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = -1.5, .X2 = -4.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 1.5, .X2 = -5.0, .Y2 = 1.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -4.0, .Y1 = 0.0, .X2 = -3.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0.0, .X2 = -0.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State2,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = -1.5, .X2 = -3.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = -1.5, .X2 = -3.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 1.5, .X2 = -4.0, .Y2 = 1.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -3.0, .Y1 = 0.0, .X2 = -2.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0.0, .X2 = -0.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 0.0, .X2 = 0.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        ' State3's tick runs from 4.15 to 5.0 on y = -2.5, which makes it 0.85 long against the
        ' 0.6 ticks of State1 and State2. It ends on the x = 5.0 lead. The -0.0 in the row
        ' compares equal to 0.0.
        obj.DrawInfo.Add(New clsDrawInfo With {
           .State = Enum_DrawInfoState.State3,
           .Primitive = Enum_DrawInfoPrimitive.Line,
           .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 4.15, .Y1 = -2.5, .X2 = 5.0, .Y2 = -2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = 4.75, .Y1 = -3.0, .X2 = 0.0, .Y2 = 2.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = -1.5, .X2 = -2.0, .Y2 = -1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = -1.5, .X2 = -2.0, .Y2 = 1.5},
                                                        New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 1.5, .X2 = -3.0, .Y2 = 1.5},
                                                          New clsDrawInfoXYWHR With {.X1 = -2.0, .Y1 = 0.0, .X2 = -1.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -1.0, .Y1 = 0.0, .X2 = -0.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = -0.0, .Y1 = 0.0, .X2 = 0.5, .Y2 = 0.0},
                                                          New clsDrawInfoXYWHR With {.X1 = 1.0, .Y1 = 0.0, .X2 = 1.5, .Y2 = 0.0}},
           .StyleColor = New clsStyleColor,
           .StyleShape = New clsStyleShape
       })

        ' There are three upper leads at x = 0, 2.5 and 5.0, spaced 2.5 apart. Each ends at y =
        ' -2.5, where the State1, State2 and State3 ticks end.
        obj.DrawInfo.Add(New clsDrawInfo With {
             .State = Enum_DrawInfoState.Always,
             .Primitive = Enum_DrawInfoPrimitive.Line,
             .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = -5.0, .X2 = 0.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5.0, .X2 = 2.5, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 5.0, .Y1 = -5.0, .X2 = 5.0, .Y2 = -2.5},
                                                         New clsDrawInfoXYWHR With {.X1 = 0.0, .Y1 = 2.5, .X2 = 0.0, .Y2 = 5}},
             .StyleColor = New clsStyleColor,
             .StyleShape = New clsStyleShape
         })
    End Sub
End Module
