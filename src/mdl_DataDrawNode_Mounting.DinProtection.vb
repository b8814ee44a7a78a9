' Fills a drawable object's DrawNode list with labeled nodes for a set of device shapes, one
' Public Sub per shape. Each Sub takes an existing clsObject and creates clsDrawNode instances
' with consecutive IDs starting at 1. The nodes are placed in pairs that share an X coordinate,
' with the odd ID at Y = -20 and its even partner at Y = 20, and each is appended to obj.DrawNode.
' Every node gets its own new black-transparent color style, DrawNodeStyle1 text style and a
' clsGLText label built from those two styles. None of the Subs clears the list or keeps state, so
' the caller decides when each runs and how often.
Partial Module mdl_DataDrawNode_Mounting

#Region "SetDrawNode - Mounting"

    ''' <summary>
    ''' Adds eight nodes in four vertical pairs at X = -10, 0, 7.5 and 12.5, so the gaps narrow from
    ''' 10 to 7.5 to 5 toward the right and the layout is not centred on 0. The first three pairs
    ''' are labeled with their own ID, while IDs 7 and 8 both show "N", so a label does not identify
    ''' a node uniquely here. Calling this twice on the same obj appends a second set with the same
    ''' IDs, because .DrawNode is never cleared first.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevLever3MCompact(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            ' IDs are set by hand in creation order, so inserting a node in the middle means
            ' renumbering every node after it to keep the sequence 1 to 8 unbroken.
            NewNode.ID = 1
            NewNode.XY = New PointF(-10, -20)
            ' A new style object is created for each node instead of sharing one pair, so changing
            ' one node's style object later cannot reach its neighbours through a shared
            ' reference.
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' The label is built from the node's StyleColor and StyleText, so both assignments
            ' must stay above this line; if they moved below it, the constructor would read
            ' whatever the node held before. Throughout these Subs, top-row nodes at Y = -20 use
            ' Center_Top and bottom-row nodes at Y = 20 use Center_Bottom.
            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            ' The node goes into the list before NewNode is pointed at the next New clsDrawNode;
            ' reassigning the variable afterwards leaves the object already in the list untouched.
            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            ' Partner of ID 1: same X = -10, with Y flipped to 20, so the pair sits 40 apart
            ' vertically and the two labels line up in one column.
            NewNode.XY = New PointF(-10, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(0, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("3", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(0, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("4", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 5
            ' The third pair sits 7.5 right of the centre pair, not 10 as between the first two,
            ' which shortens the whole row.
            NewNode.XY = New PointF(7.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("5", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 6
            NewNode.XY = New PointF(7.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("6", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 7
            ' X = 12.5 is only 5 right of the previous pair, the tightest gap in this shape. From
            ' the first pair at -10 the row spans 22.5.
            NewNode.XY = New PointF(12.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' ID 7 breaks the numeric labeling: its text is "N", and ID 8 below carries the same
            ' text, so code that looks nodes up should go by ID rather than by label.
            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 8
            NewNode.XY = New PointF(12.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Adds eight nodes in four pairs spaced evenly 10 apart at X = -15, -5, 5 and 15, symmetric
    ''' about X = 0. Unlike the other eight-node layouts here, every label is the node's own ID, "1"
    ''' to "8". SetDrawNode_Mounting_DINDevRCCB4M uses exactly these coordinates and differs only in
    ''' labeling its last pair "N".
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevLever4M(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' Leftmost pair at X = -15. With a pitch of 10, the four pairs cover 30 from left to
            ' right, so changing the pitch means editing every X literal below.
            NewNode.XY = New PointF(-15, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-15, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(-5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("3", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(-5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("4", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 5
            ' Third pair at X = 5, mirroring the second pair at -5 across the centre line.
            NewNode.XY = New PointF(5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("5", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 6
            NewNode.XY = New PointF(5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("6", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 7
            NewNode.XY = New PointF(15, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' ID 7 keeps the label "7" here, while the node at the same position in the RCCB4M
            ' layout shows "N".
            NewNode.GL_Text = New clsGLText("7", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 8
            NewNode.XY = New PointF(15, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' Last node of the set; after the call, obj.DrawNode has grown by exactly eight
            ' entries, in ID order 1 to 8.
            NewNode.GL_Text = New clsGLText("8", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With

    End Sub

    ''' <summary>
    ''' Adds four nodes in two pairs at X = -2.5 and 2.5, which are 5 apart and centred on 0. IDs 1
    ''' and 2 are labeled with their numbers, while IDs 3 and 4 both show "N".
    ''' SetDrawNode_Mounting_DINDevFuseSDisc1MCompact produces the same four nodes with the same
    ''' labels.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRCCB1MCompact(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' Half the 5-unit gap on each side of 0 gives -2.5 here and 2.5 for the second pair.
            NewNode.XY = New PointF(-2.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-2.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(2.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' The label "N" appears on both ID 3 and ID 4, so the two nodes of this pair share one
            ' text and differ only in position.
            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(2.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With

    End Sub

    ''' <summary>
    ''' Uses the same four-node pattern as the compact variant, but with pairs at X = -5 and 5. The
    ''' gap doubles from 5 to 10, while the IDs, Y values and labels stay the same.
    ''' SetDrawNode_Mounting_DINDevFuseSDisc2M builds an identical set.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRCCB2M(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' X = -5 here against -2.5 in the compact layout; the Y values of ±20 do not change
            ' between the two.
            NewNode.XY = New PointF(-5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' The second pair is labeled "N" on both nodes, matching the compact layout.
            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Places eight nodes at the same X = -15, -5, 5, 15 and Y = ±20 as the Lever4M layout; only
    ''' IDs 7 and 8 differ, both labeled "N" instead of "7" and "8". Each Sub holds its own literal
    ''' values, so a coordinate change made in one of the two is not picked up by the other.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRCCB4M(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' The pitch of 10 is the same as in the Lever4M layout, so nodes with equal IDs fall
            ' on the same points in both shapes.
            NewNode.XY = New PointF(-15, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-15, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(-5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("3", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(-5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("4", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 5
            NewNode.XY = New PointF(5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("5", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 6
            NewNode.XY = New PointF(5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("6", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 7
            NewNode.XY = New PointF(15, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' Only this pair departs from the Lever4M labels. Its ID stays 7, so lookups by ID
            ' behave the same in both shapes.
            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 8
            NewNode.XY = New PointF(15, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Smallest layout: a single pair at X = 0, with ID 1 above at Y = -20 labeled "1" and ID 2
    ''' below at Y = 20 labeled "2", and no "N" pair.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevFuseSDisc1M(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' X = 0 puts the only pair on the centre line, so the shape is symmetric with just two
            ' nodes.
            NewNode.XY = New PointF(0, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(0, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Gives the same four nodes as SetDrawNode_Mounting_DINDevRCCB1MCompact: pairs at X = -2.5 and
    ''' 2.5, with IDs 3 and 4 labeled "N". It has two pairs, one more than
    ''' SetDrawNode_Mounting_DINDevFuseSDisc1M, and its first pair is moved 2.5 left of that Sub's
    ''' single pair at X = 0.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevFuseSDisc1MCompact(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' The pair moves from X = 0 in the single-pair layout to -2.5, making room for the
            ' second pair at 2.5.
            NewNode.XY = New PointF(-2.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-2.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(2.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' ID 3 is the first node labeled "N"; IDs 1 and 2 keep their numeric labels.
            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(2.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Same four nodes as the RCCB2M layout: pairs at X = -5 and 5, 10 apart, with the second pair
    ''' labeled "N" on both nodes.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevFuseSDisc2M(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            ' Twice the offset of the compact version, so the gap grows from 5 to 10 while the IDs
            ' and Y values stay the same.
            NewNode.XY = New PointF(-5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Six nodes in three pairs at X = -10, 0 and 10, with a pitch of 10 and symmetric about 0,
    ''' labeled "1" to "6" with no "N" pair. Its first two pairs coincide with the first two of the
    ''' 3MCompact layout; only the third differs.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevFuseSDisc3M(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            NewNode.XY = New PointF(-10, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-10, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            ' The centre pair at X = 0 keeps the layout symmetric, with -10 and 10 on either side.
            NewNode.XY = New PointF(0, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("3", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(0, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("4", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 5
            ' Third pair at X = 10. The 3MCompact layout puts its third pair at 7.5 instead and
            ' adds a fourth at 12.5.
            NewNode.XY = New PointF(10, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("5", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 6
            NewNode.XY = New PointF(10, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("6", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

        End With
    End Sub

    ''' <summary>
    ''' Identical to SetDrawNode_Mounting_DINDevLever3MCompact: eight nodes at X = -10, 0, 7.5 and
    ''' 12.5, with the last pair labeled "N". Compared with SetDrawNode_Mounting_DINDevFuseSDisc3M,
    ''' it moves the third pair in from X = 10 to 7.5 and adds a pair at 12.5, so the total width
    ''' grows only from 20 to 22.5.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevFuseSDisc3MCompact(obj As clsObject)
        With obj

            Dim NewNode As clsDrawNode

            'Schaltschrank
            NewNode = New clsDrawNode
            NewNode.ID = 1
            NewNode.XY = New PointF(-10, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("1", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 2
            NewNode.XY = New PointF(-10, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("2", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 3
            NewNode.XY = New PointF(0, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("3", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 4
            NewNode.XY = New PointF(0, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("4", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 5
            ' This pair is pulled in 2.5 from where SetDrawNode_Mounting_DINDevFuseSDisc3M places
            ' its third pair.
            NewNode.XY = New PointF(7.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("5", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 6
            NewNode.XY = New PointF(7.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("6", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 7
            NewNode.XY = New PointF(12.5, -20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            ' As in the Lever3MCompact layout, IDs 7 and 8 share the label "N", so only the ID
            ' tells them apart.
            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

            .DrawNode.Add(NewNode)

            NewNode = New clsDrawNode
            NewNode.ID = 8
            NewNode.XY = New PointF(12.5, 20)
            NewNode.StyleColor = New clsStyleColor().WithBlackTransparent
            NewNode.StyleText = New clsStyleText().WithDrawNodeStyle1()

            NewNode.GL_Text = New clsGLText("N", NewNode.StyleColor, NewNode.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            ' Final add; after this, obj.DrawNode holds eight more nodes than before the call,
            ' with no check against nodes already present under the same IDs.
            .DrawNode.Add(NewNode)

        End With
    End Sub

#End Region

End Module
