''' <summary>
''' Models one drawing sheet of fixed A4 or A3 size: it works out the sheet's dimensions from Format
''' and Orientation, builds the rectangles, lines and text labels that depict the sheet into
''' objSheet.DrawInfo, and saves or restores its layout settings and title-block fields as
''' attributes of a Sheet XML element. SetDrawInfo is the single entry point for drawing data: it
''' clears the list, adds the sheet face, calls one of three layout-specific frame builders chosen
''' by Format, Orientation and Binding, then adds title-block lines and captions. Every coordinate
''' written is absolute, XY plus an offset taken from GetSize, so after Traslate or any change to
''' the layout properties SetDrawInfo has to run again before the list matches the sheet. The
''' parameterful constructor and SetXML pass GetSize to TitleBlock.SetCoordinates once the format
''' fields are set, and SetXML leaves DrawInfo untouched.
''' </summary>
Public Class clsSheet

    ''' <summary>
    ''' Only two sizes exist, and every size branch in this class tests for A4 and sends anything
    ''' else down the A3 path, so a member added here would silently get A3 dimensions and the A3
    ''' frame choices. GetXML writes the member name and SetXML parses it back, so renaming a member
    ''' stops saved sheets from loading.
    ''' </summary>
    Public Enum Enum_SheetFormat
        A4
        A3
    End Enum

    ''' <summary>
    ''' Orientation only swaps which of the two sides is width and which is height; GetWidth and
    ''' GetHeight each test for Landscape and treat any other value as Portrait.
    ''' </summary>
    Public Enum Enum_SheetOrientation
        Landscape
        Portrait
    End Enum

    ''' <summary>
    ''' Apart from XML saving, Binding is read only by SetDrawInfo, which combines it with Format
    ''' and Orientation to pick a frame layout; in the three layouts that draw a frame, the bound
    ''' edge is the one given the 15-unit outer margin instead of 5.
    ''' </summary>
    Public Enum Enum_SheetBinding
        Left
        Top
    End Enum

    ''' <summary>
    ''' Origin of the sheet in drawing coordinates; SetDrawInfo adds it to every point it creates,
    ''' so the list holds absolute positions rather than offsets. Only Traslate moves it, and only
    ''' along X; GetXML and SetXML neither save nor restore it.
    ''' </summary>
    Public Property XY As New PointF(0, 0)
    ''' <summary>
    ''' Free-text label written to and read back from the Name attribute; nothing in this class
    ''' draws it.
    ''' </summary>
    Public Property Name As String = "Unnamed"
    ''' <summary>
    ''' The defaults give A4 landscape with top binding, one of the three combinations for which
    ''' SetDrawInfo draws a frame and title-block lines, so a sheet made with the parameterless
    ''' constructor still gets a full layout.
    ''' </summary>
    Public Property Format As Enum_SheetFormat = Enum_SheetFormat.A4
    Public Property Orientation As Enum_SheetOrientation = Enum_SheetOrientation.Landscape
    ''' <summary>
    ''' Changing this default to Left would leave default A4 landscape sheets with only the sheet
    ''' face and the captions, since that combination has no frame branch.
    ''' </summary>
    Public Property Binding As Enum_SheetBinding = Enum_SheetBinding.Top
    ''' <summary>
    ''' Holds the title-block values (Title, Organization, Client, Author, Date, DrawingNo, Rev,
    ''' Sheet) that GetXML and SetXML exchange; the captions SetDrawInfo draws are fixed labels and
    ''' do not read these fields. It is given only the sheet size through SetCoordinates, never XY.
    ''' </summary>
    Public Property TitleBlock As New clsTitleBlock
    ''' <summary>
    ''' Carries the DrawInfo list and its DrawInfoState; SetDrawInfo is the only place in this class
    ''' that fills it, and it rebuilds the list from scratch on each call.
    ''' </summary>
    Public Property objSheet As New clsObject(Enum_ObjType.Obj_Sheet)

