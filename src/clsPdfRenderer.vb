' Prints a project into a PDF document with PDFsharp. Render adds one page per sheet, sized from
' the sheet's millimetre dimensions. On each page it draws the sheet frame and title block, then
' every project object through DrawObject, which sends each draw-info entry to a primitive helper.
' All helpers paint through the shared _gfx of the current page, convert millimetres to points,
' and choose between filling and stroking by colour alpha and border size. Render must run before
' Save, which writes the file, shows a warning on failure and returns False; a second Render call
' appends more pages to the same document.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Public Class clsPdfRenderer

    ''' <summary>
    ''' Font sizes from clsStyleText are divided by this factor before an XFont is built, so a size
    ''' of 25 prints as a 10-point font.
    ''' </summary>
    Private Const PdfFontScaleFactor As Single = 2.5F
    Private Const ImageScaleQuality As Single = 10.0F

    ''' <summary>
    ''' Lives as long as the renderer and collects the pages of every Render call until Save writes
    ''' them.
    ''' </summary>
    Private _doc As PdfDocument
    ''' <summary>
    ''' Points at the page being drawn; it is replaced for each sheet in Render.
    ''' </summary>
    Private _page As PdfPage
    ''' <summary>
    ''' Graphics of the current page, shared by all Draw helpers, which can paint only after Render
    ''' has created it for a page.
    ''' </summary>
    Private _gfx As XGraphics

    ''' <summary>
    ''' The Core build of PDFsharp finds no font by itself, so the font resolver is set once, before
    ''' the first renderer draws any text.
    ''' </summary>
    Shared Sub New()
        GlobalFontSettings.FontResolver = New clsPdfFontResolver()
    End Sub

    ''' <summary>
    ''' Maps the font names the code uses (Arial, Arial Narrow, Courier New) with bold and italic to
    ''' their metric twins in Debian's fonts-liberation. Any other name gets Liberation Sans.
    ''' </summary>
    Private Class clsPdfFontResolver
        Implements IFontResolver

        Private Const FontFolder As String = "/usr/share/fonts/truetype/liberation/"

        ''' <summary>
        ''' Matching is exact and case-sensitive. "Arial" falls to the Else branch on purpose, but
        ''' "arial narrow" in lower case also ends up as Liberation Sans rather than the narrow
        ''' face.
        ''' </summary>
        Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Dim face As String
            Select Case familyName
                Case "Arial Narrow" : face = "LiberationSansNarrow"
                Case "Courier New" : face = "LiberationMono"
                Case Else : face = "LiberationSans"
            End Select
            ' The face name is the font file's name without ".ttf", e.g. "LiberationSans-BoldItalic".
            If bold OrElse italic Then
                ' Bold and italic give "-BoldItalic", bold alone gives "-Bold" and italic alone
                ' gives "-Italic". The suffix order must match the font file names that GetFont
                ' loads.
                face &= "-" & If(bold, "Bold", "") & If(italic, "Italic", "")
            Else
                face &= "-Regular"
            End If
            Return New FontResolverInfo(face)
        End Function

        ''' <summary>
        ''' Receives the face name built by ResolveTypeface and loads the matching file from the
        ''' fixed folder. File.ReadAllBytes throws if that file does not exist, so text drawing
        ''' fails on a machine without these fonts.
        ''' </summary>
        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(FontFolder & faceName & ".ttf")
        End Function
    End Class

    ''' <summary>
    ''' Creates one empty document. The layout and page mode only tell a PDF viewer how to show
    ''' pages; they do not change the drawing.
    ''' </summary>
    Public Sub New()
        _doc = New PdfDocument()
        _doc.PageLayout = PdfSharp.Pdf.PdfPageLayout.OneColumn
        _doc.PageMode = PdfSharp.Pdf.PdfPageMode.UseNone
    End Sub

    ''' <summary>
    ''' For each sheet, adds a page, draws the sheet itself and then every project object onto it.
    ''' Objects are drawn in list order, so later objects paint over earlier ones.
    ''' </summary>
    Public Sub Render(ByVal project As clsProject)
        For Each _sheet As clsSheet In project.Sheets
            _page = _doc.AddPage()
            ' Sheet sizes are in millimetres and PDF pages are in points, so both dimensions go
            ' through XUnit.FromMillimeter.
            _page.Width = MmToXUnit(_sheet.GetWidth())
            _page.Height = MmToXUnit(_sheet.GetHeight())
            ' A fresh XGraphics per page; every Draw helper called afterwards paints on this page
            ' until the next sheet replaces it.
            _gfx = XGraphics.FromPdfPage(_page)

            ' The sheet frame is drawn before the objects so that objects appear on top of it.
            DrawSheet(project, _sheet)

            ' The whole object list is passed for every sheet; GetPositionInSheet maps each
            ' object's project coordinates into this sheet.
            For Each _obj As clsObject In project.Objects
                DrawObject(project, _sheet, _obj)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the document and returns True on success. Any failure is reported in a warning box
    ''' and the function returns False, so callers only need the Boolean.
    ''' </summary>
    Public Function Save(ByVal filename As String) As Boolean
        Try
            _doc.Save(filename)
            Return True
        Catch ex As System.IO.IOException
            ' An IOException is reported as the file being open in another program, which is the
            ' usual cause of a sharing failure on an existing PDF.
            MessageBox.Show("The PDF file is currently open." & vbCrLf &
                "Please close it and try again.", "ValleTro",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As UnauthorizedAccessException
            ' UnauthorizedAccessException does not derive from IOException, so it needs its own
            ' Catch, ahead of the general one.
            MessageBox.Show("Unable to save the PDF file." & vbCrLf &
                "Please check that the file is not open and " &
                "that you have write permissions.", "ValleTro",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            ' Any other exception lands here, and its message is shown to the user.
            MessageBox.Show("Unable to save the PDF file." & vbCrLf &
                "Error: " & ex.Message, "ValleTro",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' Reached only after one of the Catch blocks has shown its message.
        Return False
    End Function

#Region "Private Methods"

    ''' <summary>
    ''' Every coordinate and size in this class is in millimetres; callers take .Point from the
    ''' result, so 25.4 mm becomes 72 points.
    ''' </summary>
    Private Function MmToXUnit(ByVal mm As Single) As XUnit
        Return XUnit.FromMillimeter(mm)
    End Function

    ''' <summary>
    ''' Converts both coordinates of a millimetre point into a PDFsharp point.
    ''' </summary>
    Private Function MmToXPoint(ByVal pt As PointF) As XPoint
        Return New XPoint(MmToXUnit(pt.X).Point, MmToXUnit(pt.Y).Point)
    End Function

    ''' <summary>
    ''' Alpha is carried over, which is what lets the helpers treat A = 0 as "do not draw this fill
    ''' or border".
    ''' </summary>
    Private Function ToXColor(ByVal color As Color) As XColor
        Return XColor.FromArgb(color.A, color.R, color.G, color.B)
    End Function

    ''' <summary>
    ''' Maps a border size to the width passed straight to XPen, without millimetre conversion. The
    ''' steps grow by 0.4: Px3 gives 1.2.
    ''' </summary>
    Private Function PrintingBorserSize(ByVal border_size As clsStyleShape.Enum_StyleShape_BorderSize) As Single
        'printing correction because 0,2mm outsite shape size for each side => if border color + size is defined in Project: border automatically increase 0,2mm
        Select Case border_size
            ' The Draw helpers never build a pen when the size is None, so this 0 value is not
            ' used by them.
            Case clsStyleShape.Enum_StyleShape_BorderSize.None : Return 0
            Case clsStyleShape.Enum_StyleShape_BorderSize.Px1 : Return 0.4F
            Case clsStyleShape.Enum_StyleShape_BorderSize.Px2 : Return 0.8F
            Case clsStyleShape.Enum_StyleShape_BorderSize.Px3 : Return 1.2F
            Case clsStyleShape.Enum_StyleShape_BorderSize.Px4 : Return 1.6F
            Case clsStyleShape.Enum_StyleShape_BorderSize.Px5 : Return 2
            ' Any size not listed reuses the Px1 value of 0.4 through a recursive call.
            Case Else : Return PrintingBorserSize(clsStyleShape.Enum_StyleShape_BorderSize.Px1)
        End Select
    End Function

    ''' <summary>
    ''' The border colour and width come from the two style objects. The dash pattern depends on
    ''' BorderStyle, and any style not listed keeps the pen as constructed.
    ''' </summary>
    Private Function CreateXPen_ForBorder(ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape) As XPen
        Dim pen As XPen = New XPen(ToXColor(style_color.BorderColor), PrintingBorserSize(style_shape.BorderSize))
        Select Case style_shape.BorderStyle
            ' Dotted alternates equal dash and gap, Dashed uses longer equal dashes, and Mixed
            ' repeats a long dash followed by two short dots, each with a gap.
            Case clsStyleShape.Enum_StyleShape_BorderStyle.Dotted : pen.DashPattern = {1, 1}
            Case clsStyleShape.Enum_StyleShape_BorderStyle.Dashed : pen.DashPattern = {4, 4}
            Case clsStyleShape.Enum_StyleShape_BorderStyle.Mixed : pen.DashPattern = {8, 2, 1, 2, 1, 2}
            Case clsStyleShape.Enum_StyleShape_BorderStyle.Solid : pen.DashStyle = XDashStyle.Solid
        End Select
        Return pen
    End Function

    ''' <summary>
    ''' The brush for shape interiors uses FillColor.
    ''' </summary>
    Private Function CreateXSolidBrush_ForFill(ByVal style_color As clsStyleColor) As XSolidBrush
        Return New XSolidBrush(ToXColor(style_color.FillColor))
    End Function

    ''' <summary>
    ''' Text is coloured with BorderColor, not FillColor; in DrawText a visible FillColor instead
    ''' sends the text to the bitmap path.
    ''' </summary>
    Private Function CreateXSolidBrush_ForText(ByVal style_color As clsStyleColor) As XSolidBrush
        Return New XSolidBrush(ToXColor(style_color.BorderColor))
    End Function

    ''' <summary>
    ''' Draws the sheet frame from a copy of the sheet's own object, then writes the eight
    ''' title-block fields, each at its own point and anchor with the block's shared styles.
    ''' </summary>
    Private Sub DrawSheet(ByVal project As clsProject, ByVal sheet As clsSheet)
        ' Works on a clone so that dropping the first draw-info entry does not change the sheet
        ' object held by the project.
        Dim obj As clsObject = sheet.objSheet.Clone
        obj.DrawInfo.RemoveAt(0)
        DrawObject(project, sheet, obj)

        With sheet.TitleBlock
            ' Each title-block field goes through DrawText, so its anchor, margin and choice
            ' between vector text and bitmap text follow the same rules as object text.
            DrawText(.TitlePtF.X, .TitlePtF.Y, .TitleGL.Text, .TitleGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.OrganizationPtF.X, .OrganizationPtF.Y, .OrganizationGL.Text, .OrganizationGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.ClientPtF.X, .ClientPtF.Y, .ClientGL.Text, .ClientGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.AuthorPtF.X, .AuthorPtF.Y, .AuthorGL.Text, .AuthorGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.DatePtF.X, .DatePtF.Y, .DateGL.Text, .DateGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.DrawingNoPtF.X, .DrawingNoPtF.Y, .DrawingNoGL.Text, .DrawingNoGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.RevPtF.X, .RevPtF.Y, .RevGL.Text, .RevGL.GL_TextPosition, .StyleColor, .StyleText)
            DrawText(.SheetPtF.X, .SheetPtF.Y, .SheetGL.Text, .SheetGL.GL_TextPosition, .StyleColor, .StyleText)
        End With

    End Sub

    ''' <summary>
    ''' Draws one object: an optional rotate or mirror transform about a pivot, then its draw-info
    ''' primitives, node labels and markers, and finally its ID label. Every point is the object's
    ''' XY plus a local offset, mapped by GetPositionInSheet and then converted to points by the
    ''' helpers.
    ''' </summary>
    Private Sub DrawObject(ByVal project As clsProject, ByVal sheet As clsSheet, ByVal obj As clsObject)

        ' Records whether Save was called, so that Restore at the end runs only then and the
        ' graphics state stack stays balanced.
        Dim _rotation_applied As Boolean = False
        If obj.Rotation <> 0 OrElse obj.FlippedHorizontally OrElse obj.FlippedVertically Then
            ' Saves the current transform so that the rotation and mirroring below affect only
            ' this object.
            _gfx.Save()

            ' A text or image object pivots about its first draw info's first point, and any other
            ' object pivots about its own XY. A rotated or mirrored text or image object therefore
            ' needs DrawInfo(0) to hold at least one XYWHR entry.
            If obj.IsText OrElse obj.IsImage Then
                Dim txt_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1,
                            obj.XY.Y + obj.DrawInfo(0).XYWHR(0).Y1), sheet)
                ' Moves the origin to the pivot, so that the scale and rotation below act around
                ' the pivot and not around the page corner.
                _gfx.TranslateTransform(MmToXUnit(txt_PositionInSheet.X).Point, MmToXUnit(txt_PositionInSheet.Y).Point)
            Else
                Dim txt_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X, obj.XY.Y), sheet)
                _gfx.TranslateTransform(MmToXUnit(txt_PositionInSheet.X).Point, MmToXUnit(txt_PositionInSheet.Y).Point)
            End If

            If obj.FlippedHorizontally OrElse obj.FlippedVertically Then
                ' A factor of -1 mirrors that axis and 1 leaves it unchanged; because the origin
                ' is at the pivot, the pivot itself stays in place.
                _gfx.ScaleTransform(If(obj.FlippedHorizontally, -1, 1), If(obj.FlippedVertically, -1, 1))
            End If

            If obj.Rotation <> 0 Then
                ' Rotation is in degrees, as XGraphics.RotateTransform expects.
                _gfx.RotateTransform(obj.Rotation)
            End If

            If obj.IsText OrElse obj.IsImage Then
                Dim txt_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1,
                            obj.XY.Y + obj.DrawInfo(0).XYWHR(0).Y1), sheet)
                ' Moves the origin back by the same pivot offset. The net transform leaves the
                ' pivot fixed: a pivot at (50, 30) mm prints at (50, 30) while the rest of the
                ' object turns around it.
                _gfx.TranslateTransform(-MmToXUnit(txt_PositionInSheet.X).Point, -MmToXUnit(txt_PositionInSheet.Y).Point)
            Else
                Dim txt_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X, obj.XY.Y), sheet)
                _gfx.TranslateTransform(-MmToXUnit(txt_PositionInSheet.X).Point, -MmToXUnit(txt_PositionInSheet.Y).Point)
            End If
            _rotation_applied = True
        End If

        ' Entries are drawn in list order, so a later entry paints over an earlier one.
        For Each _di As clsDrawInfo In obj.DrawInfo

            ' Entries in state Always are always printed. Any other entry is printed only when its
            ' state matches obj.DrawInfoState, as on screen.
            If _di.State = Enum_DrawInfoState.Always OrElse _di.State = obj.DrawInfoState Then

                ' Each XYWHR entry is an independent segment from (X1, Y1) to (X2, Y2).
                If _di.Primitive = Enum_DrawInfoPrimitive.Line Then

                    For Each _xywhr In _di.XYWHR
                        Dim line_pt1_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Dim line_pt2_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X2,
                            obj.XY.Y + _xywhr.Y2), sheet)
                        Me.DrawLine(line_pt1_PositionInSheet.X,
                                    line_pt1_PositionInSheet.Y,
                                    line_pt2_PositionInSheet.X,
                                    line_pt2_PositionInSheet.Y,
                                    _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.LineStrip Then

                    ' Joins the (X1, Y1) points of consecutive entries: three entries give two
                    ' segments, and a single entry draws nothing. pm_last is read only from the
                    ' second entry on.
                    Dim pm_last As New PointF(0, 0)
                    For i = 0 To _di.XYWHR.Count - 1
                        If i > 0 Then
                            Dim line_pt1_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + pm_last.X,
                                obj.XY.Y + pm_last.Y), sheet)
                            Dim line_pt2_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _di.XYWHR(i).X1,
                                obj.XY.Y + _di.XYWHR(i).Y1), sheet)
                            Me.DrawLine(line_pt1_PositionInSheet.X,
                                    line_pt1_PositionInSheet.Y,
                                    line_pt2_PositionInSheet.X,
                                    line_pt2_PositionInSheet.Y,
                                    _di.StyleColor, _di.StyleShape)
                        End If
                        ' Keeps the local point, not the sheet point, because the next segment
                        ' adds obj.XY and maps again.
                        pm_last.X = _di.XYWHR(i).X1
                        pm_last.Y = _di.XYWHR(i).Y1
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.LineLoop Then

                    ' Collects every entry's (X1, Y1) as one polygon; DrawPolygon closes it back
                    ' to the first point.
                    Dim pm_list As New List(Of PointF)
                    For Each pm In _di.XYWHR
                        pm_list.Add(project.GetPositionInSheet(New PointF(obj.XY.X + pm.X1,
                            obj.XY.Y + pm.Y1), sheet))
                    Next
                    Me.DrawPolygon(pm_list, _di.StyleColor, _di.StyleShape)

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.Square Then

                    ' Only the corner goes through GetPositionInSheet; width and height are passed
                    ' as millimetre lengths unchanged.
                    For Each _xywhr In _di.XYWHR
                        Dim rect_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawRectangle(rect_PositionInSheet.X,
                                         rect_PositionInSheet.Y,
                                         _xywhr.Width,
                                         _xywhr.Height,
                                         _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.SquareRounded Then

                    ' Same placement as Square, drawn with rounded corners.
                    For Each _xywhr In _di.XYWHR
                        Dim troundedrect_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawRectangleRounded(troundedrect_PositionInSheet.X,
                                                troundedrect_PositionInSheet.Y,
                                                _xywhr.Width,
                                                _xywhr.Height,
                                                _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.Rectangle Then

                    ' Drawn exactly like Square: top-left corner plus width and height.
                    For Each _xywhr In _di.XYWHR
                        Dim rect_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawRectangle(rect_PositionInSheet.X,
                                         rect_PositionInSheet.Y,
                                         _xywhr.Width,
                                         _xywhr.Height,
                                         _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.RectangleRounded Then

                    For Each _xywhr In _di.XYWHR
                        Dim roundedrect_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawRectangleRounded(roundedrect_PositionInSheet.X,
                                                roundedrect_PositionInSheet.Y,
                                                _xywhr.Width,
                                                _xywhr.Height,
                                                _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.Circle Then

                    ' (X1, Y1) is the centre, and RadiusX is used for both axes, so the result is
                    ' always round.
                    For Each _xywhr In _di.XYWHR
                        Dim circle_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawEllipse(circle_PositionInSheet.X,
                                       circle_PositionInSheet.Y,
                                       _xywhr.RadiusX,
                                       _xywhr.RadiusX,
                                       _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.Ellipse Then

                    For Each _xywhr In _di.XYWHR
                        Dim ellips_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawEllipse(ellips_PositionInSheet.X,
                                       ellips_PositionInSheet.Y,
                                       _xywhr.RadiusX,
                                       _xywhr.RadiusY,
                                       _di.StyleColor, _di.StyleShape)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.ArcOpen OrElse _di.Primitive = Enum_DrawInfoPrimitive.ArcClosed OrElse _di.Primitive = Enum_DrawInfoPrimitive.ArcClosedByCenter Then

                    ' All three arc kinds share centre, radii, start angle and sweep; DrawArc
                    ' picks the outline from the primitive value passed along.
                    For Each _xywhr In _di.XYWHR
                        Dim arc_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawArc(arc_PositionInSheet.X,
                                   arc_PositionInSheet.Y,
                                   _xywhr.RadiusX,
                                   _xywhr.RadiusY,
                                   _xywhr.ArcStart,
                                   _xywhr.ArcSize,
                                   _di.StyleColor, _di.StyleShape, _di.Primitive)
                    Next

                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.Text Then

                    ' The same GL_Text is printed once for each XYWHR entry, each time at that
                    ' entry's point.
                    For Each _xywhr In _di.XYWHR
                        Dim text_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)
                        Me.DrawText(text_PositionInSheet.X,
                                   text_PositionInSheet.Y,
                                   _di.GL_Text.Text,
                                   _di.GL_Text.GL_TextPosition,
                                   _di.StyleColor, _di.StyleText)
                    Next
                ElseIf _di.Primitive = Enum_DrawInfoPrimitive.Image Then

                    ' The same bitmap is drawn once per entry, sized by that entry's Width and
                    ' Height.
                    For Each _xywhr In _di.XYWHR
                        Dim text_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + _xywhr.X1,
                            obj.XY.Y + _xywhr.Y1), sheet)

                        Me.DrawImage(text_PositionInSheet.X,
                                   text_PositionInSheet.Y,
                                   _xywhr.Width,
                                   _xywhr.Height,
                                   _di.GL_Image.Img,
                                   _di.GL_Image.GL_ImagePosition)
                    Next
                Else
                    MessageBox.Show("Missing primitive in PDF Render()")
                End If

            End If
        Next

        ' Index-based so that the power-line check below can tell the first and last node apart.
        For i As Integer = 0 To obj.DrawNode.Count - 1
            'control
            If obj.DrawNode(i).GL_Text IsNot Nothing AndAlso obj.DrawNode(i).Visible Then
                ' Label position is the object XY, plus the node XY, plus the label's own offset.
                Dim text_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + obj.DrawNode(i).XY.X + obj.DrawNode(i).GL_Text.Offset.X,
                            obj.XY.Y + obj.DrawNode(i).XY.Y + obj.DrawNode(i).GL_Text.Offset.Y), sheet)

                Me.DrawText(text_PositionInSheet.X,
                           text_PositionInSheet.Y,
                           obj.DrawNode(i).GL_Text.Text,
                           obj.DrawNode(i).GL_Text.GL_TextPosition,
                           obj.DrawNode(i).StyleColor, obj.DrawNode(i).StyleText)
            End If

            'node marker
            If obj.IsMounting OrElse project.PrjForm.ShowTerminals Then
                ' Power-line objects get markers only on their first and last node; every other
                ' object gets them on all nodes.
                If Not (obj.IsPowerLineSchematic OrElse obj.IsPowerLineMounting) OrElse (i = 0 OrElse i = obj.DrawNode.Count - 1) Then
                    ' Objects in the two energy meter categories get markers only on nodes with ID
                    ' up to 2 (Mounting_EnergyMetLN, Mounting2D_EnergyMetLN) or up to 4
                    ' (Mounting_EnergyMetLLLN, Mounting2D_EnergyMetLLLN), as on screen. Any other
                    ' type in those categories gets no markers at all.
                    If Not (project.SimuTool_ObjSimuCategory(obj) = clsProject.Enum_ObjSimuCategory.EnergyMeterMFase OrElse project.SimuTool_ObjSimuCategory(obj) = clsProject.Enum_ObjSimuCategory.EnergyMeterTFase) OrElse ((obj.Type = mdl_Object.Enum_ObjType.Mounting_EnergyMetLN AndAlso obj.DrawNode(i).ID <= 2) OrElse (obj.Type = mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLN AndAlso obj.DrawNode(i).ID <= 2) OrElse (obj.Type = mdl_Object.Enum_ObjType.Mounting_EnergyMetLLLN AndAlso obj.DrawNode(i).ID <= 4) OrElse (obj.Type = mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLLLN AndAlso obj.DrawNode(i).ID <= 4)) Then
                        ' The marker sits exactly on the node, with no label offset.
                        Dim ptm_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + obj.DrawNode(i).XY.X,
                            obj.XY.Y + obj.DrawNode(i).XY.Y), sheet)
                        Dim style_color As clsStyleColor = New clsStyleColor().WithDrawNodeLinkedStyle()
                        ' A 0.3 mm radius gives a dot 0.6 mm across, with the linked-node colours
                        ' and a default shape style.
                        Me.DrawEllipse(ptm_PositionInSheet.X,
                                       ptm_PositionInSheet.Y,
                                       0.3F,
                                       0.3F,
                                       style_color, New clsStyleShape)
                    End If
                End If
            End If
        Next

        ' The ID label is drawn last, so it sits on top of the object's primitives and markers.
        If obj.DrawID IsNot Nothing Then

            Dim text_PositionInSheet As PointF = project.GetPositionInSheet(New PointF(obj.XY.X + obj.DrawID.XY.X,
                            obj.XY.Y + obj.DrawID.XY.Y), sheet)

            Me.DrawText(text_PositionInSheet.X,
                       text_PositionInSheet.Y,
                       obj.DrawID.GL_Text.Text,
                       obj.DrawID.GL_Text.GL_TextPosition,
                       obj.DrawID.StyleColor, obj.DrawID.StyleText)
        End If

        ' Pops the transform pushed by Save, so the next object starts untransformed.
        If _rotation_applied Then _gfx.Restore()

    End Sub

    ''' <summary>
    ''' Nothing is drawn when the border is fully transparent or its size is None.
    ''' </summary>
    Private Sub DrawLine(ByVal startX_mm As Single, ByVal startY_mm As Single, ByVal endX_mm As Single, ByVal endY_mm As Single,
                         ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)
        If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
            Dim _xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
            _gfx.DrawLine(_xpen, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(endX_mm).Point, MmToXUnit(endY_mm).Point)
        End If
    End Sub

    ''' <summary>
    ''' Converts the millimetre vertices to points, then fills, strokes or does both depending on
    ''' which colours are visible. With neither visible, nothing is drawn.
    ''' </summary>
    Private Sub DrawPolygon(ByVal pt_vertices As List(Of PointF),
                            ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)

        Dim vertices As New List(Of XPoint)
        For Each pm As PointF In pt_vertices
            vertices.Add(New XPoint(MmToXUnit(pm.X).Point, MmToXUnit(pm.Y).Point))
        Next

        ' Fill is decided first; the inner test then chooses between fill with outline and fill
        ' alone.
        If style_color.FillColor.A > 0 Then
            Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                ' Winding fill mode fills self-intersecting areas too, not just alternate regions.
                _gfx.DrawPolygon(xpen, xbrush, vertices.ToArray(), XFillMode.Winding)
            Else
                _gfx.DrawPolygon(xbrush, vertices.ToArray(), XFillMode.Winding)
            End If
        Else
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawPolygon(xpen, vertices.ToArray())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same fill and border decision as DrawPolygon, applied to the top-left corner plus width and
    ''' height.
    ''' </summary>
    Private Sub DrawRectangle(ByVal startX_mm As Single, ByVal startY_mm As Single, ByVal width_mm As Single, ByVal height_mm As Single,
                              ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)

        If style_color.FillColor.A > 0 Then
            Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawRectangle(xpen, xbrush, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(width_mm).Point, MmToXUnit(height_mm).Point)
            Else
                _gfx.DrawRectangle(xbrush, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(width_mm).Point, MmToXUnit(height_mm).Point)
            End If
        Else
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawRectangle(xpen, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(width_mm).Point, MmToXUnit(height_mm).Point)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same decisions as DrawRectangle. The corner rounding is a fixed 3 mm in both directions,
    ''' whatever the rectangle's size.
    ''' </summary>
    Private Sub DrawRectangleRounded(ByVal startX_mm As Single, ByVal startY_mm As Single, ByVal width_mm As Single, ByVal height_mm As Single,
                              ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)

        If style_color.FillColor.A > 0 Then
            Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawRoundedRectangle(xpen, xbrush, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(width_mm).Point, MmToXUnit(height_mm).Point, MmToXUnit(3).Point, MmToXUnit(3).Point)
            Else
                _gfx.DrawRoundedRectangle(xbrush, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(width_mm).Point, MmToXUnit(height_mm).Point, MmToXUnit(3).Point, MmToXUnit(3).Point)
            End If
        Else
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawRoundedRectangle(xpen, MmToXUnit(startX_mm).Point, MmToXUnit(startY_mm).Point, MmToXUnit(width_mm).Point, MmToXUnit(height_mm).Point, MmToXUnit(3).Point, MmToXUnit(3).Point)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes a centre and radii but PDFsharp wants a bounding box: centre (10, 10) with radius 2
    ''' gives a box at (8, 8) that is 4 mm wide and high.
    ''' </summary>
    Private Sub DrawEllipse(ByVal centerX_mm As Single, ByVal centerY_mm As Single, ByVal radiusX_mm As Single, ByVal radiusY_mm As Single,
                            ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)

        If style_color.FillColor.A > 0 Then
            Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawEllipse(xpen, xbrush, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point)
            Else
                _gfx.DrawEllipse(xbrush, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point)
            End If
        Else
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                _gfx.DrawEllipse(xpen, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The arc is described by its bounding box (centre minus radius, twice the radius) plus a
    ''' start angle and sweep in degrees, and the primitive value picks one of three outlines.
    ''' </summary>
    Private Sub DrawArc(ByVal centerX_mm As Single, ByVal centerY_mm As Single, ByVal radiusX_mm As Single, ByVal radiusY_mm As Single,
                        ByVal arc_start As Single, ByVal arc_size As Single,
                        ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape, ByVal style_arc As Enum_DrawInfoPrimitive)

        If style_arc = Enum_DrawInfoPrimitive.ArcOpen Then

            Dim _path As XGraphicsPath = New XGraphicsPath()
            ' For an open arc the closed path is used only for filling: CloseFigure adds the
            ' chord, so the fill covers the segment between curve and chord.
            _path.AddArc(MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point, arc_start, arc_size)
            _path.CloseFigure()
            If style_color.FillColor.A > 0 Then
                Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
                _gfx.DrawPath(xbrush, _path)
            End If
            If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                ' The border strokes only the curve, so the chord added for the fill stays
                ' invisible.
                _gfx.DrawArc(xpen, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point, arc_start, arc_size)
            End If

        ElseIf style_arc = Enum_DrawInfoPrimitive.ArcClosed Then

            ' For a closed arc the same chord-closed path is both filled and stroked, so the chord
            ' line is visible.
            Dim _path As XGraphicsPath = New XGraphicsPath()
            _path.AddArc(MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point, arc_start, arc_size)
            _path.CloseFigure()
            If style_color.FillColor.A > 0 Then
                Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
                If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                    Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                    _gfx.DrawPath(xpen, xbrush, _path)
                Else
                    _gfx.DrawPath(xbrush, _path)
                End If
            Else
                If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                    Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                    _gfx.DrawPath(xpen, _path)
                End If
            End If

        ElseIf style_arc = Enum_DrawInfoPrimitive.ArcClosedByCenter Then

            ' For an arc closed by centre, DrawPie joins both arc ends to the centre, giving a pie
            ' slice.
            If style_color.FillColor.A > 0 Then
                Dim xbrush As XBrush = CreateXSolidBrush_ForFill(style_color)
                If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                    Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                    _gfx.DrawPie(xpen, xbrush, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point, arc_start, arc_size)
                Else
                    _gfx.DrawPie(xbrush, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point, arc_start, arc_size)
                End If
            Else
                If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
                    Dim xpen As XPen = CreateXPen_ForBorder(style_color, style_shape)
                    _gfx.DrawPie(xpen, MmToXUnit(centerX_mm - radiusX_mm).Point, MmToXUnit(centerY_mm - radiusY_mm).Point, MmToXUnit(radiusX_mm * 2.0F).Point, MmToXUnit(radiusY_mm * 2.0F).Point, arc_start, arc_size)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Prints a string either as vector text, when the fill is transparent and the text has no CR,
    ''' LF or tab, or otherwise as a rendered bitmap. Both paths anchor the result to the given
    ''' point by the nine-way position.
    ''' </summary>
    Private Sub DrawText(ByVal positionX_mm As Single, ByVal positionY_mm As Single, ByVal text As String, ByVal gl_textposition As clsGLText.Enum_GL_TextPosition,
                         ByVal style_color As clsStyleColor, ByVal style_text As clsStyleText)

        ' Only single-line text with no background colour can use DrawString; multiline text and
        ' text with a fill colour need the bitmap path.
        If style_color.FillColor.A = 0 AndAlso text.IndexOfAny(New Char() {ControlChars.Cr, ControlChars.Lf, ControlChars.Tab}) = -1 Then
            'Print text as standard XFont object

            Dim fstyle As XFontStyleEx = XFontStyleEx.Regular
            If style_text.Bold Then fstyle = fstyle Or XFontStyleEx.Bold
            If style_text.Italic Then fstyle = fstyle Or XFontStyleEx.Italic
            If style_text.Underline Then fstyle = fstyle Or XFontStyleEx.Underline
            ' The font name and size come from the style; the size divided by 2.5 gives the point
            ' size passed to XFont.
            Dim xfont As XFont = New XFont(style_text.GetFontNameCurrentDescription, CSng(style_text.GetFontSizeCurrentDescription) / PdfFontScaleFactor, fstyle)
            Dim xbrush As XBrush = CreateXSolidBrush_ForText(style_color)

            'text with standard margin inside cell (100mm/250TWIPS => 0,4mm)
            Dim mrgX As Single = 100 / 250
            ' Margins are 0.4 mm horizontally and 0.2 mm vertically, and they always push the text
            ' inward from the anchor.
            Dim mrgY As Single = 50 / 250
            ' Center is kept if the position matches none of the cases, so the text is centred on
            ' the point with no margin.
            Dim xstrformat As XStringFormat = XStringFormats.Center
            Select Case gl_textposition
                Case clsGLText.Enum_GL_TextPosition.Left_Top
                    ' Example: a Left_Top anchor at (10, 20) mm prints from (10.4, 20.2) with the
                    ' top-left alignment.
                    positionX_mm += mrgX
                    positionY_mm += mrgY
                    xstrformat = XStringFormats.TopLeft
                Case clsGLText.Enum_GL_TextPosition.Left_Middle
                    positionX_mm += mrgX
                    xstrformat = XStringFormats.CenterLeft
                Case clsGLText.Enum_GL_TextPosition.Left_Bottom
                    positionX_mm += mrgX
                    positionY_mm -= mrgY
                    xstrformat = XStringFormats.BottomLeft
                Case clsGLText.Enum_GL_TextPosition.Center_Top
                    positionY_mm += mrgY
                    xstrformat = XStringFormats.TopCenter
                Case clsGLText.Enum_GL_TextPosition.Center_Middle
                    xstrformat = XStringFormats.Center
                Case clsGLText.Enum_GL_TextPosition.Center_Bottom
                    positionY_mm -= mrgY
                    xstrformat = XStringFormats.BottomCenter
                Case clsGLText.Enum_GL_TextPosition.Right_Top
                    positionX_mm -= mrgX
                    positionY_mm += mrgY
                    xstrformat = XStringFormats.TopRight
                Case clsGLText.Enum_GL_TextPosition.Right_Middle
                    positionX_mm -= mrgX
                    xstrformat = XStringFormats.CenterRight
                Case clsGLText.Enum_GL_TextPosition.Right_Bottom
                    positionX_mm -= mrgX
                    positionY_mm -= mrgY
                    xstrformat = XStringFormats.BottomRight
            End Select
            ' The point given to DrawString is the anchor that the string format aligns to, not
            ' always the top-left corner of the text.
            _gfx.DrawString(text, xfont, xbrush, MmToXUnit(positionX_mm).Point, MmToXUnit(positionY_mm).Point, xstrformat)

        Else
            'Print text as multiline text or colored/filled text by an image
            Using _bmp As Bitmap = mdl_tool_text.ToolText_GetBitmap(text, style_color, style_text, 1000), _ms As New MemoryStream()
                ' The bitmap is encoded as PNG into memory, because XImage.FromStream reads from a
                ' stream.
                _bmp.Save(_ms, ImageFormat.Png)
                ' Rewinds the stream; after Save the position is at the end, and FromStream would
                ' otherwise find no data.
                _ms.Position = 0
                Using _ximg = XImage.FromStream(_ms)
                    Dim _ptm As PointF

                    ' Starts the corner at (0, 0) before the position cases set it.
                    _ptm = Nothing
                    Select Case gl_textposition
                        Case clsGLText.Enum_GL_TextPosition.Left_Top
                            _ptm.X = positionX_mm
                            _ptm.Y = positionY_mm
                        Case clsGLText.Enum_GL_TextPosition.Left_Middle
                            _ptm.X = positionX_mm
                            ' The bitmap is sized at 100 pixels per millimetre: a height of 250
                            ' pixels is 2.5 mm, so Left_Middle moves the top edge up by 1.25 mm.
                            ' No inner margin is added on this path.
                            _ptm.Y = CSng(positionY_mm - _ximg.PixelHeight / 10 / 10 / 2.0)
                        Case clsGLText.Enum_GL_TextPosition.Left_Bottom
                            _ptm.X = positionX_mm
                            _ptm.Y = CSng(positionY_mm - _ximg.PixelHeight / 10 / 10)
                        Case clsGLText.Enum_GL_TextPosition.Center_Top
                            _ptm.X = CSng(positionX_mm - _ximg.PixelWidth / 10 / 10 / 2.0)
                            _ptm.Y = positionY_mm
                        Case clsGLText.Enum_GL_TextPosition.Center_Middle
                            _ptm.X = CSng(positionX_mm - _ximg.PixelWidth / 10 / 10 / 2.0)
                            _ptm.Y = CSng(positionY_mm - _ximg.PixelHeight / 10 / 10 / 2.0)
                        Case clsGLText.Enum_GL_TextPosition.Center_Bottom
                            _ptm.X = CSng(positionX_mm - _ximg.PixelWidth / 10 / 10 / 2.0)
                            _ptm.Y = CSng(positionY_mm - _ximg.PixelHeight / 10 / 10)
                        Case clsGLText.Enum_GL_TextPosition.Right_Top
                            _ptm.X = CSng(positionX_mm - _ximg.PixelWidth / 10 / 10)
                            _ptm.Y = positionY_mm
                        Case clsGLText.Enum_GL_TextPosition.Right_Middle
                            _ptm.X = CSng(positionX_mm - _ximg.PixelWidth / 10 / 10)
                            _ptm.Y = CSng(positionY_mm - _ximg.PixelHeight / 10 / 10 / 2.0)
                        Case clsGLText.Enum_GL_TextPosition.Right_Bottom
                            _ptm.X = CSng(positionX_mm - _ximg.PixelWidth / 10 / 10)
                            _ptm.Y = CSng(positionY_mm - _ximg.PixelHeight / 10 / 10)
                    End Select

                    ' Drawn at the same 100-pixels-per-millimetre size used for anchoring: a 500 ×
                    ' 250 pixel bitmap covers 5 × 2.5 mm.
                    _gfx.DrawImage(_ximg, MmToXUnit(_ptm.X).Point, MmToXUnit(_ptm.Y).Point, MmToXUnit(CSng(_ximg.PixelWidth / 10 / 10)).Point, MmToXUnit(CSng(_ximg.PixelHeight / 10 / 10)).Point)
                End Using
            End Using

        End If


    End Sub

    ''' <summary>
    ''' Shifts the anchor point to the image's top-left corner, downsamples the bitmap to at most
    ''' 200 pixels per inch of its printed size, and draws it stretched into the full Width_mm ×
    ''' Height_mm box.
    ''' </summary>
    Private Sub DrawImage(ByVal positionX_mm As Single, ByVal positionY_mm As Single,
                          ByVal Width_mm As Single, ByVal Height_mm As Single, ByVal img As Bitmap,
                          ByVal gl_imageposition As clsGLImage.Enum_GL_ImagePosition)

        ' Starts at (0, 0) before the position cases set the top-left corner.
        Dim ptm As PointF = Nothing
        Select Case gl_imageposition
            Case clsGLImage.Enum_GL_ImagePosition.Left_Top
                ptm.X = positionX_mm
                ptm.Y = positionY_mm
            Case clsGLImage.Enum_GL_ImagePosition.Left_Middle
                ptm.X = positionX_mm
                ptm.Y = positionY_mm - Height_mm / 2
            Case clsGLImage.Enum_GL_ImagePosition.Left_Bottom
                ptm.X = positionX_mm
                ptm.Y = positionY_mm - Height_mm
            Case clsGLImage.Enum_GL_ImagePosition.Center_Top
                ptm.X = positionX_mm - Width_mm / 2
                ptm.Y = positionY_mm
            Case clsGLImage.Enum_GL_ImagePosition.Center_Middle
                ptm.X = positionX_mm - Width_mm / 2
                ptm.Y = positionY_mm - Height_mm / 2
            Case clsGLImage.Enum_GL_ImagePosition.Center_Bottom
                ptm.X = positionX_mm - Width_mm / 2
                ptm.Y = positionY_mm - Height_mm
            Case clsGLImage.Enum_GL_ImagePosition.Right_Top
                ptm.X = positionX_mm - Width_mm
                ptm.Y = positionY_mm
            Case clsGLImage.Enum_GL_ImagePosition.Right_Middle
                ptm.X = positionX_mm - Width_mm
                ptm.Y = positionY_mm - Height_mm / 2
            Case clsGLImage.Enum_GL_ImagePosition.Right_Bottom
                ptm.X = positionX_mm - Width_mm
                ptm.Y = positionY_mm - Height_mm
        End Select

        ' Target pixels are millimetres / 25.4 × 200, so a 50.8 mm width allows 400 pixels.
        ' Math.Max keeps at least 1 pixel for tiny boxes.
        Dim destW As Integer = Math.Max(1, CInt((Width_mm / 25.4F) * 200))
        Dim destH As Integer = Math.Max(1, CInt((Height_mm / 25.4F) * 200))

        Dim srcW As Integer = img.Width
        Dim srcH As Integer = img.Height

        Dim scaleX As Double = CDbl(destW) / srcW
        Dim scaleY As Double = CDbl(destH) / srcH

        ' The smaller factor keeps the aspect ratio. Example: a 1000 × 300 source into a 400 × 200
        ' target gives factors 0.4 and 0.667, and 0.4 is used.
        Dim scaleFinal As Double = Math.Min(scaleX, scaleY)
        ' Capping at 1.0 means a small source is never enlarged; it keeps its own pixels and the
        ' PDF stretches it when drawing.
        scaleFinal = Math.Min(scaleFinal, 1.0)

        ' With the 0.4 example the result is 400 × 120. Math.Max prevents a zero-sized bitmap
        ' after rounding.
        Dim finalW As Integer = Math.Max(1, CInt(srcW * scaleFinal))
        Dim finalH As Integer = Math.Max(1, CInt(srcH * scaleFinal))

        Using resized As New Bitmap(finalW, finalH, PixelFormat.Format32bppArgb)
            ' Sets the bitmap's resolution to 200 DPI, the same value the target pixel counts were
            ' based on.
            resized.SetResolution(200, 200)

            Using g As Graphics = Graphics.FromImage(resized)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
                g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                ' Clearing to transparent keeps the source's alpha areas see-through once it is
                ' encoded as PNG.
                g.Clear(Color.Transparent)
                ' Copies the whole source rectangle into the whole new bitmap, which performs the
                ' resampling.
                g.DrawImage(img, New Rectangle(0, 0, finalW, finalH), 0, 0, srcW, srcH, GraphicsUnit.Pixel)
            End Using

            ' Conversione PdfSharp
            Using ms As New MemoryStream()
                resized.Save(ms, Drawing.Imaging.ImageFormat.Png)
                ' Rewinds the stream so that XImage.FromStream reads the PNG from its start.
                ms.Position = 0

                Using _ximg = XImage.FromStream(ms)
                    ' Draws into the requested box, not the resampled pixel size, so the printed
                    ' size never depends on the downsampling.
                    _gfx.DrawImage(_ximg, MmToXUnit(ptm.X).Point, MmToXUnit(ptm.Y).Point, MmToXUnit(Width_mm).Point, MmToXUnit(Height_mm).Point)
                End Using
            End Using
        End Using
    End Sub

#End Region

End Class
