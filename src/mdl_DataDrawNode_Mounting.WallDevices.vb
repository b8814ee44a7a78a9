' Appends fixed, hard-coded sets of clsDrawNode entries to a clsObject's DrawNode list, with one
' public Sub per device layout, grouped as wall devices and DIN devices. Each Sub reads nothing
' from obj except its DrawNode list, so every object passed in gets identical IDs, coordinates and
' labels. No module-level state is shared. Nothing here clears, checks or de-duplicates the list.
' Inside each initializer, StyleColor and StyleText are set before GL_Text, and that order is
' required because the GL_Text constructor reads both back from the node being built.
Partial Module mdl_DataDrawNode_Mounting


#Region "Wall Device"

    ''' <summary>
    ''' Appends eight nodes as four same-ID pairs: IDs 2 and 4 on the Y -10 row and IDs 1 and 3 on
    ''' the Y 10 row. In each pair the left node, at the lower X, carries the label and styles, and
    ''' its partner sits 2 units further right with only ID and XY. obj and obj.DrawNode are used
    ''' without a Nothing check, so either being Nothing throws. The list is never cleared, so a
    ''' second call adds eight more nodes.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevDPDT(obj As clsObject)
        ' StyleColor and StyleText come before GL_Text because the clsGLText constructor is passed
        ' .StyleColor and .StyleText from this same initializer. Moving GL_Text above them would
        ' hand it whatever those properties hold before assignment. Each labelled node builds its
        ' own new style instances. Editable = False is set only on the labelled node of each pair.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-4.0F, -10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "L1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, 3.5F)
            ),
            .Editable = False
        })
        ' Unlabelled partner of ID 2 at X -2. It sets no style, text or Editable, so every other
        ' field stays at what a new clsDrawNode holds.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.0F, -10.0F)
        })
        ' ID 1 sits directly below the ID 2 pair, on the Y 10 row. Its text offset is (1, -3.5)
        ' rather than (1, 3.5), so in every labelled node here the offset's Y takes the opposite
        ' sign to the node's Y.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-4.0F, 10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, -3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-2.0F, 10.0F)
        })
        ' ID 4 starts the right-hand top pair at X 2 and 4, which leaves an empty stretch from X
        ' -2 to X 2 between the two top pairs. ID 4 shows "L2" and ID 3 shows "2", so label text
        ' does not follow the ID number.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(2.0F, -10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "L2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, 3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(4.0F, -10.0F)
        })
        ' Nodes enter the list in the order 2, 2, 1, 1, 4, 4, 3, 3, so anything that walks the
        ' list by index sees that order, not ascending IDs.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(2.0F, 10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, -3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(4.0F, 10.0F)
        })
    End Sub

    ''' <summary>
    ''' Uses the same pair scheme as SetDrawNode_Mounting_WallDevDPDT but adds only two pairs, both
    ''' on the Y -10 row. ID 2 sits at X -4/-2 labelled "L", and ID 1 sits at X 2/4 labelled "1".
    ''' Nothing is added on the Y 10 row, so the list grows by four nodes.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevPushButton(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-4.0F, -10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "L",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, 3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.0F, -10.0F)
        })
        ' Here ID 1 is on the top row, so its text offset keeps the positive (1, 3.5) that every Y
        ' -10 labelled node uses.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(2.0F, -10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, 3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(4.0F, -10.0F)
        })
    End Sub

    ''' <summary>
    ''' Takes the two-pair top row of SetDrawNode_Mounting_WallDevPushButton, with label "L1"
    ''' instead of "L", and adds a second row at Y 10 with IDs 4 and 3 labelled "L2" and "2". That
    ''' gives eight nodes, each ID appearing twice.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevPushButtonInterlocked(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-4.0F, -10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "L1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, 3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.0F, -10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(2.0F, -10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, 3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(4.0F, -10.0F)
        })
        ' Compared with SetDrawNode_Mounting_WallDevDPDT, ID 4 (label "L2") and ID 1 (label "1")
        ' swap places. ID 4 moves from the top right pair to the bottom left one, and ID 1 moves
        ' the other way. Each keeps its label but takes the offset sign of its new row.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-4.0F, 10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "L2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, -3.5F)
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(-2.0F, 10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(2.0F, 10.0F),
            .StyleColor = New clsStyleColor().WithWhiteTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Middle,
                New PointF(1, -3.5F)
            ),
            .Editable = False
        })
        ' ID 3 keeps the bottom right place, label "2" and offset (1, -3.5) that it has in the
        ' DPDT layout.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(4.0F, 10.0F)
        })
    End Sub

    ''' <summary>
    ''' Adds three single labelled nodes on the Y 15 row at X -7.5, 2.5 and 7.5. Unlike the wall
    ''' switch layouts, these nodes are not paired, use the black-transparent colour, place text
    ''' Center_Bottom and pass no offset argument. The positions match the four-slot row of
    ''' SetDrawNode_Mounting_WallDevRelay2P4St1 with the X -2.5 slot left empty.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevRelay1P2St1(obj As clsObject)
        ' ID 1 carries the text "2", so ID and label are independent, and code matching nodes by
        ' label cannot assume the two agree.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-7.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        ' "A1/1" is one label string on one node. It is not split across several nodes.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(2.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A1/1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(7.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
    End Sub

    ''' <summary>
    ''' Adds four labelled nodes on the Y 12.5 row at X -12.5, -2.5, 2.5 and 12.5. Each outer node
    ''' is 10 units from its neighbour while the inner two are 5 apart, and IDs rise from 1 to 4
    ''' left to right.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevRelay1P2St2(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-12.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(2.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(12.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
    End Sub

    ''' <summary>
    ''' Adds four labelled nodes on the Y 15 row, evenly spaced 5 units apart from X -7.5 to 7.5.
    ''' IDs run 1 to 4 left to right, carrying the texts "2", "4", "A1/1/3" and "A2".
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevRelay2P4St1(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-7.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "4",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(2.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A1/1/3",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(7.5F, 15.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
    End Sub

    ''' <summary>
    ''' Extends the St2 row to six nodes at 5-unit spacing from X -12.5 to 12.5 on Y 12.5. Compared
    ''' with SetDrawNode_Mounting_WallDevRelay1P2St2, the slots at X -7.5 and 7.5 are now filled. As
    ''' a result, "A1" and "A2" move from IDs 2 and 3 to IDs 3 and 4, and the right-hand "2" moves
    ''' from ID 4 to ID 6.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevRelay2P4St2(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-12.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-7.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "3",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        ' "A1" is at X -2.5, the same place as in the 1P2 St2 layout, but under ID 3 instead of ID
        ' 2.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(-2.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(2.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "A2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        ' ID 5 at X 7.5 fills the slot that the 1P2 St2 layout leaves empty.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(7.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "4",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(12.5F, 12.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            ),
            .Editable = False
        })
    End Sub

    ''' <summary>
    ''' Adds six unlabelled nodes in three same-ID pairs, 2 units apart in X. ID 1 is at Y -10 on
    ''' the left (X -4, -2), while ID 3 at Y 0 and ID 2 at Y 10 are both on the right (X 2, 4). No
    ''' style, text or Editable is set on any node here.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevSocket1016A_L(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-4.0F, -10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-2.0F, -10.0F)
        })
        ' ID 3 is added before ID 2 and sits between the ID 1 and ID 2 rows, so neither list order
        ' nor Y order matches ID order.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(2.0F, 0.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(4.0F, 0.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(2.0F, 10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(4.0F, 10.0F)
        })
    End Sub

    ''' <summary>
    ''' Follows the same six-node, three-pair, unlabelled pattern, but further out: each pair spans
    ''' X 8.5 to 10.5 or X -10.5 to -8.5. ID 1 is top right at Y -10, ID 2 is bottom left and ID 3
    ''' bottom right at Y 10, and the left end of the Y -10 row gets no node.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevSocketSchuko_F(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(8.5F, -10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(10.5F, -10.0F)
        })
        ' ID 2's pair is the mirror image about X 0 of ID 3's pair further down.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-10.5F, 10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-8.5F, 10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(8.5F, 10.0F)
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(10.5F, 10.0F)
        })
    End Sub

    ''' <summary>
    ''' Adds two labelled, black-transparent nodes that are not mirrored about either axis: ID 1 at
    ''' (-5, 25) with text Right_Bottom, and ID 2 at (0, 30.5) with text Left_Top. Both are
    ''' non-editable and pass no offset.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_WallDevLightBulb(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-5.0F, 25.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "N",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Right_Bottom
            ),
            .Editable = False
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(0.0F, 30.5F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "L",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Left_Top
            ),
            .Editable = False
        })
    End Sub
#End Region

#Region "DIN Device"

    ''' <summary>
    ''' Adds two nodes stacked on X 0: ID 1 at Y -20 with text Center_Top and ID 2 at Y 20 with text
    ''' Center_Bottom. Unlike the labelled wall device nodes, DIN nodes never set Editable, so that
    ''' flag keeps the default of a new clsDrawNode.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevLever1M(obj As clsObject)
        ' In every DIN method, odd IDs go on the Y -20 row with Center_Top text and even IDs on
        ' the Y 20 row with Center_Bottom text. None of them passes the offset argument.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(0.0F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(0.0F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
    End Sub

    ''' <summary>
    ''' Builds two columns 5 units apart, at X -2.5 and 2.5. The left column holds IDs 1 and 2,
    ''' labelled "1" and "2", and the right column holds IDs 3 and 4, both labelled "N".
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevLever1MCompact(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-2.5F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-2.5F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
        ' ID 3 tops the right column. It shares the text "N" with ID 4, so the label alone does
        ' not identify a node here.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(2.5F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "N",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(2.5F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "N",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
    End Sub

    ''' <summary>
    ''' Builds two columns 10 units apart, at X -5 and 5, with each label equal to its ID. The left
    ''' column holds IDs 1 and 2 and the right column holds IDs 3 and 4.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevLever2M(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-5.0F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-5.0F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(5.0F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "3",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(5.0F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "4",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
    End Sub

    ''' <summary>
    ''' Builds three columns 10 units apart, at X -10, 0 and 10. Column k, counting from 0, holds ID
    ''' 2k+1 at Y -20 and ID 2k+2 at Y 20; for example, k = 2 gives IDs 5 and 6 at X 10. The same
    ''' rule reproduces the two-column layout of SetDrawNode_Mounting_DINDevLever2M.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevLever3M(obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(-10.0F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "1",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(-10.0F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "2",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(0.0F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "3",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(0.0F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "4",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(10.0F, -20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "5",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Top
            )
        })
        ' The last of six nodes. They are added column by column, alternating top then bottom as X
        ' increases, so list order matches ID order here.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(10.0F, 20.0F),
            .StyleColor = New clsStyleColor().WithBlackTransparent(),
            .StyleText = New clsStyleText().WithDrawNodeStyle1(),
            .GL_Text = New clsGLText(
                "6",
                .StyleColor,
                .StyleText,
                clsGLText.Enum_GL_TextPosition.Center_Bottom
            )
        })
    End Sub
#End Region

End Module
