' Builds the terminal layout for a set of panel, DIN-rail and field device symbols. Each public
' Sub takes a clsObject and appends one clsDrawNode per terminal to its DrawNode collection. Each
' node gets an ID, an XY position, a transparent black or white color style, a text style and a
' clsGLText label. The Subs share no state and do not call one another. None of them clears
' obj.DrawNode first, so calling one twice on the same object appends a second set of nodes with
' the same IDs.
Partial Module mdl_DataDrawNode_Mounting

    ''' <summary>
    ''' Adds five nodes, all with Editable set to False. A1 and A2 sit on the Y = -20 row, 5 units
    ''' apart at X = -2.5 and 2.5. The other three sit below them: 15 at (-2.5, 20) shares A1's
    ''' column, and 16 at (2.5, 15) sits 5 units above 18 at (2.5, 20) in A2's column.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerFlasherOff1Mt1(ByVal obj As clsObject)

        ' Inside the With initializer, .StyleColor and .StyleText refer to the node being built.
        ' They are assigned before .GL_Text, so the label receives this node's own style objects.
        ' Moving GL_Text ahead of them would pass clsGLText whatever those properties hold before
        ' they are set. The trailing PointF goes to clsGLText together with Center_Middle; the
        ' top-row labels use (1.4, 4.2).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(2.5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)), .Editable = False})
        ' The lower nodes switch to the label offset (1.5, -4), which flips the sign of Y relative
        ' to the top row. IDs keep counting 3, 4, 5 while the labels read 15, 16, 18, so the ID
        ' and the label text are independent of each other.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, 20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("15", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 15), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("16", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, 20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle2, .GL_Text = New clsGLText("18", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)), .Editable = False})


    End Sub
    ''' <summary>
    ''' Places four nodes on a 10-unit grid. Terminals 1 and 2 sit at X = -15 and -5 on the Y = -20
    ''' row, and terminals 3 and 4 sit at X = 5 and 15 on the Y = 20 row, so each row lies entirely
    ''' on one side of X = 0. This Sub uses WithDrawNodeStyle1 and passes no extra label offset.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTrafoMono4M(ByVal obj As clsObject)
        ' Nodes on the negative-Y row take Center_Top and nodes on the positive-Y row take
        ' Center_Bottom. Every layout here with a top and a bottom row uses this pairing, except
        ' the timer-flasher Sub, which labels all of its nodes Center_Middle.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-15, -20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, -20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(5, 20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(15, 20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub
    ''' <summary>
    ''' Places two nodes, both labelled N, on the vertical axis at (0, -20) and (0, 20), so only IDs
    ''' 1 and 2 tell them apart. Editable is not assigned, so both keep whatever default clsDrawNode
    ''' gives it, unlike the two Subs above.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevAccessNeutralLink(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 20), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("N", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub
    ''' <summary>
    ''' Places two contact pairs in the white transparent color. Pair 13 over 14 sits in the X =
    ''' 10.5 column and pair 21 over 22 in the X = 14.5 column, 4 units apart. Each pair spans Y =
    ''' -6.5 to 6.5, which is 13 units. IDs run column by column, top node first.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelDevPushButton(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(10.5, -6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(10.5, 6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(14.5, -6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(14.5, 6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})

    End Sub
    ''' <summary>
    ''' Places a single pair, 11 over 12, at X = 12 instead of the push button's 10.5. It keeps the
    ''' same ±6.5 rows and the white color, and both nodes are locked with Editable = False.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelDevPushEmergency(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub
    ''' <summary>
    ''' All the rotary-switch Subs share one grid. Columns start at X = 12 and step by 4 (12, 16,
    ''' 20, 24), rows sit at Y = -6.5 and 6.5, the color is black and Editable is never set. This
    ''' Sub places a single pole, 1 over 2, in the first column.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitch0I1P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub
    ''' <summary>
    ''' Places two poles: the first column repeats the one-pole layout, and the second adds 3 over
    ''' 4.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitch0I2P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

        ' The second column is X = 12 + 4 = 16. In the 0I*P variants, IDs and label text stay
        ' equal.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(16, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub
    ''' <summary>
    ''' Places three poles, giving six nodes in the columns X = 12, 16 and 20. For pole n, the top
    ''' node has ID and label 2n - 1 and the bottom node has 2n. For example, pole 3 gives node 5 at
    ''' (20, -6.5) and node 6 at (20, 6.5).
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitch0I3P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(16, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(20, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(20, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub
    ''' <summary>
    ''' Places labels 1 and 3 on the top row and label 2 under label 1's column, so the top row
    ''' holds two nodes and the bottom row one. IDs follow insertion order (1, 2, 3) while the
    ''' labels read 1, 3, 2, so ID 2 carries label 3.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitch0III(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub
    ''' <summary>
    ''' Extends the 0III pattern with one more top node, label 5 at X = 20. The IDs run 1 to 4 with
    ''' labels 1, 3, 5, 2, and only label 1's column has a bottom node.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitch0IIIIII(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        ' The third top node continues the 4-unit step (12, 16, 20) and the odd labels (1, 3, 5).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(20, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})
    End Sub
    ''' <summary>
    ''' Uses the same three nodes, positions and labels as the 0III Sub, node for node.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitchIII(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub
    ''' <summary>
    ''' Places two three-node groups side by side. Labels 1 and 3 sit over label 2 in columns 12 and
    ''' 16, then labels 5 and 7 sit over label 6 in columns 20 and 24. IDs follow insertion order,
    ''' so ID 4 carries label 5, ID 5 label 7 and ID 6 label 6.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitchIII2P(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

        ' The second group repeats the first, shifted 8 units right with every label raised by 4.
        ' Label 1 at X = 12 becomes 5 at X = 20, label 3 at 16 becomes 7 at 24, and label 2 at
        ' (12, 6.5) becomes 6 at (20, 6.5).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(20, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(24, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(20, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub
    ''' <summary>
    ''' Uses the same layout as the 0III and IIII Subs: labels 1 and 3 on top at X = 12 and 16, and
    ''' label 2 below at X = 12.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitchI0II(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub
    ''' <summary>
    ''' Its node list is identical to the Sub above, but the two share no code, so editing one
    ''' layout leaves the other unchanged.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelRotarySwitchI0IIMaintained(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(12, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(16, -6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(12, 6.5), .StyleColor = New clsStyleColor().WithBlackTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)})

    End Sub

    ''' <summary>
    ''' Places two locked nodes, labelled X1 and X2, in the X = 10.5 column. They use the same
    ''' positions, white color and text style as the push button's first contact pair.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_PanelDevLamp(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(10.5, -6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("X1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(10.5, 6.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("X2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom), .Editable = False})
    End Sub


    ''' <summary>
    ''' Places three nodes on a single row at Y = 4.5, spaced 7.5 apart at X = -7.5, 0 and 7.5.
    ''' Every label uses Center_Bottom, and each passes an extra PointF of (0, -1.5) to clsGLText.
    ''' Editable is not assigned here.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_FieldDevSwitchLimitSPDT(ByVal obj As clsObject)

        ' IDs do not follow X order. ID 1 is the middle node labelled 12, ID 2 the right node
        ' labelled 14, and ID 3 the left node labelled 11. Reading the nodes by ID therefore gives
        ' the labels 12, 14, 11 rather than left to right.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, 4.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -1.5))})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(7.5, 4.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -1.5))})
        ' The left node is added last even though it has the smallest X. Inserting it earlier
        ' would renumber the nodes that follow it.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-7.5, 4.5), .StyleColor = New clsStyleColor().WithWhiteTransparent, .StyleText = New clsStyleText().WithDrawNodeStyle1, .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -1.5))})

    End Sub


End Module
