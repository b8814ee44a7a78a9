''' <summary>
''' Every routine here follows one pattern. It builds a new clsDrawID, gives it an offset from the
''' symbol, a placeholder name and black text styling, renders its text once, and then assigns it to
''' the object. No routine reads anything from obj, so each can run on a newly created symbol, and
''' each may be called any number of times. Every call yields a separate label object, and the
''' routines do not depend on one another.
''' </summary>
Module mdl_DataDrawID_Wiring

    '-----------------------
    'SYMBOLE zur Verdrahtung
    '-----------------------

    'Schaltschrankeinspeisung---------------------------------------------------------------
    Public Sub SetDrawID_Wiring_SupplySystemL(obj As clsObject)

        ' With obj is used only for the final assignment. If obj is Nothing, the whole label is
        ' still built and the NullReferenceException is raised at the .DrawID assignment, not at
        ' this line.
        With obj

            ' A new label is made on every call, so two symbols never share a clsDrawID through
            ' this module.
            Dim drawID As New clsDrawID
            ' For the supply family, X grows by 2.5 for each extra conductor. A symbol with n
            ' conductors gets -1.5 - 2.5 * (n - 1): L, N and PE are -1.5, LN is -4.0, LLL and LNPE
            ' are -6.5, LLLN and LLLPE are -9, and LLLNPE is -11.5. Y stays at -2.5 for the whole
            ' family, unlike the 0 used by most symbols in this module. If the spacing changes,
            ' keep the whole series in step.
            drawID.XY = New PointF(-1.5, -2.5)
            ' Name is the placeholder shown in the label text. It has to be set before GL_Text is
            ' built below.
            drawID.Name = "-E?"

            ' Colour and text style must be assigned before GL_Text, because their values are
            ' passed into the clsGLText constructor. Assigning a different style object afterwards
            ' does not reach the text built below. Nothing in this module keeps a style object
            ' between calls.
            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            ' Throughout this module a left-aligned style is paired with Right_Middle, and a
            ' centred style with Center_Bottom. Change both together, or the label will be
            ' anchored against its own alignment.
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            ' The text is built here, once, from Name, UserFunction and ProgFunction as they stand
            ' at this moment. UserFunction is never set anywhere in this module, and ProgFunction
            ' only for the signal lamps. For every other symbol both reach ToolText_BuildDrawID
            ' with whatever value clsDrawID has after construction. A later change to Name or to
            ' either function field does not reach this text unless GL_Text is built again.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            ' Every routine in this module sets HasProperties to True. A new symbol routine should
            ' do the same so that its label is handled like the others.
            drawID.HasProperties = True

            ' The label is handed to the object only as the last step, so obj never sees a label
            ' whose GL_Text is still unset. Moving this line up would expose a half-built label.
            ' The assignment replaces any label the object carried before, and nothing from the
            ' old one is kept or merged.
            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Single-conductor layout, identical to the L variant: X -1.5, Y -2.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemN(obj As clsObject)

        ' The N routine is built the same way as the L routine, step for step. Nothing inside the
        ' block reads from obj, so the result is the same whatever symbol is passed. The conductor
        ' type is expressed only by which of these routines a caller chooses.
        With obj

            Dim drawID As New clsDrawID
            ' N is a single conductor, so the supply formula gives -1.5 - 2.5 * (1 - 1) = -1.5.
            ' Keep this point equal to the L and PE points. If only one of the three is moved, the
            ' single-conductor supply labels stop lining up with each other.
            drawID.XY = New PointF(-1.5, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            ' Every supply routine gives its -E? label the same text inputs, style and anchor.
            ' Across the whole family only XY varies, so two supply labels can be told apart by
            ' their offset and not by anything passed into this constructor.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Single-conductor layout, identical to the L and N variants.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemPE(obj As clsObject)

        ' PE gets its own routine but no layout of its own. The label it assigns cannot be told
        ' apart from the one made for L or N.
        With obj

            Dim drawID As New clsDrawID
            ' PE counts as one conductor in the supply series, which gives X -1.5. Y -2.5 moves
            ' the label off the symbol's horizontal axis, whereas the switch, coil and protection
            ' labels further down use Y 0.
            drawID.XY = New PointF(-1.5, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            ' The supply family never uses the centred style of the terminals. All nine supply
            ' routines take the left-aligned style and the Right_Middle anchor.
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Two conductors: -1.5 - 2.5 = -4.0.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemLN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Two conductors means one step of 2.5 is subtracted: -1.5 - 2.5 = -4.0. PointF stores
            ' Single values, so writing -4.0 or -4 makes no difference to the stored coordinate.
            drawID.XY = New PointF(-4.0, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            ' Apart from XY, this line and its neighbours match the L routine exactly. A styling
            ' change made here alone would make the LN label the only supply label that looks
            ' different.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Three conductors: -1.5 - 2 * 2.5 = -6.5, the same offset as LLL.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemLNPE(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' L, N and PE count as three conductors, so this lands on -1.5 - 2 * 2.5 = -6.5, the
            ' same point as LLL. The formula depends only on how many conductors there are, not on
            ' which kinds they are.
            drawID.XY = New PointF(-6.5, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Three conductors, so X is -6.5, like LNPE.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemLLL(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Both LLL and LNPE sit five units beyond the single-conductor point (-1.5 - 5 =
            ' -6.5). Moving one without the other breaks the rule that equal conductor counts
            ' share an offset.
            drawID.XY = New PointF(-6.5, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Four conductors: -1.5 - 3 * 2.5 = -9.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemLLLN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' -9 is the n = 4 case: -6.5 - 2.5 = -9, written without a fraction. LLLN and LLLPE
            ' are the only supply routines at this value.
            drawID.XY = New PointF(-9, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Four conductors, so X is -9, like LLLN.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemLLLPE(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' This counts as four conductors, the same as LLLN, whichever of N or PE is the fourth
            ' one. Keep both routines at the same X.
            drawID.XY = New PointF(-9, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Five conductors: -1.5 - 4 * 2.5 = -11.5, the widest offset in the supply family.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SupplySystemLLLNPE(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Five conductors give -9 - 2.5 = -11.5, the most negative supply offset. By the same
            ' formula, a sixth conductor would give -1.5 - 2.5 * 5 = -14.
            drawID.XY = New PointF(-11.5, -2.5)
            drawID.Name = "-E?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            ' The label still uses the Right_Middle anchor like the narrower supply labels. Only
            ' its start point moves with the conductor count.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Transformatoren----------------------------------------------
    Public Sub SetDrawID_Wiring_EConvTrafoMono(obj As clsObject)

        ' The transformer routine is the only one in this module with -T?. Its -3.5 belongs to no
        ' series here, so it can be adjusted without touching any other routine.
        With obj

            Dim drawID As New clsDrawID
            ' The transformer label is level with the symbol (Y 0) at X -3.5 and is not part of
            ' the supply series.
            drawID.XY = New PointF(-3.5, 0)
            drawID.Name = "-T?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            ' This uses the left-aligned text with Right_Middle below, the same styling as the
            ' supply labels, although this label sits at Y 0 instead of -2.5.
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Klemmen------------------------------------------------------
    Public Sub SetDrawID_Wiring_PowerLineOutgoing1T(obj As clsObject)

        ' The outgoing terminal routines are the only ones here that place the label on the
        ' positive X side. Every other X in this module is zero or negative.
        With obj

            Dim drawID As New clsDrawID
            ' Outgoing terminal labels sit to the right of the symbol at X +5, and the incoming
            ' set mirrors them at X -5 with the same Y values. Y steps down with the terminal
            ' count: -1.2, -2.2, -3.7, -4.7, -6.2. The steps alternate between 1.0 and 1.5, so
            ' they cannot be derived from one spacing per terminal.
            drawID.XY = New PointF(5, -1.2)
            ' -X? is shared by the outgoing terminals, the incoming terminals and
            ' CoilMecInterlock. The placeholder therefore shows neither direction nor symbol kind;
            ' only XY separates these labels.
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            ' Centred text goes with Center_Bottom below, unlike the left-aligned labels in most
            ' of this module.
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            ' All eleven routines that take the centred style pass Center_Bottom here: the ten
            ' terminal routines and CoilMecInterlock. None of them uses Right_Middle.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Two terminals: Y -2.2, a step of 1.0 below the 1T label.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineOutgoing2T(obj As clsObject)

        ' Each terminal count has its own routine and its own Y literal. None is computed from
        ' another, so a change to the spacing must be typed into every routine that needs it.
        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(5, -2.2)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            ' The style and Center_Bottom anchor are the same as for 1T. Only the Y of the point
            ' differs.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Three terminals: Y -3.7, a step of 1.5 below 2T.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineOutgoing3T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The total drop from 1T is now 2.5 (1.0 + 1.5). The 3T label therefore sits 2.5 below
            ' the 1T label, while X stays at +5.
            drawID.XY = New PointF(5, -3.7)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Four terminals: Y -4.7, a step of 1.0 below 3T.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineOutgoing4T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The running total from 1T is 1.0 + 1.5 + 1.0 = 3.5, which gives -1.2 - 3.5 = -4.7.
            drawID.XY = New PointF(5, -4.7)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Five terminals: Y -6.2, a step of 1.5 below 4T.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineOutgoing5T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The running total from 1T is 1.0 + 1.5 + 1.0 + 1.5 = 5.0, which gives -1.2 - 5.0 =
            ' -6.2, the lowest terminal label in this module.
            drawID.XY = New PointF(5, -6.2)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' Mirror of the outgoing 1T routine, with only the sign of X changed. When the Y values
    ''' change, keep both sets in step.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineIncoming1T(obj As clsObject)

        ' The incoming and outgoing 1T labels share everything except the sign of X. Their points,
        ' (-5, -1.2) and (+5, -1.2), are 10 units apart in X at the same Y.
        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5, -1.2)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            ' The centred style is kept on this side as well, so mirroring changes the point and
            ' not the alignment. The anchor stays Center_Bottom for both directions.
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Mirror of the outgoing 2T routine: X -5, Y -2.2.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineIncoming2T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' With X -5 and Y -2.2, this label lies 10 units from the outgoing 2T label in X.
            ' Every terminal count has the same horizontal gap.
            drawID.XY = New PointF(-5, -2.2)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Mirror of the outgoing 3T routine: X -5, Y -3.7.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineIncoming3T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Y follows the outgoing 3T value, -2.2 - 1.5 = -3.7. The incoming routines carry no
            ' spacing rule of their own.
            drawID.XY = New PointF(-5, -3.7)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Mirror of the outgoing 4T routine: X -5, Y -4.7.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineIncoming4T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' -4.7 is the 4T value on both sides. If the outgoing literal changes, this one does
            ' not follow it.
            drawID.XY = New PointF(-5, -4.7)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Mirror of the outgoing 5T routine: X -5, Y -6.2.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PowerLineIncoming5T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' This is the lowest incoming terminal point and mirrors outgoing 5T at (+5, -6.2).
            drawID.XY = New PointF(-5, -6.2)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub


    'Steckverbinder------------------------------------------------
    Public Sub SetDrawID_Wiring_ConnectionEleOutlet(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The outlet uses the -XC? placeholder at X -3, the same offset as the single-pole
            ' switch.
            drawID.XY = New PointF(-3, 0)
            ' No other routine uses -XC?. Although it resembles the terminals' -X?, the outlet's
            ' layout follows the left-aligned switch and coil labels rather than the centred
            ' terminal labels.
            drawID.Name = "-XC?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Schalter-----------------------------------------------------
    Public Sub SetDrawID_Wiring_SwitchSPST(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Single-pole width is X -3. The two-contact variants below sit 2.5 further out at
            ' -5.5, the same per-pole step used by the contacts and disconnectors.
            drawID.XY = New PointF(-3, 0)
            ' -S? is the placeholder for every switch, limit switch, rotary switch and push button
            ' routine, so these labels differ only in XY.
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' DPST, SPDT and DPDT all use -5.5, so the contact count in the name does not decide the
    ''' offset on its own.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SwitchDPST(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' This is one pole step beyond SPST: -3 - 2.5 = -5.5. The same 2.5 step appears in the
            ' power contacts, disconnectors and miniature breakers.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This routine builds the SPDT label at -5.5, 2.5 further out than SPST at -3. Adding the
    ''' changeover throw moves the label by one full pole step.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SwitchSPDT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This routine builds the DPDT label at -5.5, no further out than DPST or SPDT. The extra
    ''' throw does not add another 2.5 step, as the series -3, -5.5, -8 might suggest.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SwitchDPDT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' This routine builds the normally-open limit switch label with -S?. The -3.5 below is also
    ''' the transformer's offset, but nothing ties the two values together.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SwitchLimitSPSTNO(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' NO and changeover limit switches use -3.5, half a unit wider than the plain
            ' single-pole switch.
            drawID.XY = New PointF(-3.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This routine builds the NC limit switch label. At -0.5 it is the closest left-aligned label
    ''' to the symbol in this module, a value shared only with AuxContactNC.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SwitchLimitSPSTNC(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The NC limit switch uses -0.5, far closer than the -3.5 of the NO and changeover
            ' limit switches. It is not the NO value shifted by a step, so do not copy offsets
            ' between these variants.
            drawID.XY = New PointF(-0.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Same offset as the NO limit switch (-3.5), not the -0.5 of the NC limit switch.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SwitchLimitSPDT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            ' This uses the left-aligned style with Right_Middle, as do the other two limit
            ' switches. The three limit switch labels differ only in X.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' This is the first of six rotary switch routines, and each of them assigns a label identical
    ''' to this one. The label alone cannot show which rotary symbol it belongs to.
    ''' </summary>
    Public Sub SetDrawID_Wiring_RotarySwitch0I(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Every rotary switch variant uses -6.5, whatever the position count in its name.
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The 0III variant gets the same -6.5 as 0I. Moving this label alone would make it the only
    ''' rotary switch not at -6.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_RotarySwitch0III(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The 0IIIIII variant also stays at -6.5. X is a fixed literal and is not counted from the
    ''' name.
    ''' </summary>
    Public Sub SetDrawID_Wiring_RotarySwitch0IIIIII(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' Same -6.5 as the other rotary switches.
    ''' </summary>
    Public Sub SetDrawID_Wiring_RotarySwitchIII(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' Same -6.5 as the other rotary switches, including the maintained variant below.
    ''' </summary>
    Public Sub SetDrawID_Wiring_RotarySwitchI0II(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The Maintained suffix changes nothing in the label. The text inputs, style and point are
    ''' those of I0II.
    ''' </summary>
    Public Sub SetDrawID_Wiring_RotarySwitchI0IIMaintained(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' This routine builds the NO push button label at -5.5, one pole step beyond SPST. A push
    ''' button and a DPST switch therefore place their labels at the same X.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PushButtonNO(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Plain NO and NC push buttons use -5.5.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The NC push button keeps the NO button's -5.5. Elsewhere in this module the NC limit switch
    ''' and the NC auxiliary contact move in to -0.5, so that NC rule does not carry over to the
    ''' push buttons.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PushButtonNC(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This is the only routine at -7.5 in this module. -7.5 cannot be reached from -3 in steps of
    ''' 2.5, since that series runs -5.5, -8, so the value stands on its own.
    ''' </summary>
    Public Sub SetDrawID_Wiring_PushButtonNCMushroomTwistLatch(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The mushroom twist-latch button sits 2.0 further out than the plain buttons, at
            ' -7.5.
            drawID.XY = New PointF(-7.5, 0)
            drawID.Name = "-S?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Schütz-------------------------------------------------------
    Public Sub SetDrawID_Wiring_CoilStandard(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Standard coil: X -3 with -K?. The latched coils below use -KL? at -5.5, and the
            ' timer coils use -KT? at -5.5.
            drawID.XY = New PointF(-3, 0)
            ' The NO, NC and changeover auxiliary contacts and all three power contacts also use
            ' -K?. Their labels start from the same placeholder text as this coil's.
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The mechanical and both magnetic latched coils share -KL? and X -5.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_CoilLatchedMechanical(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' -5.5 is -3 - 2.5, one step beyond the standard coil. The latched coils use the same
            ' step size as the pole series.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KL?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This routine produces a label equal in every field it sets to the mechanical latched coil's
    ''' label. The variant number in the name does not reach the label.
    ''' </summary>
    Public Sub SetDrawID_Wiring_CoilLatchedMagnetic1(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KL?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' Variant 2 is handled exactly like variant 1. Only these three latched coil routines use -KL?
    ''' at -5.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_CoilLatchedMagnetic2(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KL?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Zeitrelais---------------------------------------------------
    Public Sub SetDrawID_Wiring_CoilOnDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' All four timer coils share -KT? and X -5.5; only the symbol itself differs.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The off-delay coil label is the same as the on-delay coil's. On-delay and off-delay are told
    ''' apart by X only among the contacts: -5.5 for on-delay, and -6.5 for off-delay and
    ''' on/off-delay.
    ''' </summary>
    Public Sub SetDrawID_Wiring_CoilOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The on/off-delay coil stays at -5.5 with the other coils, even though the on/off-delay
    ''' contacts use -6.5. A coil and a contact of the same timer type do not share an X here.
    ''' </summary>
    Public Sub SetDrawID_Wiring_CoilOnOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This is the last of the four -KT? coils at -5.5. -KT? also appears on all nine timed
    ''' auxiliary contacts further down.
    ''' </summary>
    Public Sub SetDrawID_Wiring_CoilIntermittent(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Relais-------------------------------------------------------
    Public Sub SetDrawID_Wiring_CoilMecInterlock(obj As clsObject)

        With obj

            ' This routine uses the centred layout of the terminals (centre style with
            ' Center_Bottom) and the -X? placeholder rather than the left-aligned -K? layout of
            ' the other relay symbols. The label is placed on the symbol's vertical axis at (0,
            ' -1).
            Dim drawID As New clsDrawID
            ' Compared with the 1T terminals at (±5, -1.2), this point is 5 units in from either
            ' side and its Y is 0.2 greater. The label therefore sits between the points the
            ' incoming and outgoing terminal labels use.
            drawID.XY = New PointF(0, -1)
            drawID.Name = "-X?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    ''' <summary>
    ''' This routine builds the NO auxiliary contact label with -K? at -3, the standard coil's
    ''' point. The coil and its NO contact labels share both placeholder and offset.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactNO(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Auxiliary contacts reuse the -K? placeholder of the standard coil. NO and changeover
            ' contacts sit at -3.
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The NC auxiliary contact is the only -K? routine whose X is not in the pole series -3, -5.5,
    ''' -8, -10.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactNC(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The NC auxiliary contact sits at -0.5, the same offset as the NC limit switch, not
            ' the -3 of the NO contact.
            drawID.XY = New PointF(-0.5, 0)
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The changeover contact keeps the NO value of -3 rather than NC's -0.5. The limit switches
    ''' split the same way: the changeover and NO limit switches use -3.5, and NC uses -0.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactChangeover(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_AuxContactNOOnDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' On-delay contacts use -KT? at -5.5, matching the timer coils.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The NC on-delay contact is at -5.5, the same as NO on-delay. The plain NC contact moves to
    ''' -0.5, but the timed NC contacts do not follow that rule.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactNCOnDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The changeover on-delay contact uses -5.5 like the other two on-delay contacts. Within a
    ''' timing group, the contact kind does not change the offset.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactChangeoverOnDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_AuxContactNOOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Off-delay contacts sit one unit further out than on-delay ones, at -6.5.
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' NC off-delay is at -6.5, equal to NO off-delay. Within each timing group the offset depends
    ''' only on the group: -5.5 or -6.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactNCOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This is the third off-delay contact. -6.5 = -5.5 - 1.0, one unit beyond the on-delay group
    ''' and not a 2.5 pole step.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactChangeoverOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_AuxContactNOOnOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' On/off-delay contacts use the off-delay offset of -6.5.
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The on/off-delay group repeats the off-delay group exactly, so all six contacts in those two
    ''' groups sit at -6.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactNCOnOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This is the last of the nine timed contacts. Three of the nine sit at -5.5 and six at -6.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactChangeoverOnOffDelay(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-6.5, 0)
            drawID.Name = "-KT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Motorrelaiskontakt-------------------------------------------
    Public Sub SetDrawID_Wiring_AuxContactNOThermal(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Thermal relay contacts use -FT?, the same placeholder as ProtectionThermalRelay3P,
            ' at X -3 for both NO and NC.
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-FT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' The NC thermal contact stays at the NO thermal value of -3. Unlike the plain NC auxiliary
    ''' contact, it is not moved in to -0.5.
    ''' </summary>
    Public Sub SetDrawID_Wiring_AuxContactNCThermal(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-FT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Leistungsschütz-----------------------------------------------

    Public Sub SetDrawID_Wiring_PowerContact2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Power contacts follow -3 - 2.5 * (poles - 1): 2P is -5.5, 3P is -8 and 4P is -10.5.
            drawID.XY = New PointF(-5.5, 0)
            ' Power contacts use the coil placeholder -K?. A 2P power contact label therefore
            ' starts from the same placeholder as a standard coil, but sits one pole step further
            ' out.
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_PowerContact3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Three poles: -3 - 2 * 2.5 = -8.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_PowerContact4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Four poles: -3 - 3 * 2.5 = -10.5.
            drawID.XY = New PointF(-10.5, 0)
            ' At -10.5 the 4P power contact shares its X with eight -Q? routines, though its
            ' placeholder is -K? rather than -Q?.
            drawID.Name = "-K?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Leitungsschutz-----------------------------------------------
    Public Sub SetDrawID_Wiring_ManualSwitchDisc1P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Disconnectors use the same per-pole series as the power contacts: 1P -3, 2P -5.5, 3P
            ' -8, 4P -10.5.
            drawID.XY = New PointF(-3, 0)
            ' -Q? is used by every disconnector, load breaker, fused disconnector, fused load
            ' breaker, residual current breaker and miniature breaker routine. Within this block
            ' only XY separates the labels.
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDisc2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 2P: -3 - 2.5 = -5.5, one step beyond 1P.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDisc3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 3P: -3 - 2 * 2.5 = -8, the same value as the 3P power contact and both motors.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDisc4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 4P: -3 - 3 * 2.5 = -10.5, the widest plain disconnector offset.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDisc1PNT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Routines ending in NT take the offset of one more pole, so 1PNT matches 2P at -5.5.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDisc3PNT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 3PNT matches 4P at -10.5 under the same one-more-pole rule.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDiscLoadBreaker1P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Load-breaker disconnectors repeat the plain disconnector series exactly, NT variants
            ' included.
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscLoadBreaker2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 2P load breaker is at -5.5, as is the plain 2P disconnector.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscLoadBreaker3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 3P load breaker is at -8. This value appears in four separate -Q? routines, so a
            ' change to the 3P spacing has to be made in each.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscLoadBreaker4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 4P load breaker is at -10.5. Eight -Q? routines use this value, counting the NT,
            ' 3PN and 4P variants.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDiscLoadBreaker1PNT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' As with the plain disconnector, 1PNT uses the 2P offset.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscLoadBreaker3PNT(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 3PNT takes four poles' worth of offset: -3 - 3 * 2.5 = -10.5.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuse1P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Fused disconnectors follow the same series. The routines ending in N take the offset
            ' of one more pole: 1PN equals 2P at -5.5, and 3PN equals 4P at -10.5.
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuse1PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 1PN counts as two poles: -3 - 2.5 = -5.5.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuse2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 2P is at -5.5, so a fused 2P label and a fused 1PN label cannot be told apart by
            ' position.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuse3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 3P: -3 - 2 * 2.5 = -8.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuse3PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 3PN uses the 4P offset of -10.5.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuse4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 4P is at -10.5, equal to 3PN.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker1P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Fused load breakers repeat the fused disconnector series, N variants included.
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker1PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' On the fused load breaker, 1PN counts as two poles: -3 - 2.5 = -5.5, which matches
            ' 2P below.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 2P fused load breaker is at -5.5, the same as 1PN above and the plain 2P
            ' disconnector.
            drawID.XY = New PointF(-5.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 3P fused load breaker is at -8 = -3 - 2 * 2.5.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker3PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 3PN uses the 4P offset of -10.5.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ManualSwitchDiscFuseLoadBreaker4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 4P fused load breaker is at -3 - 3 * 2.5 = -10.5, matching 3PN.
            drawID.XY = New PointF(-10.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ResidualCurrentCircuitBreaker2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Residual current breakers follow the miniature breaker series, not the disconnector
            ' series: 2P is -8.5 and 4P is -13.5.
            drawID.XY = New PointF(-8.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ResidualCurrentCircuitBreaker4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 4P residual current breaker is at -6 - 3 * 2.5 = -13.5. This is the most
            ' negative X in this module, shared with miniature breakers 3PN and 4P.
            drawID.XY = New PointF(-13.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_MiniatureCircuitBreaker1P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Miniature breakers start wider: X = -6 - 2.5 * (poles - 1), so 1P is -6, 2P -8.5, 3P
            ' -11 and 4P -13.5. The N variants take the next pole's value.
            drawID.XY = New PointF(-6, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_MiniatureCircuitBreaker1PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 1PN uses the 2P value of -8.5.
            drawID.XY = New PointF(-8.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_MiniatureCircuitBreaker2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 2P: -6 - 2.5 = -8.5, also the value of 1PN and of the 2P residual current
            ' breaker.
            drawID.XY = New PointF(-8.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_MiniatureCircuitBreaker3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 3P: -6 - 2 * 2.5 = -11. No other routine uses -11.
            drawID.XY = New PointF(-11, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_MiniatureCircuitBreaker3PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 3PN uses the 4P value of -13.5.
            drawID.XY = New PointF(-13.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_MiniatureCircuitBreaker4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' For 4P: -6 - 3 * 2.5 = -13.5.
            drawID.XY = New PointF(-13.5, 0)
            drawID.Name = "-Q?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ProtectionFuse1P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Fuse offsets do not follow an even step: 1P is -1.75, 1PN and 2P are -4.35, 3P is
            ' -6.75, and 3PN and 4P are -9.35. The gaps are 2.6, 2.4 and 2.6, so take each value
            ' from its own routine rather than from a per-pole formula.
            drawID.XY = New PointF(-1.75, 0)
            drawID.Name = "-F?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ProtectionFuse1PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 1PN and 2P share -4.35, 2.6 beyond 1P.
            drawID.XY = New PointF(-4.35, 0)
            ' Only the fuse routines use -F?; the thermal relay and thermal contacts use -FT?.
            drawID.Name = "-F?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ProtectionFuse2P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 2P shares -4.35 with 1PN. PointF stores Single, so -4.35 is held as the nearest
            ' Single value. After widening, it will not equal a Double -4.35.
            drawID.XY = New PointF(-4.35, 0)
            drawID.Name = "-F?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ProtectionFuse3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' -6.75 is only 2.4 beyond 2P. ProtectionThermalRelay3P uses the same value.
            drawID.XY = New PointF(-6.75, 0)
            drawID.Name = "-F?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ProtectionFuse3PN(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 3PN and 4P share -9.35, 2.6 beyond 3P.
            drawID.XY = New PointF(-9.35, 0)
            drawID.Name = "-F?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ProtectionFuse4P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' 4P shares -9.35 with 3PN. Like -4.35, it has no exact Single form, while -1.75 and
            ' -6.75 are exact binary fractions.
            drawID.XY = New PointF(-9.35, 0)
            drawID.Name = "-F?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    Public Sub SetDrawID_Wiring_ProtectionThermalRelay3P(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The same -6.75 as ProtectionFuse3P, with the -FT? placeholder of the thermal
            ' contacts.
            drawID.XY = New PointF(-6.75, 0)
            drawID.Name = "-FT?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Motoren------------------------------------------------------
    Public Sub SetDrawID_Wiring_ActuatorMAT3T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Both motor variants use -M? at -8, the three-pole offset of the contact series,
            ' whatever the terminal count in the name.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-M?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_ActuatorMAT6T(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' The 6T motor produces the same label as 3T, so the two motor variants cannot be told
            ' apart by their labels.
            drawID.XY = New PointF(-8, 0)
            drawID.Name = "-M?"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub

    'Lampe--------------------------------------------------------
    Public Sub SetDrawID_Wiring_SignalingLampRed(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            ' Lamps use -3, the standard coil offset, with -H?, which no other kind of routine
            ' uses.
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-H?"
            ' ProgFunction holds the two-letter colour code and must be set before GL_Text is
            ' built below, because the text is taken from the field values at that moment. If it
            ' were set after that line, the code would be stored on the label but left out of the
            ' text already built.
            drawID.ProgFunction = "RD"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            ' All five lamp routines pass the same -H? name and point into this call. The value
            ' set in ProgFunction is the only input that differs between their texts.
            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_SignalingLampYellow(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-H?"
            ' Same as the red lamp except for the colour code.
            drawID.ProgFunction = "YE"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_SignalingLampGreen(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-H?"
            ' Same as the red lamp except for the colour code.
            drawID.ProgFunction = "GN"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    Public Sub SetDrawID_Wiring_SignalingLampBlue(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-H?"
            ' Same as the red lamp except for the colour code.
            drawID.ProgFunction = "BU"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            .DrawID = drawID

        End With


    End Sub
    ''' <summary>
    ''' This is the last of five lamp routines. The codes RD, YE, GN, BU and WH are the only
    ''' ProgFunction values assigned anywhere in this module.
    ''' </summary>
    Public Sub SetDrawID_Wiring_SignalingLampWhite(obj As clsObject)

        With obj

            Dim drawID As New clsDrawID
            drawID.XY = New PointF(-3, 0)
            drawID.Name = "-H?"
            ' Same as the red lamp except for the colour code.
            drawID.ProgFunction = "WH"

            drawID.StyleColor = New clsStyleColor().WithBlackTransparent
            drawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            drawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(drawID.Name, drawID.UserFunction, drawID.ProgFunction), drawID.StyleColor, drawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
            drawID.HasProperties = True

            ' As in every routine above, obj receives the label only here. The code string set
            ' earlier stays with the label in its ProgFunction field.
            .DrawID = drawID

        End With


    End Sub

End Module
