' Two routines append fixed sets of terminal draw nodes to the DrawNode collection of a clsObject:
' seven for the three-phase actuator and two for the signaling lamp. Every node gets an ID
' numbered from 1, a fixed offset point, black-transparent colour, the first draw-node text style,
' a label and Editable = False. The label anchor follows the row: nodes above centre (negative Y)
' use Left_Top and nodes below use Left_Bottom. Nothing here clears or checks DrawNode before
' adding.
Partial Module mdl_DataDrawNode_Wiring

    Public Sub SetDrawNode_Wiring_ActuatorMAT6T(obj As clsObject)
        ' A fresh clsDrawNode is created before each With block, so every Add receives its own
        ' node rather than the one just added.
        Dim int_DN As New clsDrawNode

        With int_DN
            .ID = 1
            .XY = New PointF(-5, -10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            ' The label takes .StyleColor and .StyleText, so both must be assigned earlier in the
            ' same With block.
            .GL_Text = New clsGLText("U1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .Editable = False
        End With
        ' IDs run 1 to 7 in the order nodes are added.
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 2
            .XY = New PointF(0, -10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("V1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 3
            .XY = New PointF(5, -10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("W1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 4
            ' The bottom row is W2, U2, V2 at x = -5, 0, 5. Each letter therefore sits under a
            ' different top terminal: W2 under U1, U2 under V1, and V2 under W1.
            .XY = New PointF(-5, 10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("W2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 5
            .XY = New PointF(0, 10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("U2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 6
            .XY = New PointF(5, 10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("V2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 7
            ' PE shares the top row's y = -10 but sits at x = 10, one step to the right of W1.
            .XY = New PointF(10, -10)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("PE", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

    End Sub

    ''' <summary>
    ''' The two lamp terminals sit on the vertical axis, at y = -5 and y = 5. This is half the ±10
    ''' row spacing used for the actuator.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SignalingLamp(obj As clsObject)
        Dim int_DN As New clsDrawNode

        With int_DN
            .ID = 1
            .XY = New PointF(0, -5)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            .GL_Text = New clsGLText("X1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

        int_DN = New clsDrawNode
        With int_DN
            .ID = 2
            .XY = New PointF(0, 5)
            .StyleColor = New clsStyleColor().WithBlackTransparent()
            .StyleText = New clsStyleText().WithDrawNodeStyle1()
            ' X2 is below centre, so its label uses Left_Bottom, the same anchor as the actuator's
            ' bottom row.
            .GL_Text = New clsGLText("X2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Editable = False
        End With
        obj.DrawNode.Add(int_DN)

    End Sub

End Module
