Imports OpenTK.Mathematics

Partial Module mdl_DataDrawNode_Mounting
#Region "DIN Rail"
#Region "Device Contactor"
    ''' <summary>
    ''' Four-pole contactor module with coil A1/A2 and four two-terminal contacts. The contacts sit
    ''' on X = -7.5, -2.5, 2.5 and 7.5, 5 units apart, with terminals at Y = -20 and 20. The coil
    ''' sits at Y = -15 and 15 on the first contact's column. Nothing clears obj.DrawNode here, so
    ''' the ten nodes are appended to whatever it already holds.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod4P2NO2NC(ByVal obj As clsObject)
        ' Every node in this module pairs a negative Y with a label Y offset of 4.2 and a positive
        ' Y with -4. Keep that pairing when adding a terminal so its label sits the same way as
        ' the others in its row.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1,
            .XY = New PointF(-7.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })
        ' The coil's two nodes share X = -7.5 with contact 13/14 but sit 5 units inside it in Y,
        ' at ±15 against ±20, so the coil pair nests between that contact's terminals. Both coil
        ' labels use an X offset of 1.4, where every contact label in this method uses 1.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2,
            .XY = New PointF(-7.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
            .Editable = False
        })

        ' The labels follow the contact numbering. The first digit is the contact's place and the
        ' second digit 3/4 marks normally open, 1/2 normally closed. So 13/14 and 23/24 are the
        ' two NO contacts, and 31/32 and 41/42 the two NC ones.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3,
            .XY = New PointF(-7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' IDs follow add order within this method. A1 and A2 take 1 and 2, then contact k
        ' (counting from 1) gets 2k + 1 for its Y = -20 end and 2k + 2 for its Y = 20 end. For the
        ' first contact that gives 3 and 4; for the fourth, 9 and 10.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4,
            .XY = New PointF(-7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Each contact column is 5 units right of the previous one, so the second contact sits at
        ' -7.5 + 5 = -2.5. Its terminals keep the same -20/20 Y values and label offsets as the
        ' first.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("23", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' Within each pair the negative-Y node is added before the positive-Y one, so in this
        ' method every odd ID is at negative Y and every even ID at positive Y, the coil included.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' The columns are symmetric about X = 0: -7.5 mirrors 7.5 and -2.5 mirrors 2.5, so the
        ' third contact mirrors the second.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("31", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' Every node builds its own clsStyleColor and clsStyleText, and GL_Text reads .StyleColor
        ' and .StyleText from the same initializer. VB assigns initializer members in written
        ' order, so those two must stay listed before GL_Text, or the label would be built from
        ' the properties' values before assignment.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("32", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' The fourth contact, at X = 7.5, is the rightmost column, so the outer terminals of the
        ' block span 15 units in X, from -7.5 to 7.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 9,
            .XY = New PointF(7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("41", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' ID 10 is the last node, and every node here has Editable set to False. One call produces
        ' IDs 1 to 10, each exactly once, with no gaps.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 10,
            .XY = New PointF(7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("42", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })
    End Sub
    ''' <summary>
    ''' This uses the same positions, IDs and label offsets as the 2NO2NC module. Only the labels
    ''' differ: all four contacts end in 1/2 for normally closed.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorMod4P4NC(ByVal obj As clsObject)
        ' The coil nodes are identical to those of the 2NO2NC module, so in both modules ID 1 is
        ' A1 at (-7.5, -15) and ID 2 is A2 at (-7.5, 15).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1,
            .XY = New PointF(-7.5, -15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })
        ' As in the other module, A2 pairs its positive Y with the -4 label offset and uses an X
        ' offset of 1.4 rather than the contacts' 1.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2,
            .XY = New PointF(-7.5, 15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
            .Editable = False
        })

        ' ID 3 keeps the position that 13 has in the 2NO2NC module. Only its label changes, to 11,
        ' the normally closed numbering for the first contact.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3,
            .XY = New PointF(-7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' ID 4 is the Y = 20 end of the same first contact, labelled 12.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4,
            .XY = New PointF(-7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' The second contact likewise switches from 23/24 to 21/22 while keeping IDs 5 and 6 at X
        ' = -2.5.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5,
            .XY = New PointF(-2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' 22 closes the pair begun by 21, at the positive-Y end with the -4 label offset.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6,
            .XY = New PointF(-2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' From here on the nodes match the 2NO2NC module exactly, labels included. IDs 7 to 10
        ' carry 31/32 and 41/42 in both, because those two contacts are already normally closed
        ' there.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7,
            .XY = New PointF(2.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("31", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' ID 8, label 32, sits at (2.5, 20).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8,
            .XY = New PointF(2.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("32", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' The fourth contact starts at X = 7.5, the rightmost column, with the same -20 terminal
        ' and 4.2 label Y offset.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 9,
            .XY = New PointF(7.5, -20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("41", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' Nothing here removes existing nodes. Calling this on an object that already holds a set
        ' from either contactor module leaves two sets of IDs 1 to 10 in obj.DrawNode.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 10,
            .XY = New PointF(7.5, 20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("42", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })
    End Sub
#End Region
#Region "Device Contactor Aux"

    ''' <summary>
    ''' Auxiliary block with both contacts stacked on X = 0, the first at Y = -20 and 20, the second
    ''' at -15 and 15. The inner pair uses a label X offset of 1.4, the same value the coil labels
    ''' use in the contactor modules.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorModAux2NO(ByVal obj As clsObject)
        ' Unlike the contactor modules, these auxiliary blocks have no coil, so IDs start with a
        ' contact: 1 and 2 for the outer pair at Y = ±20. The outer pair's labels use an X offset
        ' of 1.5, like contact labels elsewhere.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1,
                .XY = New PointF(0, -20),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
                .Editable = False
        })
        ' 14 is the Y = 20 end of the outer contact and pairs with the -4 label Y offset.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2,
                .XY = New PointF(0, 20),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
                .Editable = False
        })

        ' The inner contact sits 5 units inside the outer one in each direction, -15 against -20,
        ' so both contacts share the single X = 0 column without overlapping nodes.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3,
                .XY = New PointF(0, -15),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("23", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                .Editable = False
        })
        ' ID 4 closes the inner pair at Y = 15. IDs again follow add order, odd for the negative-Y
        ' end and even for the positive one.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4,
                .XY = New PointF(0, 15),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("24", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
                .Editable = False
        })
    End Sub
    ''' <summary>
    ''' This has the same layout and IDs as the 2NO block. Only the inner pair changes, to 21/22, a
    ''' normally closed contact.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorModAux1NO1NC(ByVal obj As clsObject)
        ' The outer contact, IDs 1 and 2, is the same normally open 13/14 pair as in the 2NO
        ' block.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1,
                .XY = New PointF(0, -20),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
                .Editable = False
        })
        ' As in the 2NO block, this is ID 2, label 14, at (0, 20).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2,
                .XY = New PointF(0, 20),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
                .Editable = False
        })

        ' ID 3 keeps the inner position (0, -15) and the 1.4 X label offset. Only the text
        ' changes, to 21 instead of 23.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3,
                .XY = New PointF(0, -15),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                .Editable = False
        })
        ' 22 finishes the normally closed inner contact at (0, 15).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4,
                .XY = New PointF(0, 15),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
                .Editable = False
        })
    End Sub
    ''' <summary>
    ''' This has the same layout again with both contacts normally closed: 11/12 on the outer pair
    ''' and 21/22 on the inner.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorModAux2NC(ByVal obj As clsObject)
        ' Here the outer contact also becomes normally closed, so ID 1 reads 11 where the other
        ' two auxiliary blocks read 13.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1,
                .XY = New PointF(0, -20),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("11", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
                .Editable = False
        })
        ' ID 2 becomes 12 at (0, 20), pairing with 11.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2,
                .XY = New PointF(0, 20),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("12", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
                .Editable = False
        })

        ' The inner pair is identical to the 1NO1NC block: 21 at (0, -15) with offsets (1.4, 4.2).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3,
                .XY = New PointF(0, -15),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                .Editable = False
        })
        ' ID 4, label 22, sits at (0, 15). All three auxiliary methods give the same four
        ' positions and IDs and differ only in text.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4,
                .XY = New PointF(0, 15),
                .StyleColor = New clsStyleColor().WithBlackTransparent,
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
                .Editable = False
        })
    End Sub
