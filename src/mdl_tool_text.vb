' Small text helpers: trimming a text box, joining a name with optional function lines, and
' rendering styled text into a transparent or filled bitmap. Rendering measures the string and
' builds the font with the same style and zoom, so the bitmap is exactly the measured size.
Option Strict On
Option Explicit On
Option Infer Off

Module mdl_tool_text

    Public Sub ToolText_ClearSpaces(ByRef txt_box As TextBox)

        txt_box.Text = txt_box.Text.Trim()

    End Sub

    Public Function ToolText_BuildDrawID(ByVal name As String, ByVal user_function As String, ByVal prog_function As String) As String

        ' Each non-empty function string goes on its own line after the name; empty ones add
        ' nothing.
        Return name + If(user_function <> "", vbNewLine + user_function, "") + If(prog_function <> "", vbNewLine + prog_function, "")

    End Function

    Public Function ToolText_GetBitmap(ByVal text As String, ByVal style_color As clsStyleColor, ByVal style_text As clsStyleText, _
                                       ByVal zoom As Integer) As Bitmap

        ' A lone space keeps the measured width above zero, since a Bitmap cannot be created with
        ' zero width.
        If text = "" Then text = " "

        Dim text_size As SizeF = ToolText_BuildSize(text, style_text, zoom)
        Dim text_font As Font = ToolText_BuildFont(style_text, zoom)
        ' Glyphs are drawn in the style's border color; the fill color serves only as background.
        Dim text_brush As New SolidBrush(style_color.BorderColor)
        Dim bmp As New Bitmap(CInt(text_size.Width), CInt(text_size.Height), Drawing.Imaging.PixelFormat.Format32bppArgb)

        Using g As Graphics = Graphics.FromImage(bmp)

            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias

            ' The background is painted only when fully opaque; otherwise the new 32-bit ARGB
            ' bitmap stays transparent behind the text.
            If style_color.FillColor.A = 255 Then
                Using fill_brush As New SolidBrush(style_color.FillColor)
                    g.FillRectangle(fill_brush, New Rectangle(0, 0, CInt(text_size.Width), CInt(text_size.Height)))
                End Using
            End If

            Dim string_format As New StringFormat()

            string_format.Alignment = StringAlignment.Near

            If style_text.AlignmentH = clsStyleText.Enum_StyleText_AlignmentH.Center Then
                string_format.Alignment = StringAlignment.Center
            ElseIf style_text.AlignmentH = clsStyleText.Enum_StyleText_AlignmentH.Right Then
                string_format.Alignment = StringAlignment.Far
            End If

            string_format.LineAlignment = StringAlignment.Near

            g.DrawString(text, text_font, text_brush, New RectangleF(0, 0, text_size.Width, text_size.Height), string_format)

            string_format.Dispose()

        End Using

        text_brush.Dispose()
        text_font.Dispose()

        Return bmp

    End Function

    Private Function ToolText_BuildSize(ByRef text As String, ByVal style_text As clsStyleText, ByRef zoom As Integer) As SizeF

        ' Measures with a Graphics from frm_main and a temporary font matching the one used for
        ' drawing.
        Using g As Graphics = frm_main.CreateGraphics(), text_font As Font = ToolText_BuildFont(style_text, zoom)
            Return g.MeasureString(text, text_font)
        End Using

    End Function

    Private Function ToolText_BuildFont(ByVal style_text As clsStyleText, ByRef zoom As Integer) As Font

        Dim font_style As Drawing.FontStyle

        If style_text.Bold Then font_style = font_style Or Drawing.FontStyle.Bold
        If style_text.Italic Then font_style = font_style Or Drawing.FontStyle.Italic
        If style_text.Underline Then font_style = font_style Or Drawing.FontStyle.Underline

        Dim font_name As String = style_text.GetFontNameCurrentDescription()

        ' Font size scales by zoom as a percentage: size 10 at zoom 150 gives 15 points.
        Return New Font(font_name, CSng(style_text.GetFontSizeCurrentDescription()) * zoom / 100, font_style)

    End Function

End Module
