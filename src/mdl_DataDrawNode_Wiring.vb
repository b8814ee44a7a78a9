' Builds the connection points of wiring symbols. Each public Sub takes a clsObject and appends a
' fixed set of clsDrawNode entries to its DrawNode collection, one per terminal. Every node gets a
' sequential ID starting at 1, a position relative to the symbol origin, new color and text style
' objects, and a clsGLText label built from those styles. The supply-system Subs place terminals
' in a horizontal row at a pitch of 5 units, lock them against editing, and tag each with a
' conductor type and value. The outgoing and incoming power line Subs stack terminals vertically
' at a pitch of 2.5, and the monophase converter puts four terminals on the corners of a
' rectangle. No Sub clears the collection first, so calling one twice on the same object leaves
' two nodes for each ID.
Imports System.Drawing

Partial Module mdl_DataDrawNode_Wiring

#Region "Power Supply Systems"

    ''' <summary>
    ''' Single-terminal supply symbol: one node at the origin labelled "L". Its type is L1 even
    ''' though its label is plain L, so code that reads PowerSourceType sees this node exactly like
    ''' the L1 node of the three-phase symbols.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemL(obj As clsObject)
        ' Every .Add inside this With block appends to obj.DrawNode. That collection must not be
        ' Nothing, or the first Add throws.
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            ' IDs restart at 1 in every Sub, so they are unique only within one object's node
            ' list, not across symbols.
            dn.ID = 1
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            ' The label is built from dn.StyleColor and dn.StyleText, so both must be set before
            ' this line; moving it up would pass the label whatever those properties hold on a
            ' fresh node. Every supply terminal uses Center_Bottom with the same (0, -4.5) offset,
            ' so all labels of a symbol sit in one row at the same distance from their nodes.
            dn.GL_Text = New clsGLText("L", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            ' Every supply-system and converter terminal sets Editable to False; the power line
            ' terminals further down leave it unassigned.
            dn.Editable = False
            ' The type and value encode the conductor role: each line conductor (L, L1, L2, L3)
            ' gets 230, while N and PE get 0.
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Single neutral terminal, with the same position and label placement as the L symbol, but
    ''' type N and value 0.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemN(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("N", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.N
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Single protective earth terminal, with the same geometry as the L and N symbols, type PE and
    ''' value 0.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemPE(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("PE", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.PE
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Two terminals, L then N, 5 units apart and centred on the origin. Across the supply family,
    ''' the k-th of n terminals (1-based) sits at x = (k - (n + 1) / 2) * 5, so IDs rise from left
    ''' to right in order of increasing x.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemLN(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            ' With n = 2 and k = 1: (1 - 1.5) * 5 = -2.5. The N node mirrors it at +2.5.
            dn.XY = New PointF(-2.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)

            ' A new instance is created before any field is set, so the assignments below build a
            ' second node instead of changing the one already passed to Add.
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("N", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.N
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Three terminals ordered L, N, PE with increasing x at -5, 0 and 5. The middle conductor, N,
    ''' lands on the origin.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemLNPE(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 3: (1 - 2) * 5 = -5.
            dn.XY = New PointF(-5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("N", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.N
            dn.PowerSourceValue = 0
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(5, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("PE", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.PE
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Three phase terminals L1, L2 and L3 at x = -5, 0 and 5. Each has its own phase type and
    ''' value 230, and there is no N or PE terminal.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemLLL(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            ' Same x values as the LNPE symbol, so the three-terminal supply symbols share one
            ' footprint.
            dn.XY = New PointF(-5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L2
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(5, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L3
            dn.PowerSourceValue = 230
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Four terminals L1, L2, L3, N. With an even count, the origin falls between the second and
    ''' third terminals instead of on a node.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemLLLN(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 4: (1 - 2.5) * 5 = -7.5. For k = 3 the formula gives (3 - 2.5) * 5 =
            ' 2.5.
            dn.XY = New PointF(-7.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(-2.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L2
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(2.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L3
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 4
            ' N is the last and rightmost terminal, with ID 4 at x = 7.5 and value 0.
            dn.XY = New PointF(7.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("N", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.N
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub

    ''' <summary>
    ''' Same geometry and phase nodes as the LLLN symbol, but the fourth terminal is PE instead of
    ''' N. ID 4 therefore means N in one symbol and PE in the other.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemLLLPE(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(-7.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(-2.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L2
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(2.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L3
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(7.5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("PE", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.PE
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Five terminals L1, L2, L3, N, PE spanning x = -10 to 10 at a pitch of 5. This is the widest
    ''' supply symbol here.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_SupplySystemLLLNPE(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode
            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 5: (1 - 3) * 5 = -10.
            dn.XY = New PointF(-10F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L1
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(-5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L2
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 3
            ' The middle terminal, L3, sits exactly on the origin. In the four-terminal symbols
            ' the origin lies between L2 and L3 instead.
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("L3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.L3
            dn.PowerSourceValue = 230
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(5F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("N", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.N
            dn.PowerSourceValue = 0
            .Add(dn)
            dn = New clsDrawNode
            dn.ID = 5
            dn.XY = New PointF(10F, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("PE", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom, New PointF(0, -4.5F))
            dn.Editable = False
            dn.PowerSourceType = Enum_DrawNode_PowerType.PE
            dn.PowerSourceValue = 0
            .Add(dn)
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Four terminals on the corners of a 5 by 7.5 rectangle: IDs 1 and 2 at y = -3.5, IDs 3 and 4
    ''' at y = 4, and each pair at x = -2.5 and 2.5. PowerSourceType and PowerSourceValue are never
    ''' assigned, so these nodes keep the clsDrawNode defaults.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_EConvTrafoMono(obj As clsObject)
        '   ---------------------------------
        '       Monophasischer Wandler 
        '   ---------------------------------
        '       1                2
        '       o                o
        '
        '
        '
        '       o                o
        '       3                4
        '   ---------------------------------
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            ' The sketch above puts 1 and 2 in the upper row, and the code gives them the smaller
            ' y value (-3.5 against 4).
            dn.XY = New PointF(-2.5F, -3.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            ' The upper terminals anchor their labels at Left_Top with no offset argument. The
            ' lower terminals use Left_Bottom with an explicit (0, 0.2) offset.
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            dn.Editable = False
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(2.5F, -3.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
            dn.Editable = False
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 3
            ' The lower row is 7.5 units below the upper one (4 - (-3.5)), so the rectangle is
            ' centred at y = 0.25, not at the origin.
            dn.XY = New PointF(-2.5F, 4)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            ' The 0.2 offset shifts only the lower labels, in +y. Changing it does not move the
            ' upper labels.
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom, New PointF(0, 0.2F))
            dn.Editable = False
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(2.5F, 4)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("4", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom, New PointF(0, 0.2F))
            dn.Editable = False
            .Add(dn)
        End With
    End Sub

#Region "PowerLineOutgoing"

    ''' <summary>
    ''' Single outgoing line terminal at the origin with its label anchored Left_Bottom. The
    ''' outgoing and incoming line Subs set neither Editable nor PowerSourceType or
    ''' PowerSourceValue, so those keep their clsDrawNode defaults.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineOutgoing1T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Two terminals on the vertical line x = 0, 2.5 apart. In this family, the k-th of n terminals
    ''' sits at y = (k - (n + 1) / 2) * 2.5, plus 0.25 when n is even. Odd counts are centred on 0,
    ''' and even counts are shifted down by a quarter unit.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineOutgoing2T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 2: (1 - 1.5) * 2.5 + 0.25 = -1. For k = 2 the formula gives 1.5.
            dn.XY = New PointF(0, -1)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 1.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

        End With
    End Sub
    ''' <summary>
    ''' Odd count, so the middle terminal, ID 2, sits on the origin, with the others 2.5 above and
    ''' below.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineOutgoing3T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 3: (1 - 2) * 2.5 = -2.5, with no shift because n is odd.
            dn.XY = New PointF(0, -2.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 2.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

        End With
    End Sub
    ''' <summary>
    ''' Four terminals at y = -3.5, -1, 1.5 and 4. The outer two match the converter's upper and
    ''' lower rows exactly.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineOutgoing4T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 4: (1 - 2.5) * 2.5 + 0.25 = -3.5. For k = 4 the formula gives (4 - 2.5)
            ' * 2.5 + 0.25 = 4.
            dn.XY = New PointF(0, -3.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            ' The inner pair, -1 and 1.5, repeats the positions of the two-terminal symbol, so
            ' those terminals keep the same height when switching between the 2T and 4T symbols.
            dn.XY = New PointF(0, -1)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 3
            dn.XY = New PointF(0, 1.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(0, 4)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("4", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

        End With
    End Sub
    ''' <summary>
    ''' Five terminals from y = -5 to 5 in steps of 2.5, centred on the origin because the count is
    ''' odd.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineOutgoing5T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, -5)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            dn.XY = New PointF(0, -2.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 3
            ' ID 3 is the middle terminal and sits on the origin.
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("3", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 4
            dn.XY = New PointF(0, 2.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("4", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 5
            ' Outermost terminal: (5 - 3) * 2.5 = 5.
            dn.XY = New PointF(0, 5)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("5", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Left_Bottom)
            .Add(dn)

        End With
    End Sub
#End Region

#Region "PowerLineIncoming"

    ''' <summary>
    ''' Same single-terminal geometry as the outgoing 1T symbol. Only the label anchor differs:
    ''' Right_Bottom here, Left_Bottom for outgoing.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineIncoming1T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            dn.XY = New PointF(0, 0)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            ' Right_Bottom puts the number on the opposite side from the outgoing symbol's
            ' Left_Bottom label, while the node position is unchanged.
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .Add(dn)
        End With
    End Sub
    ''' <summary>
    ''' Two incoming terminals at the same y values as the outgoing 2T symbol (-1 and 1.5), so the
    ''' two symbols share terminal heights. Their labels use Right_Bottom.
    ''' </summary>
    Public Sub SetDrawNode_Wiring_PowerLineIncoming2T(obj As clsObject)
        With obj.DrawNode
            Dim dn As clsDrawNode

            dn = New clsDrawNode
            dn.ID = 1
            ' k = 1 of n = 2: (1 - 1.5) * 2.5 + 0.25 = -1, the same even-count shift as the
            ' outgoing family.
            dn.XY = New PointF(0, -1)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("1", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .Add(dn)

            dn = New clsDrawNode
            dn.ID = 2
            ' The second terminal sits 2.5 units from the first in +y, matching the outgoing
            ' two-terminal spacing.
            dn.XY = New PointF(0, 1.5F)
            dn.StyleColor = New clsStyleColor().WithBlackTransparent()
            dn.StyleText = New clsStyleText().WithDrawNodeStyle1()
            dn.GL_Text = New clsGLText("2", dn.StyleColor, dn.StyleText, clsGLText.Enum_GL_TextPosition.Right_Bottom)
            .Add(dn)

        End With
    End Sub

#End Region

End Module
