' Defines the drawing nodes for mounting parts by adding fixed sets of clsDrawNode entries to a
' clsObject's DrawNode collection. Each routine adds nodes at hard-coded offsets and does not
' clear the collection first, so calling one twice on the same object adds the set again. The
' actuator routine also gives each node a text label, a style and a locked edit state. The link
' and wire-nut routines set only an ID and a position on each node.
Partial Module mdl_DataDrawNode_Mounting

#Region "Public Sub: Mounting: Actuator M22"

    ''' <summary>
    ''' Lays out seven labelled, non-editable nodes. Six sit in a 3-by-2 grid with x at -7.5, -2.5
    ''' and +2.5 and y at -45.5 and -40.5. The seventh, PE, sits alone at (8, -43), to the right of
    ''' the grid's middle height.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_ActuatorMAT6T(ByVal obj As clsObject)

        'Nodes des Actuators M22T
        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 1,
                             .XY = New PointF(-7.5F, -45.5F),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("U1",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, -2.4F)),
                             .Editable = False})

        ' The top row runs left to right as U1, V1, W1, with 5 units between nodes. Each label in
        ' this row is offset by -2.4 in y, moving it away from the row below.
        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 2,
                             .XY = New PointF(-2.5F, -45.5F),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("V1",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, -2.4F)),
                             .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 3,
                             .XY = New PointF(2.5F, -45.5F),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("W1",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, -2.4F)),
                             .Editable = False})

        ' The bottom row sits 5 units below the top row, at -40.5 instead of -45.5. Its labels run
        ' W2, U2, V2, so each column pairs a different letter: W2 under U1, U2 under V1 and V2
        ' under W1. Here the label offset is +2.7, the opposite sign from the top row.
        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 4,
                             .XY = New PointF(-7.5F, -40.5F),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("W2",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, +2.7F)),
                             .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 5,
                             .XY = New PointF(-2.5F, -40.5F),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("U2",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, +2.7F)),
                             .Editable = False})

        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 6,
                             .XY = New PointF(+2.5F, -40.5F),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("V2",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, +2.7F)),
                             .Editable = False})

        ' The PE node's x of 8 is 5.5 units right of the last grid column at 2.5. Its y of -43
        ' lies halfway between the two rows. Its label is offset by +3.0.
        obj.DrawNode.Add(New clsDrawNode With {
                             .ID = 7,
                             .XY = New PointF(8, -43),
                             .StyleColor = New clsStyleColor().WithBlackTransparent,
                             .StyleText = New clsStyleText().WithDrawNodeStyle1,
                             .GL_Text = New clsGLText("PE",
                                                        .StyleColor,
                                                        .StyleText,
                                                        clsGLText.Enum_GL_TextPosition.Left_Middle,
                                                        New PointF(0, +3.0F)),
                             .Editable = False})

    End Sub

    ''' <summary>
    ''' Adds two unlabelled nodes on the vertical axis, at y -2.5 and +2.5, 5 units apart.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_ActuatorMATTerminalLink(ByVal obj As clsObject)

        'Nodes der ActuatorLinks 1NO1NC
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, -2.5F)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(0, +2.5F)})

    End Sub

#End Region

#Region "Public Sub: Mounting: Unterlegscheiben"

    ''' <summary>
    ''' Adds seven unlabelled nodes in a horizontal row at y = +2. They run from x = -1.5 to +1.5 in
    ''' steps of 0.5, so they span 3 units centred on x = 0.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_AccWireNut(ByVal obj As clsObject)

        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-1.5F, +2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-1F, +2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(-0.5F, +2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(0, +2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(+0.5F, +2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(+1F, +2)})
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(+1.5F, +2)})
    End Sub

#End Region

End Module
