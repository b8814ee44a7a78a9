' Appends a fixed set of connection nodes to the DrawNode collection of the clsObject passed in,
' with one public Sub per symbol layout. Every Sub builds each node the same way: create a
' clsDrawNode, give it an ID and a PointF position, attach newly constructed color and text
' styles, build its clsGLText label from those styles, then add it. The Subs share no state with
' each other or with the module, and every effect lands on the object passed in. None of them
' clear the collection first, so calling one twice, or two on the same object, leaves all the
' added nodes in it. Label text is set apart from the ID, so what a node shows and its ID can
' differ.
Partial Module mdl_DataDrawNode_Wiring
    ''' <summary>
    ''' Adds three nodes in a column at x = 0, spaced 2.5 apart and centred on the origin (y = -2.5,
    ''' 0, 2.5). IDs and labels both run 1 to 3, starting from the most negative y.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineIncoming3T(ByVal obj As clsObject)
        With obj
            ' One variable is reused for every node. Each block assigns a New instance before
            ' setting properties, so the collection ends up with separate objects rather than one
            ' node added several times.
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            ' IDs start at 1 and rise by one per node within each method. Nothing here looks at
            ' what obj.DrawNode already holds, so a second call adds a second node with the same
            ' ID.
            dn.ID = 1
            dn.XY = New PointF(0, -2.5)
            ' The color comes from a chained call on a newly constructed clsStyleColor. Whatever
            ' that call returns is the value the label below receives.
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            ' The label is built from dn.StyleColor and dn.StyleText as they stand at this point.
            ' Both assignments must stay above this line, or the constructor would get whatever
            ' those properties held before.
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            ' The node is added only after all of its properties are set. Nodes enter the
            ' collection in block order, which here is ascending ID.
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 0)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 2.5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds four nodes at x = 0 with the same 2.5 pitch as the three-node version: y = -3.5, -1,
    ''' 1.5, 4. The midpoint is (-3.5 + 4) / 2 = 0.25, so the column sits a quarter unit toward
    ''' positive y rather than being centred on zero.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineIncoming4T(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            ' Pitch check: -3.5 + 2.5 = -1, then 1.5, then 4. Moving one node while keeping the
            ' 2.5 step means shifting all the others by the same amount.
            dn.XY = New PointF(0, -3.5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, -1)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 1.5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '4
            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(0, 4)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("4", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds five nodes at x = 0 from y = -5 to 5 in steps of 2.5, with node 3 at the origin. The
    ''' ends match the ±5 used by the two-terminal layouts further down.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineIncoming5T(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, -2.5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 0)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '4
            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(0, 2.5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("4", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)

            '5
            dn = New clsDrawNode
            dn.ID = 5
            ' This last node closes a column that spans 10 units overall: 4 gaps of 2.5.
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("5", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds three nodes: two on the vertical axis at y = -5 and 5, labelled X1 and X2, and one at
    ''' (5, 0) labelled PE. This is the only method here that sets Editable, and it sets it to False
    ''' on every node it adds.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_ConnectionEleOutlet(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            ' Label positions vary per node here (Left_Top, Left_Bottom, Center_Bottom). The
            ' multi-terminal column methods above use Right_Bottom for every node.
            dn.GL_Text = New clsGLText("X1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            ' The other methods in this module never assign Editable, so their nodes keep whatever
            ' value clsDrawNode gives them.
            dn.Editable = False
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("X2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            dn.Editable = False
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            ' This is the only node in the module at y = 0 with a non-zero x.
            dn.XY = New PointF(5, 0)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("PE", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            dn.Editable = False
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds two nodes at (0, -5) and (0, 5), labelled 1 and L. ID 2 is shown as L, which shows that
    ''' label text does not follow the ID.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchSPST(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("L", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds two columns at x = -2.5 and x = 2.5, each with a node at y = -5 and y = 5. IDs are
    ''' assigned column by column: IDs 1 and 2 on the left (labels 1, L1), then 3 and 4 on the right
    ''' (labels 2, L2). So ID 3 carries label 2.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchDPST(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(-2.5, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            ' Label L1 belongs to ID 2, the y = 5 node of the left column, not to ID 1.
            dn.GL_Text = New clsGLText("L1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '4
            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(2.5, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("L2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds three nodes: two at y = -5 (x = -5 and x = 0, labels 1 and 2) and one at (0, 5)
    ''' labelled L. The single node lines up with ID 2 rather than sitting midway between the pair.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchSPDT(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            ' Moving this node to x = -2.5 would centre it under the pair at -5 and 0.
            dn.GL_Text = New clsGLText("L", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds four nodes that alternate between rows: ID 1 at (-5, -5), ID 2 at (-2.5, 5), ID 3 at
    ''' (0, -5), ID 4 at (2.5, 5). The y = -5 nodes use Left_Middle labels and the y = 5 nodes use
    ''' Left_Bottom. This is the only method in the module that uses Left_Middle.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchDPDT(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(-2.5, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("L1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Middle)
            .DrawNode.Add(dn)

            '4
            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(2.5, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("L2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds two nodes at (0, -5) and (0, 5) with IDs 1 and 2 but labels 13 and 14. The marker
    ''' comments above each block follow the label, not the ID.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchLimitSPSTNO(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '13
            dn = New clsDrawNode
            ' The ID stays 1 even though the label reads 13. The two are assigned separately, so
            ' changing one leaves the other untouched.
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("13", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '14
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("14", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)

        End With
    End Sub

    ''' <summary>
    ''' Same positions and label placement as the NO variant above. Only the label texts change, to
    ''' 11 and 12.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchLimitSPSTNC(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '11
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("11", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '12
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("12", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' IDs follow the order nodes are added, not the label numbers: ID 1 at (-2.5, -5) shows 12, ID
    ''' 2 at (2.5, -5) shows 14, and ID 3 at (0, 5) shows 11. Unlike SwitchSPDT, the single node
    ''' here sits centred between the pair.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SwitchLimitSPDT(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '12
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("12", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '14
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("14", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '11
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("11", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)

        End With
    End Sub

    ''' <summary>
    ''' Same two-node layout as SwitchSPST, except the y = 5 node reads 2 instead of L.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_RotarySwitch0I(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Adds the two y = -5 nodes first, at x = 0 and x = 2.5 (labels 1 and 3), then the node at (0,
    ''' 5) labelled 2. As a result, ID 2 shows 3 and ID 3 shows 2. The top pair starts at x = 0, so
    ''' it leans to the positive side, whereas RotarySwitchIII puts the same pair at ±2.5.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_RotarySwitch0III(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            ' This node gets ID 2 only because it is added second. Its label 3 comes from the
            ' layout, not from the ID counter.
            dn.ID = 2
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Extends the previous layout with a third top node: x = 0, 2.5 and 5 at y = -5, labelled 1,
    ''' 3, 5 with IDs 1 to 3. The node at (0, 5), labelled 2, follows as ID 4.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_RotarySwitch0IIIIII(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '5
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("5", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            ' The bottom node is added after all three top nodes, which is why its ID is 4.
            ' Inserting another top node before it would change that number.
            dn.ID = 4
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Top pair at x = -2.5 and 2.5 (labels 1 and 3), with the bottom node at (0, 5) labelled 2 and
    ''' centred between them.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_RotarySwitchIII(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Produces the same IDs, positions, labels and label placements as RotarySwitchIII, so the two
    ''' methods add identical nodes.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_RotarySwitchI0II(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Output is again identical to RotarySwitchIII and RotarySwitchI0II: IDs 1 to 3 at (-2.5, -5),
    ''' (2.5, -5) and (0, 5), labelled 1, 3 and 2.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_RotarySwitchI0IIMaintained(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '1
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '3
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '2
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Same nodes, positions, label placements and labels (13 and 14) as SwitchLimitSPSTNO.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PushButtonNO(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '13
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("13", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '14
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("14", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)

        End With
    End Sub

    ''' <summary>
    ''' Matches SwitchLimitSPSTNC: IDs 1 and 2 at (0, -5) and (0, 5), showing 11 and 12.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PushButtonNC(ByVal obj As clsObject)
        With obj
            Dim dn As clsDrawNode

            '11
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("11", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            .DrawNode.Add(dn)

            '12
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 5)
            dn.StyleColor = (New clsStyleColor).WithBlackTransparent
            dn.StyleText = (New clsStyleText).WithDrawNodeStyle1
            dn.GL_Text = New clsGLText("12", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .DrawNode.Add(dn)
        End With
    End Sub

End Module
