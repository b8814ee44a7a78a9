''' <summary>
''' Gives each kind of 2D mounting symbol its drawing identifier. Every public Sub takes a
''' clsObject, replaces its DrawID with a new clsDrawID and fills in six things: the position, the
''' name string, an optional ProgFunction text, the colour, the text style and the rendered
''' clsGLText label. The methods share no state and may be called in any order or repeatedly. Inside
''' each method the order matters, because the label text is computed from Name, UserFunction and
''' ProgFunction at the moment the clsGLText is constructed. The methods differ only in the offset,
''' name, function text, colour preset, style and label anchor they assign.
''' </summary>
Module mdl_DataDrawID_Mounting2D

    'FLM 2D DrawID

    'ANR-G
    'Energy meter

    Public Sub SetDrawID_Mounting2D_EnergyMetLN(ByVal obj As clsObject)

        ' Assigning a new clsDrawID drops whatever identifier obj held before, so a second call
        ' simply rebuilds it from scratch. obj must not be Nothing, or the first member access
        ' through With throws a NullReferenceException.
        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 1.5)
                .Name = "-EM?" 'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                ' Builds the text style explicitly with the constructor: Arial Narrow, 10 pt, the
                ' flags True, False, False and horizontal centring. Most other methods here use
                ' the WithDrawIDStyle_Center preset instead.
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                ' The label text is computed once from Name, UserFunction and ProgFunction as they
                ' stand at this point. This method assigns neither UserFunction nor ProgFunction,
                ' so both keep whatever a fresh clsDrawID starts with. A later change to Name is
                ' not pushed into this clsGLText by anything in this method.
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                ' HasProperties is set to True as the last step in every method of this module.
                .HasProperties = True
            End With
        End With
    End Sub
    ''' <summary>
    ''' Produces exactly the same DrawID as SetDrawID_Mounting2D_EnergyMetLN: offset (0, 1.5),
    ''' "-EM?", black, explicit Arial Narrow style. The bodies are separate copies, so an edit meant
    ''' for both symbols has to be made in both places.
    ''' </summary>
    Public Sub SetDrawID_Mounting2D_EnergyMetLLLN(ByVal obj As clsObject)

        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 1.5)
                .Name = "-EM?" 'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-G/H

    Public Sub SetDrawID_Mounting2D_GroundingEarthArtificial(ByVal obj As clsObject)

        ' Unlike the energy meter methods, this uses the WithDrawIDStyle_Center preset. The label
        ' sits at (0, -36), which is 36 units below the (0, 0) used by the natural earth variant
        ' that shares the same "-XE?" name.
        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, -36)
                .Name = "-XE?" 'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-H/L

    Public Sub SetDrawID_Mounting2D_GroundingEarthNatural(ByVal obj As clsObject)

        ' Same name, colour, style and anchor as the artificial earth method; only the offset
        ' differs, (0, 0) here against (0, -36) there.
        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-XE?" 'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR I-J


    'DINz 5T
    'ANR DINz 5T


    Public Sub SetDrawID_Mounting2D_GroundingEarthTerminal5(ByVal obj As clsObject)

        ' The 5-terminal and 10-terminal earth methods are identical: (0, -5), "-XG?", black and
        ' centre preset. Any difference between the two symbols has to come from code outside this
        ' module.
        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, -5)
                .Name = "-XG?"  'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub


    'ANR DINz 10T 

    Public Sub SetDrawID_Mounting2D_GroundingEarthTerminal10(ByVal obj As clsObject)

        ' Kept as its own copy of the 5-terminal body, so the two can drift apart only if one is
        ' edited alone.
        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, -5)
                .Name = "-XG?"  'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-W
    'DIN z 5T
    'ANR-W/Y
    Public Sub SetDrawID_Mounting2D_CrossRefOut5T(ByVal obj As clsObject)

        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Both cross-reference methods pass Center_Bottom as the label position. The
                ' name-based methods above pass Center_Middle, so at the same XY this label is
                ' placed differently.
                .XY = New PointF(0, -8)
                .Name = "-X?"  'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
                .HasProperties = True
            End With
        End With
    End Sub

    ''' <summary>
    ''' Identical to SetDrawID_Mounting2D_CrossRefOut5T: (0, -8), "-X?", black and a Center_Bottom
    ''' anchor.
    ''' </summary>
    Public Sub SetDrawID_Mounting2D_CrossRefInc5T(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, -8)
                .Name = "-X?"  'Hardcoded
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
                .HasProperties = True
            End With
        End With
    End Sub

    Public Sub SetDrawID_Mounting2D_WallDevSPST(ByVal obj As clsObject)


        ' The plain wall-device methods use the white transparent colour, while the front-mounted
        ' ones further down use black. Apart from the colour, each front-mounted method has a
        ' matching function-text method in this group, but the front socket methods set no
        ' ProgFunction.
        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' ProgFunction must be assigned before the clsGLText is constructed. If it were
                ' set afterwards, "SPST Switch" would be missing from the drawn label, because the
                ' text is built only once.
                .ProgFunction = "SPST Switch"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub

    Public Sub SetDrawID_Mounting2D_WallDevDPST(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' Differs from the SPST method only in this function text. Offset, colour, style
                ' and anchor are all the same.
                .ProgFunction = "DPST Switch"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub

    Public Sub SetDrawID_Mounting2D_WallDevSPDT(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' Environment.NewLine puts "SPDT Switch" and "Changeover" on two lines inside one
                ' ProgFunction string. On Windows that separator is CR LF, so the stored string is
                ' two characters longer than the two words alone.
                .ProgFunction = "SPDT Switch" & Environment.NewLine & _
                                "Changeover"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub

    Public Sub SetDrawID_Mounting2D_WallDevDPDT(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' Follows the same two-line pattern as the SPDT method, giving "DPDT Switch" and
                ' then "Intermediate" as one string with a line break between them.
                .ProgFunction = "DPDT Switch" & Environment.NewLine & _
                                "Intermediate"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    Public Sub SetDrawID_Mounting2D_WallDevPushButton(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' Single-line function text, with the same placement and colour as the other wall
                ' switches.
                .ProgFunction = "Push Button"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    Public Sub SetDrawID_Mounting2D_WallDevPushButtonInterlocked(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' An explicit underscore continuation joins the parts here, while the front-panel
                ' twin below relies on implicit continuation after "&". Both produce the string
                ' "Interlocked D." followed by a line break and "Push Button".
                .ProgFunction = "Interlocked D." _
                                & Environment.NewLine & "Push Button"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-W/Z
    'DIN
    Public Sub SetDrawID_Mounting2D_WallDevFrontSwitch(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Front-mounted switches keep the "-S?" name and (0, 0) offset of the wall
                ' versions but switch to black transparent colouring.
                .XY = New PointF(0, 0)
                .Name = "-S?"
                .ProgFunction = "Switch"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    ''' <summary>
    ''' Builds exactly the same DrawID as SetDrawID_Mounting2D_WallDevFrontSwitch, including the
    ''' "Switch" text. Nothing in this method distinguishes the IO variant.
    ''' </summary>
    Public Sub SetDrawID_Mounting2D_WallDevFrontSwitchIO(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                .ProgFunction = "Switch"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    Public Sub SetDrawID_Mounting2D_WallDevFrontPushButton(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' The black counterpart of SetDrawID_Mounting2D_WallDevPushButton, with the same
                ' function text and offset.
                .ProgFunction = "Push Button"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    Public Sub SetDrawID_Mounting2D_WallDevFrontPushButtonInterlocked(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-S?"
                ' Yields the same two-line text as the wall interlocked push button: "Interlocked
                ' D.", a line break, then "Push Button".
                .ProgFunction = "Interlocked D." &
                                Environment.NewLine &
                                "Push Button"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-WK1

    Public Sub SetDrawID_Mounting2D_WallDevRelay1P2St1(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The relay methods set no ProgFunction, so the label is built from Name and the
                ' default UserFunction and ProgFunction only. The St1 variants place it at Y = -5
                ' and the St2 variants at Y = -8, which puts the St2 label 3 units lower.
                .XY = New PointF(0, -5)
                .Name = "-K?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-WK2

    Public Sub SetDrawID_Mounting2D_WallDevRelay1P2St2(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Identical to SetDrawID_Mounting2D_WallDevRelay2P4St2, so the 1-pole and 2-pole
                ' St2 relays label the same way.
                .XY = New PointF(0, -8)
                .Name = "-K?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-WK3

    Public Sub SetDrawID_Mounting2D_WallDevRelay2P4St1(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Same values as SetDrawID_Mounting2D_WallDevRelay1P2St1: (0, -5), "-K?" and
                ' white.
                .XY = New PointF(0, -5)
                .Name = "-K?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-WK3

    Public Sub SetDrawID_Mounting2D_WallDevRelay2P4St2(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The St2 offset of -8 matches the 1P2 St2 relay.
                .XY = New PointF(0, -8)
                .Name = "-K?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-Y1

    Public Sub SetDrawID_Mounting2D_WallDevSocket1016A_L(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Uses the only fractional X offset in the module. The three-line ProgFunction
                ' joins "Socket", "10/16A" and "(type L)" with two Environment.NewLine breaks, so
                ' it holds three lines.
                .XY = New PointF(-3.3, 7.5)
                .Name = "-XC?"
                .ProgFunction = "Socket" & Environment.NewLine & "10/16A" & Environment.NewLine & "(type L)"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-Y2


    Public Sub SetDrawID_Mounting2D_WallDevSocketSchuko_F(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                .XY = New PointF(0, 0)
                .Name = "-XC?"
                ' A two-line function text, "Socket Schuko" and "(type F)", at offset (0, 0)
                ' rather than the shifted position of the type L socket.
                .ProgFunction = "Socket Schuko" & Environment.NewLine & "(type F)"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-Y1/2
    Public Sub SetDrawID_Mounting2D_WallDevFrontSocket1016A_L(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The front socket methods assign no ProgFunction, so their labels carry only the
                ' "-XC?" name plus the default function fields. This one sits at Y = 11, and the
                ' Schuko front socket sits at Y = 5.
                .XY = New PointF(0, 11)
                .Name = "-XC?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-Y1/2

    Public Sub SetDrawID_Mounting2D_WallDevFrontSocketSchuko_F(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Same as the front type L socket apart from the Y offset, which is 6 units lower.
                .XY = New PointF(0, 5)
                .Name = "-XC?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub

    'ANR-A/F
    'ANR-A/F-ANR-B/F
    Public Sub SetDrawID_Mounting2D_DINDevMCB(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The MCB, RCCB and FUSELBSD methods are identical: (0, -8.5), "-Q?", black, and
                ' the explicit Arial Narrow 10 pt style instead of the preset.
                .XY = New PointF(0, -8.5)
                .Name = "-Q?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-A/G

    Public Sub SetDrawID_Mounting2D_DINDevRCCB(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' A copy of the MCB body; keep the three DIN protective-device methods in step if
                ' a shared change is intended.
                .XY = New PointF(0, -8.5)
                .Name = "-Q?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub

    Public Sub SetDrawID_Mounting2D_DINDevFUSELBSD(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' A third copy of the same values as the MCB and RCCB methods.
                .XY = New PointF(0, -8.5)
                .Name = "-Q?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub

    Public Sub SetDrawID_Mounting2D_DINDevIndContactor(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' White with the centre preset. The Y of -5.3 is shared with the mechanical
                ' interlock method below.
                .XY = New PointF(0, -5.3)
                .Name = "-K?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-Aik

    Public Sub SetDrawID_Mounting2D_DINDevIndContactor3PTH1NO1NC(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The only method using "-FT?". Its offset of -4.9 is 0.4 units above the other
                ' contactor methods.
                .XY = New PointF(0, -4.9)
                .Name = "-FT?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-AIF

    Public Sub SetDrawID_Mounting2D_DINDevIndContactorMecInterlock(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Uses "-X?" rather than "-K?", with the same offset, colour and style as
                ' SetDrawID_Mounting2D_DINDevIndContactor.
                .XY = New PointF(0, -5.3)
                .Name = "-X?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'DIN
    Public Sub SetDrawID_Mounting2D_DINDevRelayPlug(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Combines white colouring with the explicit Arial Narrow style, a pairing that
                ' elsewhere in the module appears only for the transformer method.
                .XY = New PointF(0, -3)
                .Name = "-K?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-AL

    Public Sub SetDrawID_Mounting2D_DINDevTimer(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' "-KT?" at (0, -8.5), black, with the explicit style, so it lines up with the MCB
                ' and RCCB labels on the Y axis.
                .XY = New PointF(0, -8.5)
                .Name = "-KT?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-AM

    Public Sub SetDrawID_Mounting2D_DINDevTrafoMonoACAC4M(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The same offset and explicit style as the timer, but with white transparent
                ' colouring.
                .XY = New PointF(0, -8.5)
                .Name = "-T?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText(clsStyleText.Enum_StyleText_FontName.ArialNarrow, clsStyleText.Enum_StyleText_FontSize.Pt10, True, False, False, clsStyleText.Enum_StyleText_AlignmentH.Center)
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-BA1

    Public Sub SetDrawID_Mounting2D_PanelDevPushButton(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The panel push buttons anchor the label with Center_Top. The emergency variant
                ' sits at Y = 17.5, which is 4.5 units above this one at 13.
                .XY = New PointF(0, 13)
                .Name = "-S?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
                .HasProperties = True
            End With
        End With
    End Sub
    'ABR-BA2

    Public Sub SetDrawID_Mounting2D_PanelDevPushEmergency(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Differs from the panel push button only in the larger Y offset, 17.5 against 13.
                .XY = New PointF(0, 17.5)
                .Name = "-S?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-BB

    Public Sub SetDrawID_Mounting2D_PanelDevLamp(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' The only method pairing the WithDrawIDStyle_Right preset with the Right_Middle
                ' anchor. It is also shifted 5 units left in X, so the text is aligned and
                ' anchored on the same side.
                .XY = New PointF(-5, 8)
                .Name = "-H?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Right
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Right_Middle)
                .HasProperties = True
            End With
        End With
    End Sub


    'ANR-CR
    'ANR-CR IO

    Public Sub SetDrawID_Mounting2D_FieldDevSwitchLimitSPDT(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Shifted (2.5, 1.5) off the origin, with white colouring and the centre preset
                ' under the "-S?" name used by the switches.
                .XY = New PointF(2.5, 1.5)
                .Name = "-S?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Center
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-E
    'Machine
    'Actuator

    Public Sub SetDrawID_Mounting2D_ActuatorMAT6T(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Pairs the WithDrawIDStyle_Left preset with a Center_Middle anchor, at 17 units
                ' below the origin.
                .XY = New PointF(0, -17)
                .Name = "-M?"
                .StyleColor = New clsStyleColor().WithWhiteTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Left
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
    'ANR-F00
    'Machine
    'Wire nut

    Public Sub SetDrawID_Mounting2D_AccWireNut(ByVal obj As clsObject)


        With obj
            .DrawID = New clsDrawID
            With .DrawID

                ' Offset (-2.5, -7.5) with black colouring, and the same left preset and
                ' Center_Middle anchor as the actuator method.
                .XY = New PointF(-2.5, -7.5)
                .Name = "-XM?"
                .StyleColor = New clsStyleColor().WithBlackTransparent
                .StyleText = New clsStyleText().WithDrawIDStyle_Left
                .GL_Text = New clsGLText(ToolText_BuildDrawID(.Name, .UserFunction, .ProgFunction), .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                .HasProperties = True
            End With
        End With
    End Sub
End Module
