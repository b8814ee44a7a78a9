' Builds line and arc geometry for rotary switch and push button wiring symbols by appending
' clsDrawInfo entries to the DrawInfo collection of the object passed in. Each Sub first adds one
' entry per state (State0, State1 and, for three-position switches, State2) that holds only the
' parts that differ between states, then one Always entry for the parts shared by every state.
' Every entry gets its own new XYWHR list, StyleColor and StyleShape, so entries never share these
' objects. Coordinates run from Y = -5 to Y = 5, with fixed leads at both Y ends, and from one
' state to the next the bracket, dashed row and markers shift along X by one unit. Nothing here
' checks obj or clears obj.DrawInfo, so DrawInfo must already exist, and a second call appends a
' second full set.
Partial Module mdl_DataDrawInfo_Wiring

    ''' <summary>
    ''' Two-position symbol. The arm always pivots at (0, 2.5). In State0 its tip sits at X = -2.25
    ''' beside the lead at X = -2.5. In State1 the tip sits at X = 2.25 beside the lead at X = 2.5.
    ''' Between the states the bracket and the dashed row move one unit to the right.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_RotarySwitchIII(ByVal obj As clsObject)

        ' Every item added to a Line entry in this module sets only X1, Y1, X2 and Y2, the two
        ' ends of one straight segment.
        Dim drawInfo00 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo00.XYWHR
            ' The arm ends at (0, 2.5), the point where the Always lead toward Y = 5 begins, so
            ' the arm and the lead meet at the pivot.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            ' These three segments chain end to start: (-4, -1.5) to (-5, -1.5) to (-5, 1.5) to
            ' (-6, 1.5). The vertical bar sits at X = -5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -5, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.5, .X2 = -5, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.5, .X2 = -6, .Y2 = 1.5})

            ' Four dashes, each 0.5 long at a pitch of 1, run along Y = 0 from the bracket bar at
            ' X = -5 to X = -1.5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
        End With
        obj.DrawInfo.Add(drawInfo00)

        Dim drawInfo01 As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo01.XYWHR
            ' A short hook from X = 1.9 to 2.5 at Y = -2.5 mirrors the left hook in the Always
            ' entry (X = -2.5 to -1.9), next to the arm tip at X = 2.25.
            .Add(New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            ' The bracket is the State0 bracket shifted +1 in X, so its vertical bar is now at X =
            ' -4 instead of -5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -4, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -4, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 1.5, .X2 = -5, .Y2 = 1.5})

            ' The row still starts at the bracket bar (X = -4) but now has five dashes ending at X
            ' = 0.5. The arm from (2.25, -3) to (0, 2.5) crosses Y = 0 near X = 2.25 × 2.5 / 5.5 ≈
            ' 1.02.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0.5, .Y2 = 0})

        End With
        obj.DrawInfo.Add(drawInfo01)


        ' Parts drawn in every state: both upper leads, the lower lead and the left hook.
        Dim drawInfoA As New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfoA.XYWHR
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5})
            ' Here the left hook is in Always, so it also shows in State1. In
            ' SetDrawInfo_Wiring_RotarySwitchI0II the same segment is added only for State1.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5})

            ' This lead continues from the arm pivot at (0, 2.5) to Y = 5.
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5})

        End With

        obj.DrawInfo.Add(drawInfoA)
    End Sub



    ''' <summary>
    ''' Three-position symbol. State1 tilts the arm left, State0 holds it vertical at X = 0, and
    ''' State2 tilts it right. The bracket bar sits at X = -5, -4 and -3 for State1, State0 and
    ''' State2, so it moves +1 per step from the left position to the right one.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_RotarySwitchI0II(ByVal obj As clsObject)

        Dim drawInfo00 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo00.XYWHR
            ' The vertical arm stays 2.5 units from both leads at X = ±2.5, and neither hook is
            ' drawn in this state.
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -4, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -4, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 1.5, .X2 = -5, .Y2 = 1.5})

            ' Four dashes from X = -4 to -0.5 stop 0.5 short of the vertical arm at X = 0.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})
        End With
        obj.DrawInfo.Add(drawInfo00)

        Dim drawInfo01 As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo01.XYWHR
            ' The left arm and its hook at X = -2.5 to -1.9 appear only in State1. The Always
            ' entry of this Sub has no hooks.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -5, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.5, .X2 = -5, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.5, .X2 = -6, .Y2 = 1.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
        End With
        obj.DrawInfo.Add(drawInfo01)

        Dim drawInfo02 As New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo02.XYWHR
            ' The right hook and right arm appear only in State2, matching the layout of State1 in
            ' SetDrawInfo_Wiring_RotarySwitchIII.
            .Add(New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -1.5, .X2 = -3, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -3, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 1.5, .X2 = -4, .Y2 = 1.5})

            ' Starting at the bracket bar X = -3, four dashes run to X = 0.5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0.5, .Y2 = 0})

        End With
        obj.DrawInfo.Add(drawInfo02)

        Dim drawInfoA As New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfoA.XYWHR
            ' Only the three leads are shared. Both hooks belong to their states so that the
            ' middle position shows neither.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5})

        End With

        obj.DrawInfo.Add(drawInfoA)
    End Sub

    ''' <summary>
    ''' The same geometry as SetDrawInfo_Wiring_RotarySwitchI0II, plus a marker made of two
    ''' triangles that share an apex and a short broken vertical stroke. The marker moves with the
    ''' bracket: its apex is at X = -2.25 in State0, -3.25 in State1 and -1.25 in State2.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_RotarySwitchI0IIMaintained(ByVal obj As clsObject)

        Dim drawInfo00 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo00.XYWHR
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -4, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -4, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 1.5, .X2 = -5, .Y2 = 1.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})

            'Kleine Brücke 0 dazu
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 0, .X2 = -2.25, .Y2 = -0.3})
            ' The stroke at X = -2.25 is two 0.3-long pieces, Y = 0 to -0.3 and Y = -0.6 to -0.9,
            ' with a 0.3 gap between them.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -0.6, .X2 = -2.25, .Y2 = -0.9})
            ' Three segments close a triangle with its base at X = -3.25 (Y = -0.5 to 0.5) and its
            ' apex at (-2.25, 0) on the dashed row.
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = -0.5, .X2 = -2.25, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = 0.5, .X2 = -2.25, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = -0.5, .X2 = -3.25, .Y2 = 0.5})

            'Kleine Brücke II dazu
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 0, .X2 = -1.25, .Y2 = -0.5})
            ' This is the mirrored triangle. It shares the apex at (-2.25, 0) and has its base at
            ' X = -1.25.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 0, .X2 = -1.25, .Y2 = 0.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.25, .Y1 = -0.5, .X2 = -1.25, .Y2 = 0.5})

        End With
        obj.DrawInfo.Add(drawInfo00)

        Dim drawInfo01 As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo01.XYWHR
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -2.5, .X2 = -1.9, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -5, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.5, .X2 = -5, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.5, .X2 = -6, .Y2 = 1.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})

            'Kleine Brücke 0 dazu
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = 0, .X2 = -3.25, .Y2 = -0.3})
            ' Every marker X here is the State0 value minus 1, the same offset the bracket has in
            ' this state (bar at -5 instead of -4).
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = -0.6, .X2 = -3.25, .Y2 = -0.9})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4.25, .Y1 = -0.5, .X2 = -3.25, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4.25, .Y1 = 0.5, .X2 = -3.25, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4.25, .Y1 = -0.5, .X2 = -4.25, .Y2 = 0.5})

            'Kleine Brücke II dazu
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = 0, .X2 = -2.25, .Y2 = -0.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = 0, .X2 = -2.25, .Y2 = 0.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -0.5, .X2 = -2.25, .Y2 = 0.5})

        End With
        obj.DrawInfo.Add(drawInfo01)

        Dim drawInfo02 As New clsDrawInfo With {.State = Enum_DrawInfoState.State2, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Schalter-Pfeil
        With drawInfo02.XYWHR
            .Add(New clsDrawInfoXYWHR With {.X1 = 1.9, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.25, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = -1.5, .X2 = -3, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -3, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 1.5, .X2 = -4, .Y2 = 1.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0.5, .Y2 = 0})

            'Kleine Brücke 0 dazu
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.25, .Y1 = 0, .X2 = -1.25, .Y2 = -0.3})
            ' Every marker X here is the State0 value plus 1, matching the bracket bar at X = -3.
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.25, .Y1 = -0.6, .X2 = -1.25, .Y2 = -0.9})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -0.5, .X2 = -1.25, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = 0.5, .X2 = -1.25, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.25, .Y1 = -0.5, .X2 = -2.25, .Y2 = 0.5})

            'Kleine Brücke II dazu
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.25, .Y1 = 0, .X2 = -0.25, .Y2 = -0.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.25, .Y1 = 0, .X2 = -0.25, .Y2 = 0.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -0.25, .Y1 = -0.5, .X2 = -0.25, .Y2 = 0.5})
        End With
        obj.DrawInfo.Add(drawInfo02)

        Dim drawInfoA As New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfoA.XYWHR
            ' Only leads are shared, as in the non-maintained three-position version.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -5, .X2 = -2.5, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -5, .X2 = 2.5, .Y2 = -2.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5})

        End With

        obj.DrawInfo.Add(drawInfoA)
    End Sub

    ''' <summary>
    ''' Push button. In State0 the arm tip is at (-2.5, -3), 2.5 units left of the lead end at (0,
    ''' -2.5). In State1 the tip moves to X = -0.5, and a hook from X = -0.6 to 0 bridges it to the
    ''' lead. The bracket and the dashes shift +1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PushButtonNO(ByVal obj As clsObject)

        Dim drawInfo00 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Energie und unbetätigt
        With drawInfo00.XYWHR

            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5})
            ' Both horizontal ends of this bracket return to X = -4, forming a "[" shape. The
            ' rotary brackets instead step out to X = -6.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -5, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.5, .X2 = -5, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.5, .X2 = -4, .Y2 = 1.5})

            ' Four dashes run from the bracket bar at X = -5 to X = -1.5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})


        End With
        obj.DrawInfo.Add(drawInfo00)

        Dim drawInfo01 As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Energie und betätigt
        With drawInfo01.XYWHR

            ' The hook exists only in this state and ends at X = 0, the X of the lead from Y = -5
            ' to -2.5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -0.6, .Y1 = -2.5, .X2 = 0, .Y2 = -2.5})
            ' -0 has the same value as 0, so this arm also pivots at (0, 2.5).
            .Add(New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = -3, .X2 = -0, .Y2 = 2.5})
            ' The bracket is shifted +1, so its bar moves from X = -5 to X = -4.
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -4, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -4, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 1.5, .X2 = -3, .Y2 = 1.5})

            ' The last dash ends at X = -0.5. The arm from (-0.5, -3) to (0, 2.5) crosses Y = 0
            ' near X = -0.23, so the row stops about 0.27 short of it.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})

        End With
        obj.DrawInfo.Add(drawInfo01)

        Dim drawInfoA As New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfoA.XYWHR
            ' Only the two leads are shared, because the arm differs between states.
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5})

        End With

        obj.DrawInfo.Add(drawInfoA)
    End Sub

    ''' <summary>
    ''' Push button whose arm is fixed in the Always entry. The states differ only in the hook from
    ''' (0, -2.5) to (2.5, -2.5), which is drawn in State0 and absent in State1, and in the one-unit
    ''' shift of the bracket and the dashes.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PushButtonNC(ByVal obj As clsObject)

        Dim drawInfo00 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Energie und unbetätigt

        With drawInfo00.XYWHR

            ' The hook joins the lead end at X = 0 to the point under the fixed arm tip at (2.5,
            ' -3).
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -5, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -1.5, .X2 = -5, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 1.5, .X2 = -4, .Y2 = 1.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})

            ' The row continues past X = 0 toward the fixed arm on the right, giving seven dashes
            ' in total.
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0.5, .Y2 = 0})
            ' The last dash is only 0.1 long. The fixed arm crosses Y = 0 near X = 2.5 × 2.5 / 5.5
            ' ≈ 1.14, so ending at 1.1 keeps the row just short of the arm.
            .Add(New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 0, .X2 = 1.1, .Y2 = 0})


        End With
        obj.DrawInfo.Add(drawInfo00)

        Dim drawInfo01 As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Energie und betätigt
        With drawInfo01.XYWHR

            ' No hook is added in this state, and the bracket bar moves from X = -5 to X = -4.
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = -1.5, .X2 = -4, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = -1.5, .X2 = -4, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 1.5, .X2 = -3, .Y2 = 1.5})

            ' Six dashes run from X = -4 and end at the same X = 1.1 as in State0, so the shifted
            ' row loses its first dash rather than crossing the arm.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 0, .X2 = -0.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .X2 = 0.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 1, .Y1 = 0, .X2 = 1.1, .Y2 = 0})

        End With
        obj.DrawInfo.Add(drawInfo01)

        Dim drawInfoA As New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfoA.XYWHR
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5})

            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5})
            ' The arm sits here because it does not move. It runs from (2.5, -3) to the pivot at
            ' (0, 2.5).
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5})

        End With

        obj.DrawInfo.Add(drawInfoA)
    End Sub


    ''' <summary>
    ''' A variant of SetDrawInfo_Wiring_PushButtonNC with the same fixed arm and a State0-only hook.
    ''' It adds a raised bump in the dashed row and a closed half-circle arc at the row's left end.
    ''' Every part in the state entries sits one unit further right in State1.
    ''' </summary>
    Public Sub SetDrawInfo_Wiring_PushButtonNCMushroomTwistLatch(ByVal obj As clsObject)

        Dim drawInfo00 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        'Energie und unbetätigt

        With drawInfo00.XYWHR

            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -2.5, .X2 = 2.5, .Y2 = -2.5})
            ' This bracket starts at X = -2.5 with its bar at X = -3.5, so it overlaps the dashed
            ' row instead of sitting at its left end.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5, .X2 = -3.5, .Y2 = -1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = -1.5, .X2 = -3.5, .Y2 = 1.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3.5, .Y1 = 1.5, .X2 = -4.5, .Y2 = 1.5})

            ' The dashes leave a gap from X = -2.5 to -1.5 that the bump below fills. The row
            ' resumes at -1.5 and ends at X = 1, short of the arm at about 1.14.
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .X2 = -4.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .X2 = -1, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .X2 = 0, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1, .Y2 = 0})


            'Schließer
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 0, .X2 = -2, .Y2 = 1.5})
            ' The bump peaks at (-2, 1.5) and returns to Y = 0 at X = -1.5.
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 1.5, .X2 = -1.5, .Y2 = 0})

        End With

        obj.DrawInfo.Add(drawInfo00)

        ' Primitive is set per entry, so the arc needs its own clsDrawInfo with the same State.
        ' Its colour is a new clsStyleColor passed through WithBlackTransparent.
        Dim drawInfoAnim1 As New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcClosed, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape}

        ' The arc is centred at (-5, 0), the X where the first dash of this state begins, with
        ' radius 2 in both axes.
        With drawInfoAnim1.XYWHR

            'X,Y,t,z,r
            'Links, da Spiegelung später
            .Add(New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 0, .RadiusX = 2, .RadiusY = 2, .ArcStart = 90, .ArcSize = 180})

        End With

        ' This entry is added after the State0 line entry, so the two follow each other in
        ' obj.DrawInfo.
        obj.DrawInfo.Add(drawInfoAnim1)





        'Punkt 3 betätigt
        Dim drawInfo01 As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfo01.XYWHR
            ' The bracket bar is at X = -2.5, one unit right of State0, and no hook is added in
            ' this state.
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = -1.5, .X2 = -2.5, .Y2 = -1.5}) 'Energieübertragung S1 immer
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = -1.5, .X2 = -2.5, .Y2 = 1.5}) 'Energieübertragung S1 immer
            .Add(New clsDrawInfoXYWHR With {.X1 = -2.5, .Y1 = 1.5, .X2 = -3.5, .Y2 = 1.5})

            ' With the arc centre now at X = -4, the dash at -5 to -4.5 is dropped. The row runs
            ' -4 to -1.5, leaves a gap for the bump, and then resumes from -0.5 to 1.
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .X2 = -3.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -3, .Y1 = 0, .X2 = -2.5, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = -2, .Y1 = 0, .X2 = -1.5, .Y2 = 0})

            .Add(New clsDrawInfoXYWHR With {.X1 = -0.5, .Y1 = 0, .X2 = 0, .Y2 = 0})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0.5, .Y1 = 0, .X2 = 1, .Y2 = 0})


            'Schließer
            .Add(New clsDrawInfoXYWHR With {.X1 = -1.5, .Y1 = 0, .X2 = -1, .Y2 = 1.5})
            ' The bump peaks at (-1, 1.5), exactly one unit right of its State0 peak.
            .Add(New clsDrawInfoXYWHR With {.X1 = -1, .Y1 = 1.5, .X2 = -0.5, .Y2 = 0})

        End With

        obj.DrawInfo.Add(drawInfo01)
        ' This is the State1 arc. It keeps the same radius and angles, and its centre moves +1
        ' from X = -5 to X = -4.
        Dim drawInfoAnim As New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcClosed, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                        .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleShape = New clsStyleShape}

        With drawInfoAnim.XYWHR
            'X,Y,t,z,r
            'Links, da Spiegelung später
            .Add(New clsDrawInfoXYWHR With {.X1 = -4, .Y1 = 0, .RadiusX = 2, .RadiusY = 2, .ArcStart = 90, .ArcSize = 180})

        End With
        obj.DrawInfo.Add(drawInfoAnim)

        Dim drawInfoA As New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR), _
                                         .StyleColor = New clsStyleColor, .StyleShape = New clsStyleShape}

        With drawInfoA.XYWHR
            ' Parts shared by both states: the two leads and the fixed arm.
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -5, .X2 = 0, .Y2 = -2.5})
            .Add(New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 2.5, .X2 = 0, .Y2 = 5})
            ' The arm is identical to the fixed arm in SetDrawInfo_Wiring_PushButtonNC, from (2.5,
            ' -3) to the pivot at (0, 2.5).
            .Add(New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3, .X2 = 0, .Y2 = 2.5})

        End With

        obj.DrawInfo.Add(drawInfoA)
    End Sub
End Module
