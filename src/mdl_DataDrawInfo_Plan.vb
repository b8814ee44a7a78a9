''' <summary>
''' Builds the vector symbols for electrical plan objects by filling the DrawInfo collection of the
''' clsObject passed in. Each public Sub appends one or more clsDrawInfo entries, each marked
''' Enum_DrawInfoState.Always and naming a primitive (Rectangle, Line, LineStrip, Circle, ArcOpen or
''' Text) with a list of clsDrawInfoXYWHR coordinate records in a small local space around the
''' origin. Several symbols repeat the same coordinates, such as the switch lever from (1,-1.7) to
''' (4,-7) and the socket bar, arc and stem, so editing one copy leaves the others unchanged. The
''' Subs share no state and can be called in any order; nothing here clears obj.DrawInfo first, so
''' each call only adds entries, and passing Nothing throws a NullReferenceException on the first
''' DrawInfo access.
''' </summary>
Public Module mdl_DataDrawInfo_Plan

    ''' <summary>
    ''' Draws a tall frame with a divider and the label "Wh", as three separate entries added in the
    ''' order rectangle, line, text.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_PowerWh(ByVal obj As clsObject)

        ' The rectangle record gives a corner in X1/Y1 plus Width and Height: with X1=-2.5,
        ' Y1=-4.5, Width=5 and Height=7 it spans x -2.5 to 2.5 and y -4.5 to 2.5. Its centre is
        ' therefore at (0,-1), not at the origin where the label is placed.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -4.5, .Width = 5, .Height = 7}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' The divider runs the full width, x -2.5 to 2.5, at y=-3, which is 1.5 inside the
        ' rectangle edge at y=-4.5. It uses the default clsStyleColor rather than
        ' WithBlackTransparent, as the other plain strokes in this module do.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -3, .X2 = 2.5, .Y2 = -3}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' StyleColor and StyleText are assigned before GL_Text because the .StyleColor and
        ' .StyleText read inside the same With initializer take the values already set earlier in
        ' that initializer; moving GL_Text ahead of them would pass whatever those properties held
        ' before. The label is anchored Center_Middle at (0,0).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt16, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("Wh", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws a 5 by 3 rectangle centred on the origin, x -2.5 to 2.5 and y -1.5 to 1.5, crossed by
    ''' one diagonal.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_PowerPanel(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = -1.5, .Width = 5, .Height = 3}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' The diagonal joins corner (-2.5,1.5) to the opposite corner (2.5,-1.5), so it has to be
        ' changed together with the rectangle if Width, Height or the corner is edited.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2.5, .Y1 = 1.5, .X2 = 2.5, .Y2 = -1.5}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a stem and three shrinking bars in one Line entry whose four records are each a
    ''' separate segment with both ends set.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_PowerGround(ByVal obj As clsObject)

        ' The stem runs from (0,-2) to (0,0) and meets the first bar at its midpoint; the bars
        ' then step 0.5 further along y while their length drops by 1 each time: 3 at y=0 (x -1.5
        ' to 1.5), 2 at y=0.5 and 1 at y=1, all centred on x=0.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = -1.5, .Y1 = 0, .X2 = 1.5, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 0.5, .X2 = 1, .Y2 = 0.5}, New clsDrawInfoXYWHR() With {.X1 = -0.5, .Y1 = 1, .X2 = 0.5, .Y2 = 1}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a ring of radius 2.5 with a small dot of radius 0.6 inside. Neither record sets X1 or
    ''' Y1, so both circles share whatever centre clsDrawInfoXYWHR leaves in those fields.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_JunctionBox(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' The dot differs from the ring in style: WithBlack and a clsStyleShape built with
        ' BorderSize.None, the same pairing used for the dots in CableIdN and CableIdLNPE.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 0.6}}, .StyleColor = New clsStyleColor().WithBlack(), .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})

    End Sub

    ''' <summary>
    ''' Draws one slash from (-0.6,1.2) to (0.6,-1.2), 1.2 wide and 2.4 tall and centred on the
    ''' origin; CableIdN, CableIdPE and CableIdLNPE reuse these exact endpoints.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_CableIdL(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -0.6, .Y1 = 1.2, .X2 = 0.6, .Y2 = -1.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the same slash as CableIdL with a dot on its end.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_CableIdN(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -0.6, .Y1 = 1.2, .X2 = 0.6, .Y2 = -1.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' The dot is centred at (0.6,-1.2), the slash's second endpoint, with radius 0.5; moving
        ' the slash without moving this centre detaches the dot from it.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0.6, .Y1 = -1.2, .RadiusX = 0.5}}, .StyleColor = New clsStyleColor().WithBlack(), .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})

    End Sub

    ''' <summary>
    ''' Draws the same slash as CableIdL with a short bar at its end, both as records of a single
    ''' Line entry.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_CableIdPE(ByVal obj As clsObject)

        ' The second record runs from (0,-1.2) to (1.2,-1.2): a bar 1.2 long at the height of the
        ' slash's end, whose midpoint x=0.6 is exactly the slash's end x.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -0.6, .Y1 = 1.2, .X2 = 0.6, .Y2 = -1.2}, New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -1.2, .X2 = 1.2, .Y2 = -1.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws three slashes side by side: the first plain, the middle one carrying the CableIdN dot
    ''' and the last carrying the CableIdPE bar. Each piece is the single-mark geometry shifted
    ''' along x by -1, 0 or +1.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_CableIdLNPE(ByVal obj As clsObject)

        ' First slash: the CableIdL endpoints shifted by -1 in x, so (-0.6,1.2)-(0.6,-1.2) becomes
        ' (-1.6,1.2)-(-0.4,-1.2).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -1.6, .Y1 = 1.2, .X2 = -0.4, .Y2 = -1.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' The middle slash is left unshifted, identical to CableIdL.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -0.6, .Y1 = 1.2, .X2 = 0.6, .Y2 = -1.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' Dot at (0.6,-1.2) with radius 0.5, unshifted because it belongs to the middle slash
        ' added just above.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0.6, .Y1 = -1.2, .RadiusX = 0.5}}, .StyleColor = New clsStyleColor().WithBlack(), .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.None, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})
        ' Third slash and its bar are the CableIdPE records shifted by +1: the slash becomes
        ' (0.4,1.2)-(1.6,-1.2) and the bar 0..1.2 becomes 1..2.2, keeping its midpoint 1.6 on the
        ' slash's end. Neighbouring slashes overlap by 0.2 in x, e.g. 0.4 to 0.6 for the last two.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0.4, .Y1 = 1.2, .X2 = 1.6, .Y2 = -1.2}, New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.2, .X2 = 2.2, .Y2 = -1.2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws one dot of radius 0.3. Unlike the other dots in this module it pairs WithBlack with
    ''' the default clsStyleShape rather than one built with BorderSize.None.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_CableIdNode(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 0.3}}, .StyleColor = New clsStyleColor().WithBlack(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a circle of radius 2 with a straight lever leaving it; the later switch and relay
    ''' symbols extend this same lever into a LineStrip.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SwitchGeneric(ByVal obj As clsObject)

        ' The lever starts at (1,-1.7), whose distance from the origin is sqrt(1+2.89), about
        ' 1.97, so it begins at the edge of a radius-2 circle centred on the origin, and it
        ' reaches out to (4,-7).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7, .X2 = 4, .Y2 = -7}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the generic switch with a short tick on the end of its lever, as one LineStrip whose
    ''' records each give only a vertex through X1 and Y1.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SwitchOnePole(ByVal obj As clsObject)

        ' Vertices (1,-1.7), (4,-7), (6,-6): the first two repeat the generic lever, and the third
        ' adds a tick with offset (2,1) from the lever end.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the one-pole switch with a second tick parallel to the first.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SwitchDoublePole(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' This tick goes from (3.5,-6) to (5.5,-5), the same (2,1) offset as the strip's last leg,
        ' moved by (-0.5,1) from that leg's start at (4,-7) so it sits closer to the circle. It is
        ' a separate Line entry, not a fourth vertex of the strip.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 3.5, .Y1 = -6, .X2 = 5.5, .Y2 = -5}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a circle with two levers pointing in opposite directions.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SwitchChangeover(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' The second strip is the first reflected through the origin, each (x,y) becoming (-x,-y):
        ' (-1,1.7), (-4,7), (-6,6).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 1.7}, New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = 7}, New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = 6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws a circle with four levers, one per quadrant, each a reflection of the one-pole lever,
    ''' so editing the lever means editing all four strips.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SwitchIntermediate(ByVal obj As clsObject)

        ' This strip negates only x of the one-pole vertices, e.g. (4,-7) becomes (-4,-7); the
        ' next strip is the lever unchanged.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' Both coordinates negated, the same strip as the second lever of SwitchChangeover.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = 1.7}, New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = 7}, New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = 6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' Only y negated, e.g. (6,-6) becomes (6,6), completing the four sign combinations.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = 1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = 7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = 6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws two circles of radius 2 and 1.25 as two records of one Circle entry; since neither
    ''' record sets X1 or Y1 they share a centre and form a ring 0.75 wide.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_PushButtonGeneric(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}, New clsDrawInfoXYWHR() With {.RadiusX = 1.25}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws two of the PushButtonGeneric ring pairs, one centred at y=-2 and one at y=2, in a
    ''' single Circle entry.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_PushButtonInterlocked(ByVal obj As clsObject)

        ' The centres are 4 apart, exactly twice the outer radius of 2, so the two outer circles
        ' touch at the origin; a larger radius or a smaller offset makes them overlap.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.Y1 = -2, .RadiusX = 2}, New clsDrawInfoXYWHR() With {.Y1 = -2, .RadiusX = 1.25}, New clsDrawInfoXYWHR() With {.Y1 = 2, .RadiusX = 2}, New clsDrawInfoXYWHR() With {.Y1 = 2, .RadiusX = 1.25}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the PushButtonGeneric rings with a cross inside them.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_PushButtonIlluminated(ByVal obj As clsObject)

        ' The cross arms join opposite corners of a 1.8 square centred on the origin; each end
        ' lies sqrt(0.81+0.81), about 1.27, from the centre, just past the inner radius 1.25 and
        ' well inside the outer radius 2. These lines are added before the circles.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -0.9, .Y1 = -0.9, .X2 = 0.9, .Y2 = 0.9}, New clsDrawInfoXYWHR() With {.X1 = 0.9, .Y1 = -0.9, .X2 = -0.9, .Y2 = 0.9}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}, New clsDrawInfoXYWHR() With {.RadiusX = 1.25}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the one-pole switch lever and circle and puts the letter "R" inside the circle.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_RelaySp(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' The label sits at (0,0.1), 0.1 off the circle centre where the Wh label uses (0,0), with
        ' the same font, Pt16 size and Center_Middle anchor.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0.1}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt16, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("R", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws a relay symbol with two levers mirrored left to right, a circle and the letter "R".
    ''' </summary>
    Public Sub SetDrawInfo_Plan_RelaySpDt(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' This strip negates x of the first strip's vertices, the same reflection as the first
        ' strip of SwitchIntermediate.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = -4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = -6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0.1}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt16, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("R", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws the same lever, circle and label layout as RelaySp, with "T" in place of "R".
    ''' </summary>
    Public Sub SetDrawInfo_Plan_RelayTime(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 1, .Y1 = -1.7}, New clsDrawInfoXYWHR() With {.X1 = 4, .Y1 = -7}, New clsDrawInfoXYWHR() With {.X1 = 6, .Y1 = -6}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.RadiusX = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 0.1}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt16, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("T", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws a bar, a stem and a half circle; Socket10A, Socket16A, Socket1016A and SocketSchuko
    ''' repeat these two entries verbatim and add a label.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SocketGeneric(ByVal obj As clsObject)

        ' One Line entry with two segments: the bar from (-2,0) to (2,0) and the stem from (0,-2)
        ' to (0,0), which meets the bar at its midpoint.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0, .X2 = 2, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' Centre (0,2) with RadiusX and RadiusY both 2, starting at 180 degrees and sweeping 180,
        ' so its endpoints fall at (-2,2) and (2,2), in line with the bar ends at x=-2 and x=2.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.ArcOpen, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2, .RadiusX = 2, .RadiusY = 2, .ArcStart = 180, .ArcSize = 180}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})

    End Sub

    ''' <summary>
    ''' Draws the generic socket with "10" written at the arc centre.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_Socket10A(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0, .X2 = 2, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.ArcOpen, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2, .RadiusX = 2, .RadiusY = 2, .ArcStart = 180, .ArcSize = 180}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' Label anchored Center_Middle at (0,2), the arc centre, in Pt14.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("10", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws the generic socket with "16" at the arc centre, in the same position and Pt14 size as
    ''' Socket10A.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_Socket16A(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0, .X2 = 2, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.ArcOpen, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2, .RadiusX = 2, .RadiusY = 2, .ArcStart = 180, .ArcSize = 180}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws the generic socket with "10/16" at the arc centre.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_Socket1016A(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0, .X2 = 2, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.ArcOpen, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2, .RadiusX = 2, .RadiusY = 2, .ArcStart = 180, .ArcSize = 180}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        ' This label uses Pt10, smaller than the Pt14 of the one- and two-character socket labels,
        ' while its text is five characters long and sits inside the same radius-2 arc.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt10, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("10/16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws the generic socket with "S" at the arc centre in Pt14.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SocketSchuko(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0, .X2 = 2, .Y2 = 0}, New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.ArcOpen, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2, .RadiusX = 2, .RadiusY = 2, .ArcStart = 180, .ArcSize = 180}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("S", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws a stem and a box open on one side, with "TV" centred in the opening; SocketPhone
    ''' differs only in its text.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SocketTV(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' Four vertices trace the left side, bottom and right side of a 4 by 2 box, (-2,2) to
        ' (-2,0) to (2,0) to (2,2), leaving the side at y=2 open. The stem from the Line entry
        ' above meets the box bottom at (0,0).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 2}, New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0}, New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = 0}, New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = 2}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        ' The label sits at (0,2), the midpoint of the open side, not at the box centre (0,1).
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("TV", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Same stem, box and label position as SocketTV, with "TP" as the text.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_SocketPhone(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = -2, .X2 = 0, .Y2 = 0}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 2}, New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = 0}, New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = 0}, New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = 2}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = 0, .Y1 = 2}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.Arial, clsStyleText.Enum_StyleText_FontSize.Pt14, False, False, False, clsStyleText.Enum_StyleText_AlignmentH.Left), .GL_Text = New clsGLText("TP", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Draws an X as two crossing segments in one Line entry, each joining opposite corners of a 4
    ''' by 4 square around the origin: (-2,-2) to (2,2) and (2,-2) to (-2,2).
    ''' </summary>
    Public Sub SetDrawInfo_Plan_LightGeneric(ByVal obj As clsObject)

        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = -2, .X2 = 2, .Y2 = 2}, New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = -2, .X2 = -2, .Y2 = 2}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})


    End Sub

    ''' <summary>
    ''' Draws the LightGeneric cross plus a vertical bar beside it, all three segments in one Line
    ''' entry.
    ''' </summary>
    Public Sub SetDrawInfo_Plan_LightWall(ByVal obj As clsObject)

        ' The third record is the bar at x=2.4 from y=-2.4 to 2.4: 0.4 clear of the cross's ends
        ' at x=2 and 0.4 longer than the cross at each end, 4.8 in total against 4.
        obj.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = -2, .Y1 = -2, .X2 = 2, .Y2 = 2}, New clsDrawInfoXYWHR() With {.X1 = 2, .Y1 = -2, .X2 = -2, .Y2 = 2}, New clsDrawInfoXYWHR() With {.X1 = 2.4, .Y1 = -2.4, .X2 = 2.4, .Y2 = 2.4}}, .StyleColor = New clsStyleColor(), .StyleShape = New clsStyleShape()})


    End Sub

End Module
