' Builds fixed sets of labelled connection points for several wiring symbols by appending
' clsDrawNode instances to the DrawNode collection of the clsObject passed in. Each routine reads
' nothing from the object except the collection it adds to, and places nodes at hard-coded PointF
' offsets in columns 5 units apart, centred on x = 0. In the column layouts, each odd ID sits on
' an upper row with its label at Left_Top, and the next even ID sits directly below it with its
' label at Left_Bottom, so pairs (1,2), (3,4) and so on share an x value. Every node gets newly
' created style objects. Nothing here clears or checks the collection, so calling a routine twice
' on one object appends a second set with the same IDs.
Partial Module mdl_DataDrawNode_Wiring

    ''' <summary>
    ''' Adds eight nodes in four columns. Each column pairs a node on the row at y = -5 with a node
    ''' on the row at y = 12.5, which is lower and farther from centre than the y = 5 used by the
    ''' fuse layouts. Each node's label text is its ID written as a string, so a change to an ID
    ''' must also change the string passed to clsGLText.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_MiniatureCircuitBreaker3PN(ByVal obj As clsObject)

        ' Inside a With initializer, .StyleColor and .StyleText read the properties of the node
        ' being built, and those properties are assigned in written order. They must therefore
        ' come before GL_Text, or the label would receive whatever defaults clsDrawNode holds.
        ' Each call to New clsStyleColor() and New clsStyleText() makes a separate instance, so
        ' restyling one node's objects does not change the others.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' This node is the lower partner of ID 1: it has the same x, it sits at y = 12.5 instead
        ' of -5, and its label is anchored Left_Bottom so the text stays toward the outside of the
        ' pair.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        ' The column x values follow x = -7.5 + 5 * ((ID - 1) \ 2). For example, ID 5 gives (5 -
        ' 1) \ 2 = 2, so x = -7.5 + 10 = 2.5. ID 8 gives 3, so x = 7.5. The four columns are
        ' therefore symmetric about x = 0.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Produces exactly the same IDs, positions, labels and styles as
    ''' SetDrawNode_Wiring_MiniatureCircuitBreaker3PN, including the 12.5 lower row. The two
    ''' routines are separate copies, so a change to one layout has to be made in both if they are
    ''' meant to stay identical.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_MiniatureCircuitBreaker4P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 12.5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' The simplest layout: one column at x = 0, with ID 1 at y = -5 and ID 2 at y = 5, so the two
    ''' nodes are 10 units apart.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionFuse1P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        ' Every fuse and relay layout in this module uses y = 5 for the lower row. The breaker
        ' layouts use 12.5, so the same ID can sit at different heights depending on which routine
        ' built the object.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Uses two columns at x = -2.5 and x = 2.5, following x = -2.5 + 5 * ((ID - 1) \ 2). IDs 1 and
    ''' 2 form the left column and IDs 3 and 4 form the right column.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionFuse1PN(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Produces the same four nodes as SetDrawNode_Wiring_ProtectionFuse1PN, with matching
    ''' coordinates, labels and label positions.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionFuse2P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Uses three columns centred on 0, following x = -5 + 5 * ((ID - 1) \ 2). For example, ID 4
    ''' gives (4 - 1) \ 2 = 1, so x = 0. An odd column count puts the middle pair directly on the
    ''' centre line, unlike the half-unit offsets of the even-count layouts.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionFuse3P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Uses four columns at x = -7.5, -2.5, 2.5 and 7.5. The x values match the breaker layouts,
    ''' but the lower row is at y = 5 instead of 12.5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionFuse3PN(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Produces the same eight nodes as SetDrawNode_Wiring_ProtectionFuse3PN, with matching IDs,
    ''' coordinates and label anchors.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionFuse4P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(-2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(-2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(2.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(2.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 7, .XY = New PointF(7.5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("7", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8, .XY = New PointF(7.5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("8", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Produces the same six-node, three-column layout as SetDrawNode_Wiring_ProtectionFuse3P, with
    ''' x values -5, 0 and 5 and rows at y = -5 and y = 5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ProtectionThermalRelay3P(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(-5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(0, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(0, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

        obj.DrawNode.Add(New clsDrawNode With {.ID = 5, .XY = New PointF(5, -5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("5", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6, .XY = New PointF(5, 5), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("6", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)})

    End Sub

    ''' <summary>
    ''' Unlike the other routines, this one places all four nodes on a single row at y = -10, with
    ''' no lower partners. The labels are fixed text (U1, V1, W1, PE) rather than the node ID. Every
    ''' node is also marked not editable.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ActuatorMAT3T(ByVal obj As clsObject)

        ' Editable is set to False only in this routine. Nodes from the other routines keep
        ' whatever default clsDrawNode gives that property. All four labels here use Left_Top,
        ' because there is no lower row to anchor below.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-5, -10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("U1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, -10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("V1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top), .Editable = False})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3, .XY = New PointF(5, -10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("W1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top), .Editable = False})
        ' The x values step by 5 from -5 to 10, so this row is not centred on 0 the way the column
        ' layouts are. The PE node extends the spacing one step to the right of W1 rather than
        ' mirroring U1.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4, .XY = New PointF(10, -10), .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawNodeStyle1(), .GL_Text = New clsGLText("PE", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top), .Editable = False})

    End Sub

End Module
