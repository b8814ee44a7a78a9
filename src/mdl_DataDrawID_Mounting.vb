''' <summary>
''' Attaches a newly built label descriptor to a drawing object, with one public Sub for each kind
''' of mounting symbol. Every Sub follows the same order. It creates a clsDrawID and sets its XY
''' offset, a Name made of a letter prefix followed by "?", and an optional ProgFunction caption. It
''' then sets a color style and a text style, builds GL_Text from those values, sets HasProperties,
''' and stores the result in the object's DrawID. Nothing is shared between calls, because each call
''' makes its own clsDrawID and style instances. The symbols differ only in offset, prefix, caption,
''' color, text style and text anchor.
''' </summary>
Module mdl_DataDrawID_Mounting
#Region "Energy Met."
    ''' <summary>
    ''' Replaces whatever DrawID obj held with a new label. The label is offset 10 units along +Y
    ''' and uses white-transparent colors, the centered text style and a Center_Middle anchor. The
    ''' lines below are commented once here because every later Sub repeats the same sequence with
    ''' different values.
    ''' </summary>
    Public Sub SetDrawID_Mounting_EnergyMetLN(ByVal obj As clsObject)
        ' The With block is used only for the final .DrawID assignment. If obj is Nothing, the
        ' label is still built in full, and the NullReferenceException comes at that last
        ' assignment.
        With obj
            ' A new clsDrawID is made on each call, so this Sub never gives two objects the same
            ' label instance. Editing one object's label later therefore cannot reach another
            ' object's label.
            Dim DrawID As New clsDrawID
            ' X is 0, so there is no sideways shift. Only Y moves the label, by +10 from the
            ' symbol origin.
            DrawID.XY = New PointF(0, 10)
            ' The concatenation gives the literal "-EM?". The prefix and the "?" are separate
            ' literals, so changing the prefix means editing only the first string.
            DrawID.Name = "-EM" & "?"
            ' A fresh clsStyleColor is created, and the value returned by the chained
            ' WithWhiteTransparent call is stored. This label's color style is therefore its own
            ' object and is not shared with other labels built in this module.
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            ' The centered DrawID text style is likewise built on a new clsStyleText for each
            ' call.
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            ' GL_Text has to be built after Name, ProgFunction and both styles are set, because
            ' the constructor receives their current values. ToolText_BuildDrawID runs once here.
            ' Changing Name, UserFunction or ProgFunction after this line would not change the
            ' text already handed to clsGLText unless GL_Text were rebuilt. UserFunction is never
            ' assigned in this module, so it carries whatever value a new clsDrawID starts with.
            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            ' Every Sub in this module sets HasProperties to True.
            DrawID.HasProperties = True
            ' Storing into obj.DrawID is the only change made to obj, and it comes last. The
            ' object therefore never holds a half-built label.
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Builds exactly the same label as the LN variant above: offset (0, 10), name "-EM?",
    ''' white-transparent colors and a Center_Middle anchor. Giving this symbol a different label
    ''' means editing the values in this Sub only.
    ''' </summary>
    Public Sub SetDrawID_Mounting_EnergyMetLLLN(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 10)
            DrawID.Name = "-EM" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Grounding"
    ''' <summary>
    ''' Grounding labels use black-transparent colors and sit below the symbol origin. The cross
    ''' variant uses prefix "-XE" and a Y offset of -9.
    ''' </summary>
    Public Sub SetDrawID_Mounting_GroundingCross(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            ' -9 places this label 21 units closer to the origin than the RCColumn label, which
            ' uses -30.
            DrawID.XY = New PointF(0, -9)
            DrawID.Name = "-XE" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same prefix, colors and anchor as GroundingCross. The only difference is the much larger
    ''' offset of (0, -30).
    ''' </summary>
    Public Sub SetDrawID_Mounting_GroundingRCColumn(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -30)
            DrawID.Name = "-XE" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Terminal labels use prefix "-XG" at (0, -5). The 5 and 10 variants build identical labels,
    ''' so the number in the method name does not change anything this code sets.
    ''' </summary>
    Public Sub SetDrawID_Mounting_GroundingTerminal5(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            ' "-XG" differs from the "-XE" prefix used by the cross and column grounding labels
            ' above.
            DrawID.Name = "-XG" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Every value matches GroundingTerminal5. A distinct offset or prefix for this variant would
    ''' have to be introduced here.
    ''' </summary>
    Public Sub SetDrawID_Mounting_GroundingTerminal10(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-XG" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Power Line"
    ''' <summary>
    ''' Power-line labels move down 2.5 units for each step of the number in the method name, so Y =
    ''' -2.5 × n. 1T gives -2.5, 2T gives -5, 3T gives -7.5, 4T gives -10 and 5T gives -12.5.
    ''' Incoming and Outgoing Subs with the same n produce identical labels.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineOutgoing1T(ByVal obj As clsObject)
        With obj
                Dim DrawID As New clsDrawID
            ' For n = 1, Y = -2.5 × 1 = -2.5. The value is stored as Single in the PointF, and
            ' every half-step value in this region is exactly representable, so nothing is
            ' rounded.
            DrawID.XY = New PointF(0, -2.5)
            ' All power-line labels share the "-X" prefix, whatever their terminal count or
            ' direction.
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            ' Power-line labels are the only ones in this module anchored with Center_Bottom.
            ' Every other region uses Center_Middle or Right_Middle.
            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Two-terminal outgoing label: n = 2, so Y = -2.5 × 2 = -5. Everything else matches the 1T
    ''' variant.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineOutgoing2T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            ' -5 is 2.5 units further along -Y than the 1T offset of -2.5.
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Three-terminal outgoing label: n = 3 gives Y = -7.5. The prefix and the Center_Bottom anchor
    ''' stay the same.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineOutgoing3T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Four-terminal outgoing label: n = 4 gives Y = -10.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineOutgoing4T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -10)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Five-terminal outgoing label: n = 5 gives Y = -12.5. A further step in the same pattern
    ''' would use -2.5 × 6 = -15.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineOutgoing5T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -12.5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Matches SetDrawID_Mounting_PowerLineOutgoing1T exactly, including the -2.5 offset, the "-X"
    ''' prefix and the Center_Bottom anchor. Changing one direction's label does not affect the
    ''' other.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineIncoming1T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            ' n = 1, so Y = -2.5, the same offset as the outgoing 1T label.
            DrawID.XY = New PointF(0, -2.5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Incoming two-terminal label: n = 2 gives Y = -5, the same as the outgoing 2T label.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineIncoming2T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Incoming three-terminal label: n = 3 gives Y = -7.5.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineIncoming3T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Incoming four-terminal label: n = 4 gives Y = -10.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineIncoming4T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -10)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Incoming five-terminal label: n = 5 gives Y = -12.5. This is the furthest offset in the
    ''' power-line region.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PowerLineIncoming5T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -12.5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Wall Devices"
    ''' <summary>
    ''' Wall-device switch labels sit at the symbol origin (0, 0) and use white-transparent colors.
    ''' Unlike most regions, they also set a ProgFunction caption, which ToolText_BuildDrawID
    ''' receives together with the name.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevSPST(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            ' ProgFunction must be set before GL_Text is built. If it were assigned after the
            ' GL_Text line, the caption would be missing from the built text.
            DrawID.ProgFunction = "SPST Switch"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same as the SPST label except for its single-line caption.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevDPST(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "DPST Switch"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same origin, prefix and colors as the other wall switches, with a two-part caption.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevSPDT(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            ' Environment.NewLine puts a line break between the two parts of the caption. The
            ' break sequence is the one for the platform the program runs on, so the stored string
            ' differs in length between platforms.
            DrawID.ProgFunction = "SPDT Switch" & Environment.NewLine & "Changeover"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Another two-part caption. It is built the same way as the SPDT one, with Environment.NewLine
    ''' between the parts.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevDPDT(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "DPDT Switch" & Environment.NewLine & "Intermediate"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Push-button wall label: origin offset, white-transparent colors, single-line caption.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevPushButton(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "Push Button"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Two-part caption, with Environment.NewLine separating the first and second lines.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevPushButtonInterlocked(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "Interlocked D." & Environment.NewLine & "Push Button"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' The Front variants of the wall devices keep the (0, 0) offset and the "-S" prefix but switch
    ''' to black-transparent colors.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevFrontSwitch(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "Switch"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Every value, caption included, matches WallDevFrontSwitch, so the two Subs produce the same
    ''' label.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevFrontSwitchIO(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "Switch"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Black-transparent counterpart of WallDevPushButton, with the same caption and anchor.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevFrontPushButton(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "Push Button"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Differs from WallDevPushButtonInterlocked only in using black-transparent instead of
    ''' white-transparent colors. The two-line caption is built the same way.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevFrontPushButtonInterlocked(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-S" & "?"
            DrawID.ProgFunction = "Interlocked D." & Environment.NewLine & "Push Button"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Wall Socket / Plug"
    ''' <summary>
    ''' Socket labels use prefix "-XC". This one is raised to (0, 5) and carries a two-line caption
    ''' made with Environment.NewLine.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevSocket1016A_L(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 5)
            DrawID.Name = "-XC" & "?"
            DrawID.ProgFunction = "Socket 10/16A" & Environment.NewLine & "(type L)"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same prefix and colors as the socket above, but at the origin (0, 0) instead of 5 units up.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevSocketSchuko_F(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 0)
            DrawID.Name = "-XC" & "?"
            DrawID.ProgFunction = "Socket Schuko" & Environment.NewLine & "(type F)"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Front socket labels set no ProgFunction. Only the name, plus whatever UserFunction a new
    ''' clsDrawID starts with, reaches ToolText_BuildDrawID. The offset (0, 11) is 6 units above the
    ''' non-front 1016A_L label at Y 5.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevFrontSocket1016A_L(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 11)
            DrawID.Name = "-XC" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' At (0, 5), this label is 5 units above the non-front Schuko label at (0, 0). It also has
    ''' black colors and no caption.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevFrontSocketSchuko_F(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 5)
            DrawID.Name = "-XC" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Relay"
    ''' <summary>
    ''' Relay labels use prefix "-K" and black-transparent colors. Variants ending in St1 sit at Y
    ''' -10, and those ending in St2 sit at Y -15, whatever the 1P2 or 2P4 part of the name.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevRelay1P2St1(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -10)
            DrawID.Name = "-K" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' St2 variant: Y -15, 5 units further down than the St1 label.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevRelay1P2St2(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -15)
            DrawID.Name = "-K" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
    ''' <summary>
    ''' Same values as WallDevRelay1P2St1, so the 2P4 part of the name does not change the label.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevRelay2P4St1(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -10)
            DrawID.Name = "-K" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same values as WallDevRelay1P2St2: offset (0, -15), "-K", black-transparent colors.
    ''' </summary>
    Public Sub SetDrawID_Mounting_WallDevRelay2P4St2(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -15)
            DrawID.Name = "-K" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "DIN Device"
    ''' <summary>
    ''' Most DIN-device labels use white-transparent colors and Y -7.5, while the prefix varies by
    ''' device. This one uses "-Q".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevLever(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-Q" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Identical to the DINDevLever label: "-Q" at (0, -7.5).
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevRCCB(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-Q" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Also "-Q" at (0, -7.5), so three DIN Subs in a row build the same label.
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevFuseSDisc(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-Q" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Keeps the -7.5 offset but switches the prefix to "-K".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevContactorMod(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-K" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' The ContactorInd family sits at Y -5, 2.5 units closer to the origin than the -7.5 DIN
    ''' labels. This one uses prefix "-KM".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevContactorInd(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-KM" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same offset and colors as DINDevContactorInd, with prefix "-FT".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevContactorIndTH(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-FT" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Uses the "-X" prefix, the same string the power-line labels use, at the ContactorInd offset
    ''' of -5.
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevContactorIndMecInterlock(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-X" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Every value matches DINDevContactorInd: "-KM" at (0, -5).
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevContactorIndAuxMiddle(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -5)
            DrawID.Name = "-KM" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Plug-in relay labels sit lower, at Y -12, with prefix "-K".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevRelayPlug(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -12)
            DrawID.Name = "-K" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same -12 offset as DINDevRelayPlug, with prefix "-KL".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevRelayLatchPlug(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -12)
            DrawID.Name = "-KL" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' The only DIN-device label here with black-transparent colors. The offset stays at the common
    ''' -7.5.
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevTimer(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-KT" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' White-transparent label at (0, -7.5) with prefix "-T".
    ''' </summary>
    Public Sub SetDrawID_Mounting_DINDevTrafoMono4M(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-T" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Center

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Panel Device"
    ''' <summary>
    ''' Panel-device labels are offset along -X rather than Y. They pair the left-aligned text style
    ''' with the Right_Middle anchor, and no other region uses this pairing.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PanelDevPushButton(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            ' X -9 with Y 0 keeps the label level with the symbol origin and moves it 9 units
            ' toward -X.
            DrawID.XY = New PointF(-9, 0)
            DrawID.Name = "-S" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' X -10.5 is 1.5 units further along -X than the panel push-button label at -9.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PanelDevPushEmergency(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(-10.5, 0)
            DrawID.Name = "-S" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Same offset, prefix and styles as DINDev... rather, as PanelDevPushEmergency, so the two
    ''' build identical labels.
    ''' </summary>
    Public Sub SetDrawID_Mounting_PanelRotarySwitch(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(-10.5, 0)
            DrawID.Name = "-S" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Uses the push-button offset of -9 with prefix "-H".
    ''' </summary>
    Public Sub SetDrawID_Mounting_PanelDevLamp(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(-9, 0)
            DrawID.Name = "-H" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Field Device"
    ''' <summary>
    ''' The only label here with offsets on both axes, (2.5, -2.5). It combines the left-aligned
    ''' text style with a Center_Middle anchor, as do the other field-device and accessory labels.
    ''' </summary>
    Public Sub SetDrawID_Mounting_FieldDevSwitchLimitSPDT(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(2.5, -2.5)
            DrawID.Name = "-S" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub

    ''' <summary>
    ''' Raised 14.5 units along +Y, with white-transparent colors and prefix "-M". The text style is
    ''' left-aligned and the anchor is Center_Middle.
    ''' </summary>
    Public Sub SetDrawID_Mounting_ActuatorMAT6T(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, 14.5)
            DrawID.Name = "-M" & "?"
            DrawID.StyleColor = New clsStyleColor().WithWhiteTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region
#Region "Accessory - Wires"
    ''' <summary>
    ''' Accessory label with prefix "-XM" at (0, -7.5). It uses black-transparent colors, the
    ''' left-aligned text style and a Center_Middle anchor, the same pairing as the field-device
    ''' labels.
    ''' </summary>
    Public Sub SetDrawID_Mounting_AccWireNut(ByVal obj As clsObject)
        With obj
            Dim DrawID As New clsDrawID
            DrawID.XY = New PointF(0, -7.5)
            DrawID.Name = "-XM" & "?"
            DrawID.StyleColor = New clsStyleColor().WithBlackTransparent
            DrawID.StyleText = New clsStyleText().WithDrawIDStyle_Left

            DrawID.GL_Text = New clsGLText(mdl_tool_text.ToolText_BuildDrawID(DrawID.Name, DrawID.UserFunction, DrawID.ProgFunction), DrawID.StyleColor, DrawID.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)

            DrawID.HasProperties = True
            .DrawID = DrawID
        End With
    End Sub
#End Region

End Module