#End Region
#Region "Contactor Indicator"
    ''' <summary>
    ''' Indicator for a three-pole contactor. Line terminals sit at Y = -17.5 and load terminals at
    ''' 17.5, spaced 7.5 apart across X = -7.5 to 7.5. The coil and the two auxiliary contacts sit
    ''' inside them at Y = -12.5 and 12.5, on the 5-unit X grid that the contactor modules use.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevContactorInd3P1NO1NC(ByVal obj As clsObject)
        ' Each node reads CCContactInd_Dark as it is built: when the flag is true the node gets a
        ' white transparent style color, otherwise a black one. The color is picked while this
        ' method runs, so later changes to the flag do not change which style these nodes
        ' received. The line and load terminals use WithDrawNodeStyle3, while the coil and
        ' auxiliary nodes below use WithDrawNodeStyle2, as the modules do.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 1,
            .XY = New PointF(-7.5, -17.5),
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleText = New clsStyleText().WithDrawNodeStyle3,
            .GL_Text = New clsGLText("1L1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' ID 3 is the middle pole's line end at X = 0, directly above load node ID 4.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 3,
            .XY = New PointF(0, -17.5),
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleText = New clsStyleText().WithDrawNodeStyle3,
            .GL_Text = New clsGLText("3L2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })
        ' ID 5 is the third pole's line end, at (7.5, -17.5).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 5,
            .XY = New PointF(7.5, -17.5),
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleText = New clsStyleText().WithDrawNodeStyle3,
            .GL_Text = New clsGLText("5L3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
            .Editable = False
        })

        ' Load-side nodes are added after the three line-side ones, so the list order is 1, 3, 5,
        ' 2, 4, 6 and an entry's position does not equal its ID. Each ID follows the leading digit
        ' of its label: odd for line (L), even for load (T).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 2,
            .XY = New PointF(-7.5, 17.5),
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleText = New clsStyleText().WithDrawNodeStyle3,
            .GL_Text = New clsGLText("2T1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })
        ' ID 4 is the load end of the middle pole at X = 0, 35 units from ID 3 (-17.5 to 17.5).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 4,
            .XY = New PointF(0, 17.5),
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleText = New clsStyleText().WithDrawNodeStyle3,
            .GL_Text = New clsGLText("4T2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })
        ' ID 6 completes the power section. After it the list holds three line nodes followed by
        ' three load nodes.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 6,
            .XY = New PointF(7.5, 17.5),
            .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
            .StyleText = New clsStyleText().WithDrawNodeStyle3,
            .GL_Text = New clsGLText("6T3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' IDs 7 to 12 continue after the six power terminals. The coil and auxiliary nodes here
        ' therefore do not share IDs with the contactor modules, where A1 is 1 and the first
        ' contact starts at 3.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 7,
                .XY = New PointF(-7.5, -12.5),
                .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("A1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
                .Editable = False
        })
        ' In this method the upper coil and auxiliary labels (Y = -12.5) use an X offset of 1.5
        ' and the lower ones (Y = 12.5) use 1.4. A1 and A2 therefore differ here, whereas both
        ' coil labels use 1.4 in the contactor modules.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 8,
                .XY = New PointF(-7.5, 12.5),
                .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("A2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
                .Editable = False
        })

        ' The first auxiliary is normally open (13/14) and the second normally closed (21/22),
        ' matching the 1NO1NC in the method name.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 9,
                .XY = New PointF(-2.5, -12.5),
                .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("13", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
                .Editable = False
        })
        ' The first auxiliary sits at X = -2.5, one 5-unit step right of the coil, and its pair
        ' takes IDs 9 and 10.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 10,
                .XY = New PointF(-2.5, 12.5),
                .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("14", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
                .Editable = False
        })

        ' The second auxiliary is one more step right, at X = 2.5. The 5-unit grid would continue
        ' to 7.5, but no node is placed at (7.5, ±12.5).
        obj.DrawNode.Add(New clsDrawNode With {.ID = 11,
                .XY = New PointF(2.5, -12.5),
                .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("21", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, 4.2)),
                .Editable = False
        })
        ' ID 12 is the last node. A full call appends twelve nodes with IDs 1 to 12, each used
        ' once, in the order 1, 3, 5, 2, 4, 6, then 7 to 12.
        obj.DrawNode.Add(New clsDrawNode With {.ID = 12,
                .XY = New PointF(2.5, 12.5),
                .StyleColor = If(CCContactInd_Dark, New clsStyleColor().WithWhiteTransparent, New clsStyleColor().WithBlackTransparent),
                .StyleText = New clsStyleText().WithDrawNodeStyle2,
                .GL_Text = New clsGLText("22", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, -4)),
                .Editable = False
        })
    End Sub
#End Region
#End Region

End Module