#Region "Setup Sheet"

    ''' <summary>
    ''' Leaves every property at its default and, unlike the other constructor, does not call
    ''' TitleBlock.SetCoordinates; SetXML makes that call, so an instance created this way and then
    ''' loaded from XML still gets title-block coordinates.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' All four layout properties are assigned before TitleBlock.SetCoordinates runs, because
    ''' GetSize reads Format and Orientation; moving that call above the assignments would size the
    ''' title block for the default A4 landscape sheet. DrawInfo stays empty until SetDrawInfo is
    ''' called.
    ''' </summary>
    Public Sub New(ByVal s_name As String, ByVal s_format As Enum_SheetFormat, ByVal s_orientation As Enum_SheetOrientation, ByVal s_binding As Enum_SheetBinding)
        Me.Name = s_name
        Me.Format = s_format
        Me.Orientation = s_orientation
        Me.Binding = s_binding

        'Setup sheet geometry
        TitleBlock.SetCoordinates(GetSize)
    End Sub

    ''' <summary>
    ''' Bundles GetWidth and GetHeight into one SizeF; the drawing code calls it many times per
    ''' entry, and each call is just two branch lookups with no stored state.
    ''' </summary>
    Public Function GetSize() As SizeF
        Return New SizeF(GetWidth(), GetHeight())
    End Function

    ''' <summary>
    ''' Returns the horizontal extent as the ISO 216 size in millimetres: A4 landscape 297, A4
    ''' portrait 210, A3 landscape 420, A3 portrait 297. GetHeight returns the other side, so width
    ''' and height always swap together when Orientation changes.
    ''' </summary>
    Public Function GetWidth() As Single
        ' Only A4 is tested explicitly; any other Format value falls through to the A3 widths.
        If Format = Enum_SheetFormat.A4 Then
            If Orientation = Enum_SheetOrientation.Landscape Then
                Return 297
            Else
                Return 210
            End If
        Else 'A3
            ' A3 landscape is 420 wide, twice the A4 portrait width, which is why the A3 landscape
            ' frame divides its top edge into eight columns where A4 portrait uses four.
            If Orientation = Enum_SheetOrientation.Landscape Then
                Return 420
            Else
                Return 297
            End If
        End If
    End Function

    ''' <summary>
    ''' Mirror of GetWidth with the two sides exchanged: for example A3 portrait gives 420 here and
    ''' 297 from GetWidth, so GetSize returns 297 by 420.
    ''' </summary>
    Public Function GetHeight() As Single
        If Format = Enum_SheetFormat.A4 Then
            If Orientation = Enum_SheetOrientation.Landscape Then
                Return 210
            Else
                Return 297
            End If
        Else 'A3
            If Orientation = Enum_SheetOrientation.Landscape Then
                Return 297
            Else
                Return 420
            End If
        End If
    End Function

    ''' <summary>
    ''' Shifts the sheet right by x (left when x is negative) and leaves Y as it is. Nothing already
    ''' in objSheet.DrawInfo moves, since those coordinates were fixed when SetDrawInfo ran, so
    ''' callers need to rebuild the list afterwards; TitleBlock is not told about the shift either.
    ''' </summary>
    Public Sub Traslate(ByVal x As Single)
        ' PointF is a structure returned by value from the property, so its X cannot be assigned
        ' in place; a new point is built and stored instead. Example: XY at (0, 0) and x = 310
        ' gives (310, 0).
        XY = New PointF(XY.X + x, XY.Y)
    End Sub


    ''' <summary>
    ''' Rebuilds the whole drawing list for the current Format, Orientation, Binding and XY in a
    ''' fixed order: sheet face first, then the frame for the matching layout, then title-block
    ''' lines, then eight captions. From style_color only BorderColor is used; style_shape is shared
    ''' by the frame and title-block lines, and style_text is passed on for the zone labels inside
    ''' the frame builders but not used for the captions.
    ''' </summary>
    Public Sub SetDrawInfo(ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape, ByVal style_text As clsStyleText)
        ' Clearing first makes the call repeatable: the frame builders and every addition below
        ' only append, so without this each call would stack another full copy of the sheet on top
        ' of the previous one.
        objSheet.DrawInfo.Clear()
        ' The object-level state and every entry added below are set to Always. The first entry,
        ' added next, is the sheet face: a single rectangle from XY to XY plus GetSize, with
        ' colours fixed to mdl_const.CCBackgroundGL and Color.White, so the caller's style_color
        ' has no effect on it.
        objSheet.DrawInfoState = Enum_DrawInfoState.Always

        'Sheet (size: A4/A3, Landscape/Portrait, X, Y, W, H, Fill Color, Border Color, Border Size) - (rectangle, XYWH, ColorGL, ShapeGL)
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR() With {.X1 = XY.X, .Y1 = XY.Y, .Width = GetSize.Width, .Height = GetSize().Height}}, .StyleColor = New clsStyleColor(mdl_const.CCBackgroundGL, Color.White), .StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)})

        'Sheet unlock vertexes - (line, XY1-2)
        If Format = Enum_SheetFormat.A4 Then
            ' Frame dispatch: exactly three of the eight Format, Orientation and Binding
            ' combinations get a frame, namely A4 landscape with top binding, A4 portrait with
            ' left binding and A3 landscape with left binding. The other five keep only the sheet
            ' face at this stage.
            If Orientation = Enum_SheetOrientation.Landscape Then
                ' A4 landscape bound on the left has no frame builder, so it falls through with
                ' nothing added.
                If Binding = Enum_SheetBinding.Left Then
                    'do nothing
                Else '..Top
                    ' Frame with the wide margin along the top edge, four rows by six columns.
                    SetDrawInfo_A4_LANDSCAPE_TOP(style_color, style_shape, style_text)
                End If
            Else 'Portrait
                ' A4 portrait is framed only when bound on the left; top binding adds nothing.
                If Binding = Enum_SheetBinding.Left Then
                    ' Frame with the wide margin along the left edge, six rows by four columns.
                    SetDrawInfo_A4_PORTRAIT_LEFT(style_color, style_shape, style_text)
                Else '...Top
                    'do nothing
                End If
            End If
        Else 'A3
            ' A3 landscape is framed only when bound on the left.
            If Orientation = Enum_SheetOrientation.Landscape Then
                If Binding = Enum_SheetBinding.Left Then
                    ' Uses the same margins as the A4 portrait builder but splits the longer top
                    ' edge into eight columns.
                    SetDrawInfo_A3_LANDSCAPE_LEFT(style_color, style_shape, style_text)
                Else '...Top
                    'do nothing
                End If
            Else 'Portrait
                ' A3 portrait gets no frame for either binding.
                If Binding = Enum_SheetBinding.Left Then
                    'do nothing
                Else '...Top
                    'do nothing
                End If
            End If
        End If

        'Titleblock (size: A4/A3, Landscape/Portrait) - (line, XY1-2 fill, border, colorGL, shapeGL
        Dim style_color_tb_border As New clsStyleColor(style_color.BorderColor, Color.Transparent)
        ' Title-block lines follow the same three combinations as the frame above, so the block is
        ' drawn only where a frame supplies its outer edges. The border style built just above
        ' pairs the caller's border colour with Color.Transparent and is shared by these lines and
        ' the captions. Each branch draws the same eight segments measured back from the sheet's
        ' bottom-right corner; none runs along W-10 or H-10, because those are the inner frame's
        ' right and bottom edges in all three layouts.
        If Format = Enum_SheetFormat.A4 Then
            If Orientation = Enum_SheetOrientation.Landscape Then
                ' A4 landscape with left binding has no frame, so it gets no block lines either.
                If Binding = Enum_SheetBinding.Left Then
                    'do nothing
                Else '...Top
                    ' Eight segments forming a block 180 wide and 30 tall: three full-width
                    ' horizontals at H-40, H-30 and H-20, a left edge at W-190, a divider at W-100
                    ' through the lower two rows, and dividers at W-78, W-54 and W-30 in the
                    ' bottom row only. On A4 landscape (297 by 210, XY at the origin) that is x
                    ' 107 to 287 and y 170 to 200, with bottom-row cells starting at x 107, 197,
                    ' 219, 243 and 267.
                    objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 40, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 40},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 30, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 30},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 20},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 78, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 78, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 54, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 54, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 30, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 30, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 40, .X2 = XY.X + GetSize().Width - 190, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 100, .Y1 = XY.Y + GetSize().Height - 30, .X2 = XY.X + GetSize().Width - 100, .Y2 = XY.Y + GetSize().Height - 10}
                                          }, .StyleColor = style_color_tb_border, .StyleShape = style_shape})

                End If
            Else 'Portrait
                ' Same eight segments as the landscape branch; only GetSize differs, so on 210 by
                ' 297 the block spans y 257 to 287.
                If Binding = Enum_SheetBinding.Left Then
                    ' On A4 portrait the block starts at W-190 = 20, exactly the inner frame's
                    ' left edge, so it spans the full inner width. Here the W-100 divider ends at
                    ' H-10, as in the other layouts.
                    objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 40, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 40},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 30, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 30},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 20},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 78, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 78, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 54, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 54, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 30, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 30, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 40, .X2 = XY.X + GetSize().Width - 190, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 100, .Y1 = XY.Y + GetSize().Height - 30, .X2 = XY.X + GetSize().Width - 100, .Y2 = XY.Y + GetSize().Height - 10}
                                          }, .StyleColor = style_color_tb_border, .StyleShape = style_shape})

                Else '...Top
                    'do nothing
                End If
            End If
        Else 'A3
            If Orientation = Enum_SheetOrientation.Landscape Then
                ' Only left binding is framed on A3 landscape, so only that branch draws block
                ' lines.
                If Binding = Enum_SheetBinding.Left Then
                    ' Same eight segments again; on 420 by 297 the block runs from x 230 to 410
                    ' and y 257 to 287, leaving a wide empty stretch of the inner frame to its
                    ' left, which starts at x 20.
                    objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 40, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 40},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 30, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 30},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 10, .Y2 = XY.Y + GetSize().Height - 20},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 78, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 78, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 54, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 54, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 30, .Y1 = XY.Y + GetSize().Height - 20, .X2 = XY.X + GetSize().Width - 30, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize().Height - 40, .X2 = XY.X + GetSize().Width - 190, .Y2 = XY.Y + GetSize().Height - 10},
                                          New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 100, .Y1 = XY.Y + GetSize().Height - 30, .X2 = XY.X + GetSize().Width - 100, .Y2 = XY.Y + GetSize().Height - 10}
                                          }, .StyleColor = style_color_tb_border, .StyleShape = style_shape})

                Else '...Top
                    'do nothing
                End If
            Else 'Portrait
                ' A3 portrait has no block lines for either binding.
                If Binding = Enum_SheetBinding.Left Then
                    'do nothing
                Else '...Top
                    'do nothing
                End If
            End If
        End If

        'Titleblock texts
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize.Height - 40}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Title", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Captions are added for every layout, including the five with no frame or block lines.
        ' Each is placed with Left_Top at the top-left corner of its cell: Title in the top row at
        ' W-190, Organization here in the middle row at W-190. Inside each With initializer,
        ' .StyleColor and .StyleText are assigned before .GL_Text reads them, so that member order
        ' must be kept; each caption also builds its own clsStyleText through
        ' WithTitleBlockStyleCaption rather than using the style_text argument.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize.Height - 30}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Organization", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Client sits right of the W-100 divider in the middle row, sharing that row with
        ' Organization; its cell runs 90 wide to W-10.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 100, .Y1 = XY.Y + GetSize.Height - 30}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Client", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Author starts the bottom row at W-190; its cell runs to the W-100 divider, 90 wide.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 190, .Y1 = XY.Y + GetSize.Height - 20}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Author", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Date occupies the 22-wide bottom-row cell from W-100 to W-78.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 100, .Y1 = XY.Y + GetSize.Height - 20}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Date", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Drawing No. occupies W-78 to W-54, 24 wide; GetSize without parentheses here is the same
        ' call as GetSize().
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize.Width - 78, .Y1 = XY.Y + GetSize.Height - 20}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Drawing No.", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Rev. occupies W-54 to W-30, 24 wide.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 54, .Y1 = XY.Y + GetSize().Height - 20}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Rev.", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

        ' Sheet takes the last cell, from W-30 to the inner frame at W-10, 20 wide. On A4
        ' landscape this caption lands at x 267, y 190.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 30, .Y1 = XY.Y + GetSize().Height - 20}
                              }, .StyleColor = style_color_tb_border, .StyleText = New clsStyleText().WithTitleBlockStyleCaption, .GL_Text = New clsGLText("Sheet", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)})

    End Sub

    ''' <summary>
    ''' Appends the frame for A4 landscape bound at the top: two nested rectangles, zone ticks on
    ''' all four sides, row letters A to D and column numbers 1 to 6. It appends without clearing,
    ''' relying on SetDrawInfo having cleared the list, so calling it on its own after SetDrawInfo
    ''' adds a second frame. Offsets are fixed but spacing comes from GetSize, and it does not check
    ''' Format, so it stretches to whatever size the sheet has.
    ''' </summary>
    Public Sub SetDrawInfo_A4_LANDSCAPE_TOP(ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape, ByVal style_text As clsStyleText)
        ' Reused spacing value: it holds the row height while the left and right bands are built
        ' and the column width while the top and bottom bands are built, so each section reassigns
        ' it before use.
        Dim y As Single
        ' Frame colour from the caller's border colour paired with Color.Transparent. Of the
        ' rectangles added next, the outer one spans x 5 to W-5 and y 15 to H-5, leaving the wider
        ' top margin, and the inner one spans x 10 to W-10 and y 20 to H-10, so the band between
        ' them is 5 wide on every side and holds the zone ticks and labels.
        Dim style_color_border As New clsStyleColor(style_color.BorderColor, Color.Transparent)

        'Sheet zone (rectagle)
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 5, .Y1 = XY.Y + 15, .Width = GetSize.Width - 10, .Height = GetSize.Height - 20},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10, .Y1 = XY.Y + 20, .Width = GetSize.Width - 20, .Height = GetSize.Height - 30}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone on left - (line, XY1-2)
        y = (GetSize().Height - 30) / 4
        ' Rows: the inner height H-30 split into four, 45 on A4 landscape, so the ticks fall at y
        ' 65, 110 and 155. Ticks cross the 5-wide band on each side; the middle one, at two row
        ' heights, is twice as long and reaches 5 past the inner frame into the drawing area, on
        ' the left to x 15 and on the right from W-15.
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 5, .Y1 = XY.Y + 20 + (y * 1), .X2 = XY.X + 10, .Y2 = XY.Y + 20 + (y * 1)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 5, .Y1 = XY.Y + 20 + (y * 2), .X2 = XY.X + 15, .Y2 = XY.Y + 20 + (y * 2)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 5, .Y1 = XY.Y + 20 + (y * 3), .X2 = XY.X + 10, .Y2 = XY.Y + 20 + (y * 3)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 20 + (y * 1), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 20 + (y * 1)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 15, .Y1 = XY.Y + 20 + (y * 2), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 20 + (y * 2)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 20 + (y * 3), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 20 + (y * 3)}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone on top (line, XY1-2)
        y = (GetSize.Width - 20) / 6
        ' Columns: the inner width W-20 split into six, about 46.17 on A4 landscape, with five
        ' ticks at 10 plus one to five column widths, in the top band y 15 to 20 and the bottom
        ' band H-10 to H-5. The third tick, three columns in, marks the horizontal centre of the
        ' inner area and is lengthened into the drawing area, to y 25 at the top and from H-15 at
        ' the bottom.
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 1), .Y1 = XY.Y + 15, .X2 = XY.X + 10 + (y * 1), .Y2 = XY.Y + 20},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 2), .Y1 = XY.Y + 15, .X2 = XY.X + 10 + (y * 2), .Y2 = XY.Y + 20},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 3), .Y1 = XY.Y + 15, .X2 = XY.X + 10 + (y * 3), .Y2 = XY.Y + 25},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 4), .Y1 = XY.Y + 15, .X2 = XY.X + 10 + (y * 4), .Y2 = XY.Y + 20},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 5), .Y1 = XY.Y + 15, .X2 = XY.X + 10 + (y * 5), .Y2 = XY.Y + 20},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 1), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 10 + (y * 1), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 2), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 10 + (y * 2), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 3), .Y1 = XY.Y + GetSize().Height - 15, .X2 = XY.X + 10 + (y * 3), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 4), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 10 + (y * 4), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y * 5), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 10 + (y * 5), .Y2 = XY.Y + GetSize().Height - 5}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone scale on left (texts)
        y = (GetSize().Height - 30) / 4
        ' Row letters: each entry carries two points sharing one label, one centred in the left
        ' band at x 7.5 and one in the right band at W-7.5, with y at the middle of the row, 20
        ' plus half a row plus whole rows. On A4 landscape letter A sits at y 42.5; the spacing is
        ' recomputed just above because y last held the column width.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 5 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 0)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 0)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("A", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' B, one row further down: y 87.5 on A4 landscape.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 5 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 1)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 1)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("B", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' C: y 132.5 on A4 landscape.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 5 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 2)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 2)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("C", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' D is the last row, centred at y 177.5 on A4 landscape, half a row above the inner
        ' frame's bottom edge at 200.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 5 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 3)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 20 + (y / 2) + (y * 3)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("D", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'Sheet zone scale on top (texts)
        y = (GetSize.Width - 20) / 6
        ' Column numbers: x is the middle of the column, 10 plus half a column plus whole columns,
        ' and the two points sit at y 17.5 in the top band and H-7.5 in the bottom band. Column 1
        ' is centred at about x 33.08 on A4 landscape.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 0), .Y1 = XY.Y + 15 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 0), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("1", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 2: about x 79.25 on A4 landscape.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 1), .Y1 = XY.Y + 15 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 1), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("2", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 3: about x 125.42, just left of the lengthened centre tick.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 2), .Y1 = XY.Y + 15 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 2), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("3", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 4: about x 171.58, just right of the centre tick.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 3), .Y1 = XY.Y + 15 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 3), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("4", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 5: about x 217.75.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 4), .Y1 = XY.Y + 15 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 4), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("5", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 6 ends the row at about x 263.92, half a column left of the inner frame's right edge at
        ' 287.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 5), .Y1 = XY.Y + 15 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 10 + (y / 2) + (y * 5), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("6", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Appends the frame for A4 portrait bound on the left: six rows A to F down the long sides and
    ''' four columns 1 to 4 across the short ones. As with the other builders it appends without
    ''' clearing and takes its spacing from GetSize.
    ''' </summary>
    Public Sub SetDrawInfo_A4_PORTRAIT_LEFT(ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape, ByVal style_text As clsStyleText)
        ' Same reused spacing variable: row height, then column width, then row height and column
        ' width again for the labels.
        Dim y As Single
        ' Border colour as in the landscape builder. The rectangles added next put the wide margin
        ' on the left: outer x 15 to W-5 and y 5 to H-5, inner x 20 to W-10 and y 10 to H-10, so
        ' on 210 by 297 the inner frame is 180 by 277.
        Dim style_color_border As New clsStyleColor(style_color.BorderColor, Color.Transparent)

        'Sheet zone (rectagle)
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 5, .Width = GetSize.Width - 20, .Height = GetSize.Height - 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20, .Y1 = XY.Y + 10, .Width = GetSize.Width - 30, .Height = GetSize.Height - 20}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone on left - (line, XY1-2)
        y = (GetSize().Height - 20) / 6
        ' Rows: inner height H-20 split into six, about 46.17 here, with five ticks in each side
        ' band. The third tick, at the vertical centre of the inner area, is lengthened to x 25 on
        ' the left and from W-15 on the right.
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 1), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 1)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 2), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 2)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 3), .X2 = XY.X + 25, .Y2 = XY.Y + 10 + (y * 3)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 4), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 4)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 5), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 5)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 1), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 1)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 2), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 2)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 15, .Y1 = XY.Y + 10 + (y * 3), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 3)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 4), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 4)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 5), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 5)}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone on top (line, XY1-2)
        y = (GetSize().Width - 30) / 4
        ' Columns: inner width W-30 split into four, 45 here, so ticks fall at x 65, 110 and 155;
        ' the second, at 110, is the horizontal centre of the inner area and is lengthened to y 15
        ' at the top and from H-15 at the bottom.
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 1), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 1), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 2), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 2), .Y2 = XY.Y + 15},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 3), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 3), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 1), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 1), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 2), .Y1 = XY.Y + GetSize().Height - 15, .X2 = XY.X + 20 + (y * 2), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 3), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 3), .Y2 = XY.Y + GetSize().Height - 5}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone scale on left (texts)
        y = (GetSize().Height - 20) / 6
        ' Row letters: left points at x 17.5, the middle of the binding-side band from 15 to 20,
        ' right points at W-7.5; y is 10 plus half a row plus whole rows, so A sits at about y
        ' 33.08 on A4 portrait.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 0)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 0)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("A", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' B: about y 79.25.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 1)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 1)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("B", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' C: about y 125.42, just above the lengthened centre tick.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 2)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 2)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("C", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' D: about y 171.58, just below the centre tick.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 3)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 3)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("D", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' E: about y 217.75.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 4)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 4)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("E", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' F: about y 263.92, half a row above the inner bottom edge at 287.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 5)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 5)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("F", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'Sheet zone scale on top (texts)
        y = (GetSize.Width - 30) / 4
        ' Column numbers: x is 20 plus half a column plus whole columns, y at 7.5 in the top band
        ' and H-7.5 in the bottom band; column 1 is centred at x 42.5 on A4 portrait.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 0), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 0), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("1", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 2: x 87.5, just left of the centre tick at 110.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 1), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 1), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("2", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 3: x 132.5, just right of the centre tick.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 2), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 2), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("3", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 4: x 177.5, half a column left of the inner right edge at 200.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 3), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 3), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("4", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})

    End Sub

    ''' <summary>
    ''' Appends the frame for A3 landscape bound on the left. Margins and the six-row vertical
    ''' division match the A4 portrait builder; only the column count differs, with eight columns 1
    ''' to 8 across the long top and bottom edges. It appends without clearing, like the other
    ''' builders.
    ''' </summary>
    Public Sub SetDrawInfo_A3_LANDSCAPE_LEFT(ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape, ByVal style_text As clsStyleText)
        ' Reused spacing variable, as in the other builders.
        Dim y As Single
        ' Border colour as before. The rectangles added next give, on 420 by 297, an outer frame
        ' from x 15 to 415 and y 5 to 292 and an inner frame from x 20 to 410 and y 10 to 287.
        Dim style_color_border As New clsStyleColor(style_color.BorderColor, Color.Transparent)

        'Sheet zone (rectagle)
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 5, .Width = GetSize.Width - 20, .Height = GetSize.Height - 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20, .Y1 = XY.Y + 10, .Width = GetSize.Width - 30, .Height = GetSize.Height - 20}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone on left - (line, XY1-2)
        y = (GetSize().Height - 20) / 6
        ' Rows: (297 - 20) / 6, about 46.17, the same height as on A4 portrait because both sheets
        ' are 297 tall; the third tick is lengthened as the vertical centre mark.
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 1), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 1)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 2), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 2)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 3), .X2 = XY.X + 25, .Y2 = XY.Y + 10 + (y * 3)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 4), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 4)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 15, .Y1 = XY.Y + 10 + (y * 5), .X2 = XY.X + 20, .Y2 = XY.Y + 10 + (y * 5)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 1), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 1)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 2), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 2)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 15, .Y1 = XY.Y + 10 + (y * 3), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 3)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 4), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 4)},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10, .Y1 = XY.Y + 10 + (y * 5), .X2 = XY.X + GetSize().Width - 5, .Y2 = XY.Y + 10 + (y * 5)}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone on top (line, XY1-2)
        y = (GetSize().Width - 30) / 8
        ' Columns: inner width W-30 split into eight, 48.75 on A3, seven ticks per band. The
        ' fourth, at x 215, is the horizontal centre of the inner area and the only lengthened
        ' one, reaching y 15 at the top and starting from H-15 at the bottom.
        objSheet.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 1), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 1), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 2), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 2), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 3), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 3), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 4), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 4), .Y2 = XY.Y + 15},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 5), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 5), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 6), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 6), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 7), .Y1 = XY.Y + 5, .X2 = XY.X + 20 + (y * 7), .Y2 = XY.Y + 10},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 1), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 1), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 2), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 2), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 3), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 3), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 4), .Y1 = XY.Y + GetSize().Height - 15, .X2 = XY.X + 20 + (y * 4), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 5), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 5), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 6), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 6), .Y2 = XY.Y + GetSize().Height - 5},
                              New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y * 7), .Y1 = XY.Y + GetSize().Height - 10, .X2 = XY.X + 20 + (y * 7), .Y2 = XY.Y + GetSize().Height - 5}
                              }, .StyleColor = style_color_border, .StyleShape = style_shape})

        'Sheet zone scale on left (texts)
        y = (GetSize.Height - 20) / 6
        ' Row letters A to F are placed as on A4 portrait: x 17.5 and W-7.5, y 10 plus half a row
        ' plus whole rows, so A is at about y 33.08.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 0)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 0)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("A", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' B: about y 79.25.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 1)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 1)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("B", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' C: about y 125.42.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 2)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 2)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("C", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' D: about y 171.58.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 3)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 3)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("D", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' E: about y 217.75.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 4)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 4)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("E", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' F: about y 263.92, the last of six rows.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 15 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 5)}, New clsDrawInfoXYWHR() With {.X1 = XY.X + GetSize().Width - 10 + 2.5F, .Y1 = XY.Y + 10 + (y / 2) + (y * 5)}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("F", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})

        'Sheet zone scale on top (texts)
        y = (GetSize.Width - 30) / 8
        ' Column numbers: 20 plus half of 48.75 plus whole columns, so 1 is centred at x 44.375,
        ' with y 7.5 and H-7.5 as in the other builders.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 0), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 0), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("1", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 2: x 93.125.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 1), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 1), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("2", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 3: x 141.875.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 2), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 2), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("3", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 4: x 190.625, just left of the centre tick at 215.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 3), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 3), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("4", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 5: x 239.375, just right of the centre tick.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 4), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 4), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("5", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 6: x 288.125.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 5), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 5), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("6", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 7: x 336.875.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 6), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 6), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("7", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
        ' 8: x 385.625, half a column left of the inner right edge at 410.
        objSheet.DrawInfo.Add(New clsDrawInfo() With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {
 New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 7), .Y1 = XY.Y + 5 + 2.5F}, New clsDrawInfoXYWHR() With {.X1 = XY.X + 20 + (y / 2) + (y * 7), .Y1 = XY.Y + GetSize().Height - 10 + 2.5F}
}, .StyleColor = style_color_border, .StyleText = style_text, .GL_Text = New clsGLText("8", style_color_border, style_text, clsGLText.Enum_GL_TextPosition.Center_Middle)})
    End Sub


#End Region

    ''' <summary>
    ''' Serialises the layout choices and the eight title-block fields into a new Sheet element. The
    ''' element is created by xml_doc but not appended to it, so the caller decides where it goes.
    ''' XY and the DrawInfo list are not written; SetDrawInfo rebuilds the list from these settings.
    ''' </summary>
    Public Function GetXML(ByVal xml_doc As Xml.XmlDocument) As Xml.XmlElement
        Dim xml_sheet = xml_doc.CreateElement("Sheet")
        xml_sheet.SetAttribute("Name", Me.Name.ToString)
        ' Enums are written as member names through ToString, the form SetXML parses back; for
        ' example Format A3 is stored as "A3" and Orientation Portrait as "Portrait".
        xml_sheet.SetAttribute("Format", Me.Format.ToString)
        xml_sheet.SetAttribute("Orientation", Me.Orientation.ToString)
        xml_sheet.SetAttribute("Binding", Me.Binding.ToString)
        ' Title-block attributes share a TB_ prefix; SetXML reads exactly these eight names, so a
        ' rename here has to be mirrored there.
        xml_sheet.SetAttribute("TB_Title", Me.TitleBlock.Title)
        xml_sheet.SetAttribute("TB_Organization", Me.TitleBlock.Organization)
        xml_sheet.SetAttribute("TB_Client", Me.TitleBlock.Client)
        xml_sheet.SetAttribute("TB_Author", Me.TitleBlock.Author)
        xml_sheet.SetAttribute("TB_Date", Me.TitleBlock.Date)
        xml_sheet.SetAttribute("TB_DrawingNo", Me.TitleBlock.DrawingNo)
        xml_sheet.SetAttribute("TB_Rev", Me.TitleBlock.Rev)
        xml_sheet.SetAttribute("TB_Sheet", Me.TitleBlock.Sheet)
        Return xml_sheet
    End Function

    ''' <summary>
    ''' Restores a sheet from an element written by GetXML, in an order that matters: layout
    ''' properties first, then title-block coordinates from the new size, then the eight text
    ''' fields, then ReloadGL. It leaves XY and objSheet.DrawInfo untouched, so the drawing list
    ''' still shows the previous layout until SetDrawInfo runs.
    ''' </summary>
    Public Sub SetXML(ByVal xml_sheet As Xml.XmlElement)
        ' GetAttribute returns an empty string, not Nothing, when an attribute is missing, so an
        ' absent Name loads as empty rather than as "Unnamed".
        Me.Name = xml_sheet.GetAttribute("Name")
        ' Enum.Parse is case-sensitive here and throws ArgumentException on an empty or unknown
        ' name, so a missing Format, Orientation or Binding attribute stops the load partway,
        ' after Name has already changed. The Object it returns is converted to the property's
        ' enum type on assignment.
        Me.Format = System.Enum.Parse(GetType(Enum_SheetFormat), xml_sheet.GetAttribute("Format"))
        Me.Orientation = System.Enum.Parse(GetType(Enum_SheetOrientation), xml_sheet.GetAttribute("Orientation"))
        Me.Binding = System.Enum.Parse(GetType(Enum_SheetBinding), xml_sheet.GetAttribute("Binding"))
        ' Runs only after Format and Orientation are restored, because GetSize reads them; placed
        ' earlier, it would size the title block for the sheet's previous format.
        Me.TitleBlock.SetCoordinates(GetSize)
        ' Missing TB_ attributes come back as empty strings, so such elements load with blank
        ' fields instead of failing.
        Me.TitleBlock.Title = xml_sheet.GetAttribute("TB_Title")
        Me.TitleBlock.Organization = xml_sheet.GetAttribute("TB_Organization")
        Me.TitleBlock.Client = xml_sheet.GetAttribute("TB_Client")
        Me.TitleBlock.Author = xml_sheet.GetAttribute("TB_Author")
        Me.TitleBlock.Date = xml_sheet.GetAttribute("TB_Date")
        Me.TitleBlock.DrawingNo = xml_sheet.GetAttribute("TB_DrawingNo")
        Me.TitleBlock.Rev = xml_sheet.GetAttribute("TB_Rev")
        Me.TitleBlock.Sheet = xml_sheet.GetAttribute("TB_Sheet")
        ' Comes last, after the coordinates and all eight fields have been assigned; moving it
        ' earlier would let it run while some fields still hold their values from before the load.
        Me.TitleBlock.ReloadGL()
    End Sub

End Class
