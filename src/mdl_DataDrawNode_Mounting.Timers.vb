' Fills the DrawNode collection of a given clsObject with fixed, labelled connection points, one
' public Sub per device layout. Each Sub appends clsDrawNode instances in a set order. Each node
' gets an ID, a position relative to the object's origin, a black-transparent colour style, a text
' style and a centred text label offset from the point, and each is marked as not editable. The
' Subs keep no state of their own and do not call each other; the only state they touch is the
' collection on the object passed in. None of them clears that collection or checks for IDs
' already in it, so each layout is meant to be applied once per object, and a Nothing argument
' fails on the first obj.DrawNode access.
Partial Module mdl_DataDrawNode_Mounting

    ''' <summary>
    ''' Adds nine nodes on a 5-unit grid. Three sit on the Y=-20 row at X=-5, 0 and 5, labelled A1,
    ''' A3 and A2. Two rows of three sit at Y=20 and Y=15. Within each row the list order runs left
    ''' to right, but the IDs do not: at Y=20 the points at X=-5, 0 and 5 get IDs 5, 4 and 6, and at
    ''' Y=15 they get 8, 7 and 9. Any lookup must therefore match on ID, not on position in
    ''' obj.DrawNode.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevRelayPlug2ChangeLatch(ByVal obj As clsObject)
        ' Inside the With initializer, .StyleColor and .StyleText read the values just assigned on
        ' this new node, so those two assignments must stay above GL_Text. If GL_Text were moved
        ' earlier, the label would receive unset styles. Each node builds its own style objects
        ' here rather than reusing one across nodes.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 1,
            .XY = New PointF(X:=-5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })
        ' Middle point of the top row at X=0. Its label A3 sits between A1 and A2, so the top
        ' labels read A1, A3, A2 from left to right.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=0, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A3", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        ' Right end of the top row. At X=5 it mirrors the point at X=-5, which keeps the row
        ' centred on the object's origin.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })


        ' First point of the Y=20 row gets ID 5 even though it is the fourth entry added. Its
        ' label offset of (1.5, -4) has the opposite vertical sign to the top row's (1.4, 4.2), so
        ' lower labels land on the other side of their points.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=-5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("12", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' ID 4 is added after ID 5. For example, a search for ID 4 returns the point at (0, 20),
        ' which is the fifth entry in the list, not the fourth.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=0, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("11", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Closes the Y=20 row at X=5 with ID 6, where ID and list position agree again.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 6,
            .XY = New PointF(X:=5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("14", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Second lower row at Y=15, 5 units nearer the top row in Y than the Y=20 row. It repeats
        ' the same ID swap as that row, putting ID 8 at X=-5.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 8,
            .XY = New PointF(X:=-5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("22", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' ID 7 at X=0 is again added after the higher ID to its left.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 7,
            .XY = New PointF(X:=0, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("21", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Last point of this layout. After the call the object has nine more entries with IDs 1 to
        ' 9, none repeated within this Sub.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 9,
            .XY = New PointF(X:=5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("24", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

    End Sub

    ''' <summary>
    ''' Adds five nodes in two columns at X=-2.5 and X=2.5, so the pair is centred on the origin. A1
    ''' and A2 sit on the Y=-20 row, one point sits at (-2.5, 20), and two points are stacked in the
    ''' right column at Y=15 and Y=20. IDs follow list order, 1 to 5. The lower labels 15, 16 and 18
    ''' are the same texts that several other Subs in this module use.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerOnDelay1Mt1(ByVal obj As clsObject)
        ' Top-left point. Like the other top-row points, its centred label is shifted by (1.4,
        ' 4.2), the same offset the nine-point layout uses.
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        ' The only lower point in the left column, placed at Y=20, level with the lowest
        ' right-hand point.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("15", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' The right column holds two points 5 units apart. ID 4 at Y=15 is the one nearer the top
        ' row.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("16", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' ID 5 at (2.5, 20) sits directly under ID 4 at the same X. Both use the offset (1.5, -4),
        ' so their labels stay 5 units apart, just like the points.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })


    End Sub

    ''' <summary>
    ''' Same five positions and IDs as SetDrawNode_Mounting_DINDevTimerOnDelay1Mt1. Only the three
    ''' lower labels differ, reading 17, 18 and 28 instead of 15, 16 and 18. Code that must tell
    ''' these two layouts apart can rely only on the label text, not on IDs or coordinates.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerOnDelay1Mt2(ByVal obj As clsObject)
        ' Top row is unchanged from the Mt1 layout: A1 at (-2.5, -20) and A2 at (2.5, -20).
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        ' Label 17 replaces 15 at (-2.5, 20).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("17", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' At (2.5, 15) the label is 18, the same text that the Mt1 layout places one point lower,
        ' at (2.5, 20).
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Label 28 at the bottom right completes this variant's lower labels. With it, ID 5
        ' carries a text that no node in the Mt1 layout uses.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("28", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })


    End Sub


    ''' <summary>
    ''' Produces the same nodes, positions and labels as
    ''' SetDrawNode_Mounting_DINDevTimerOnDelay1Mt1. Because the two are separate Subs, a change
    ''' made to one layout does not carry over to the other.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerOffDelay1Mt1(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        ' Lower-left point at (-2.5, 20) labelled 15, identical to the on-delay Mt1 layout.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("15", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("16", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Bottom-right point ID 5 labelled 18. With ID 4 above it at Y=15, this closes the usual
        ' 15, 16, 18 set.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

    End Sub


    ''' <summary>
    ''' Another copy of the five-point layout labelled A1, A2, 15, 16 and 18, with IDs 1 to 5 in
    ''' list order and the same coordinates as the Subs above.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerOnOffDelay1Mt1(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("15", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' ID 4 at (2.5, 15) labelled 16, stacked 5 units above ID 5 in the same column.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("16", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

    End Sub

    ''' <summary>
    ''' This Mt2 Sub matches its Mt1 sibling above node for node. By contrast, the on-delay Mt2 Sub
    ''' changes the lower labels to 17, 18 and 28, so the Mt1/Mt2 suffix alone does not tell whether
    ''' labels differ.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerOnOffDelay1Mt2(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("15", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("16", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Last point of this layout, labelled 18 at (2.5, 20), the same as in the Mt1 Sub.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })


    End Sub

    ''' <summary>
    ''' Again the five-point layout with lower labels 15, 16 and 18, built node for node like
    ''' SetDrawNode_Mounting_DINDevTimerOnDelay1Mt1.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerPulseOnRelay1Mt1(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("15", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' The right-column pair at Y=15 and Y=20 uses the same label offset of (1.5, -4) as every
        ' lower point in this module.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("16", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

    End Sub

    ''' <summary>
    ''' Matches SetDrawNode_Mounting_DINDevTimerOnDelay1Mt2 node for node. Its lower labels are 17,
    ''' 18 and 28 at (-2.5, 20), (2.5, 15) and (2.5, 20), while the top row stays A1 and A2.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerStarDelta1Mt1(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("17", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' At (2.5, 15) the label is 18 rather than 16, the same shift seen in the on-delay Mt2
        ' layout.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' ID 5 labelled 28. In this Sub, 18 sits on ID 4, whereas in the 15, 16, 18 layouts it
        ' sits on ID 5.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("28", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })


    End Sub

    ''' <summary>
    ''' Once more the five-point layout with labels A1, A2, 15, 16 and 18. Its coordinates and IDs
    ''' are identical to the other Mt1 Subs in this module.
    ''' </summary>
    Public Sub SetDrawNode_Mounting_DINDevTimerFlasherOn1Mt1(ByVal obj As clsObject)
        obj.DrawNode.Add(New clsDrawNode With {
                    .ID = 1,
                    .XY = New PointF(X:=-2.5, Y:=-20),
                    .StyleColor = New clsStyleColor().WithBlackTransparent,
                    .StyleText = New clsStyleText().WithDrawNodeStyle2,
                    .GL_Text = New clsGLText("A1", .StyleColor, .StyleText,
                                              clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
                    .Editable = False
                })
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 2,
            .XY = New PointF(X:=2.5, Y:=-20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("A2", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.4, 4.2)),
            .Editable = False
        })

        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 3,
            .XY = New PointF(X:=-2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("15", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' ID 4 at (2.5, 15) labelled 16. Its offset of (1.5, -4) keeps the label on the same side
        ' as the point below it.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 4,
            .XY = New PointF(X:=2.5, Y:=15),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("16", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

        ' Final node of the module's last layout. After this call the object holds five more
        ' entries with IDs 1 to 5.
        obj.DrawNode.Add(New clsDrawNode With {
            .ID = 5,
            .XY = New PointF(X:=2.5, Y:=20),
            .StyleColor = New clsStyleColor().WithBlackTransparent,
            .StyleText = New clsStyleText().WithDrawNodeStyle2,
            .GL_Text = New clsGLText("18", .StyleColor, .StyleText,
                                      clsGLText.Enum_GL_TextPosition.Center_Middle, New PointF(1.5, -4)),
            .Editable = False
        })

    End Sub


End Module
