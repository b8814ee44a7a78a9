' Fills a drawing object's DrawNode list with fixed, labelled, non-editable nodes, one Sub per
' layout. Each Sub takes a clsObject and appends clsDrawNode entries, each with an ID, a position,
' a colour, a text style and a centred clsGLText label moved by a small offset. The contactor
' layouts choose white-transparent or black-transparent colour from the shared CCContactInd_Dark
' flag as each node is built. The relay plug layouts always use black-transparent. The Subs do not
' depend on one another and none clears the list, so which Subs are called, and how often, decides
' what the object ends up holding.
Partial Module mdl_DataDrawNode_Mounting

    ''' <summary>
    ''' Builds seven nodes on two rows, both centred on x 0. IDs 1 to 3 sit on the row at y 7.5, 7.5
    ''' units apart, and IDs 4 to 7 sit on the row at y 2.5, 5 units apart. Nodes go onto the end of
    ''' obj.DrawNode, so a second call on the same object adds another seven with the same IDs.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorInd3PTH1NO1NC(obj As clsObject)
        ' Inside the With initializer, .StyleColor and .StyleText read the node's own properties,
        ' so both must be assigned before .GL_Text. The label then receives the same colour and
        ' text style objects as its node. The colour is chosen from CCContactInd_Dark when this
        ' node is created.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText(text:="2T1", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        ' Middle of the top row. Only the text and the X position differ from IDs 1 and 3, so all
        ' three labels share the offset (1.5, -4) and WithDrawNodeStyle3.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText(text:="4T2", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(7.5, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle3, .GL_Text = New clsGLText(text:="6T3", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})

        ' The lower row switches to WithDrawNodeStyle2 and to an offset X of 1.4 instead of 1.5.
        ' Its four nodes sit at x -7.5, -2.5, 2.5 and 7.5, so the outer two line up under IDs 1
        ' and 3 and the inner two fall between the top-row columns.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-7.5, 2.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="97", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-2.5, 2.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="98", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})
        ' Labels along this row are not in numeric order. From left to right they read 97, 98, 95,
        ' 96, so ID 6 at x 2.5 carries 95 and ID 7 at x 7.5 carries 96.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 2.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="95", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, 2.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="96", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})


    End Sub

    ''' <summary>
    ''' Places four nodes on the single vertical line x 0. Odd IDs sit at y -17.5 and -12.5 and even
    ''' IDs mirror them at 17.5 and 12.5, so IDs 1 and 2 form the outer pair and IDs 3 and 4 the
    ''' inner pair.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorIndAux2NO(obj As clsObject)

        ' The label offset's vertical part has the opposite sign to the node's y. ID 1 at y -17.5
        ' gets +4.2, while ID 2 at y 17.5 gets -4.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="13", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="14", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})

        ' The inner pair uses offset X 1.4 and the outer pair uses 1.5. Apart from y, this is the
        ' only geometric difference between the two pairs.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="23", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="24", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})


    End Sub

    ''' <summary>
    ''' Uses the same IDs, positions, styles and offsets as
    ''' SetDrawNode_Mounting_DINDevContactorIndAux2NO, and only the labels on the inner pair, IDs 3
    ''' and 4, differ. A change to the shared geometry therefore has to be repeated in both Subs and
    ''' in the one below.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorIndAux1NO1NC(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="13", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="14", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})

        ' The inner pair is labelled 21 at y -12.5 and 22 at y 12.5, which keeps the lower number
        ' on the negative-y side, as with the outer pair.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="21", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="22", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})


    End Sub

    ''' <summary>
    ''' Has the same geometry as the two Subs above. Here the outer pair, IDs 1 and 2, gets labels
    ''' 11 and 12, and the inner pair matches SetDrawNode_Mounting_DINDevContactorIndAux1NO1NC with
    ''' 21 and 22.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorIndAux2NC(obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="11", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 17.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="12", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="21", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 12.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="22", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})


    End Sub

    ''' <summary>
    ''' Lays out eight nodes in four columns at x -7.5, -2.5, 2.5 and 7.5. Odd IDs sit on the row at
    ''' y -3 and even IDs on the row at y 7.5, so IDs 2k-1 and 2k share a column; for example, 1 and
    ''' 2 both sit at x -7.5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorIndAux2NO2NC(obj As clsObject)

        ' Nodes are appended by row rather than by ID: odd IDs 1, 3, 5, 7 go in first and 2, 4, 6,
        ' 8 follow. Counting from zero within this call, list position 1 holds ID 3 and position 4
        ' holds ID 2, so a node has to be found by its ID, not by where it sits in obj.DrawNode.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -3), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="13", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -3), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="23", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -3), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="31", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})
        ' Every node on this top row uses the offset (1.5, +4.2), unlike the single-line Subs
        ' above, where the inner nodes use X 1.4.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -3), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="41", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, +4.2)), .Editable = False})


        ' The bottom row uses the offset (1.4, -4) for all four nodes, which pairs the negative
        ' vertical offset with the row at positive y, as in the other contactor layouts.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="14", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="24", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="32", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 7.5), .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent(), New clsStyleColor().WithBlackTransparent()), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="42", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, -4)), .Editable = False})

    End Sub

    ''' <summary>
    ''' Places two nodes along the top at y -20, at x -2.5 and +2.5, and three in the left column x
    ''' -2.5 at y 10, 15 and 20. StyleColor is always WithBlackTransparent, so CCContactInd_Dark has
    ''' no effect on these nodes.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRelayPlug1Change(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A1", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(+2.5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A2", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})

        ' The left column is added as IDs 4, 3, 5, which puts it in the list in y order 10, 15, 20
        ' rather than ID order. ID 3, labelled 11, therefore sits between ID 4 (labelled 12) at y
        ' 10 and ID 5 (labelled 14) at y 20.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, +10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="12", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, +15), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="11", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-2.5, +20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="14", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
    End Sub
    ''' <summary>
    ''' Repeats the five nodes of SetDrawNode_Mounting_DINDevRelayPlug1Change unchanged, then adds a
    ''' mirrored column at x +2.5 with IDs 6 to 8, giving eight nodes in total.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRelayPlug2Change(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A1", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(+2.5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A2", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, +10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="12", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, +15), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="11", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-2.5, +20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="14", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})

        ' The right column mirrors the left one. IDs are added as 7, 6, 8 in y order 10, 15, 20,
        ' and each label is the facing left label with its first digit raised by one; for example,
        ' ID 4 labelled 12 at (-2.5, 10) faces ID 7 labelled 22 at (2.5, 10).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(2.5, +10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="22", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, +15), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="21", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(2.5, +20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="24", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
    End Sub

    ''' <summary>
    ''' Places three nodes across the top at x -5, 0 and 5 at y -20, and three across the bottom at
    ''' the same x values at y 20. Each row spans 10 units, wider than the 5 units between the x
    ''' -2.5 and x 2.5 nodes of the other relay plug Subs.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRelayPlug1ChangeLatch(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A1", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        ' The middle top node, ID 2, is labelled A3, and ID 3 on the right is labelled A2. Because
        ' the labels do not follow ID order, code that matches a node by its text cannot assume
        ' that ID n carries An.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(+0, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A3", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(+5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="A2", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.4, +4.2)), .Editable = False})


        ' The bottom row is added left to right as IDs 5, 4, 6, so the list order follows x rather
        ' than ID. ID 4, labelled 11, sits at x 0 directly below ID 2.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(-5, +20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="12", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(+0, +20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="11", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(+5, +20), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText(text:="14", style_color:=.StyleColor, style_text:=.StyleText, gl_textposition:=clsGLText.Enum_GL_TextPosition.Center_Middle, offset:=New PointF(1.5, -4)), .Editable = False})
    End Sub

End Module
