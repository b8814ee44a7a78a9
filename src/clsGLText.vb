' Renders a text label as a textured quad in OpenGL immediate mode. The constructor reserves two
' texture names, and ReLoadTexture fills them from two bitmaps of the text: one built with 100 and
' one with 400 as the last argument to ToolText_GetBitmap. It also records the first bitmap's
' pixel size in TextSize. Draw binds the second texture when zoom exceeds 100, converts the
' millimetre anchor plus Offset to drawing units through PxInMm, and lays a TextSize-sized quad
' around that point according to GL_TextPosition. Every GL call here needs a current OpenGL
' context, and Dispose releases both texture names.
Imports OpenTK.Graphics.OpenGL

Public Class clsGLText
    ''' <summary>
    ''' Two texture names: index 0 holds the text rendered for zoom 100 and below, index 1 the copy
    ''' used for larger zooms; both are generated in the constructor and deleted together by
    ''' Dispose.
    ''' </summary>
    Private textures(1) As Integer
    ''' <summary>
    ''' Names which point of the text rectangle sits on the anchor: the first word picks the
    ''' horizontal edge or centre, the second the vertical one, and Draw has one branch for each of
    ''' the nine values.
    ''' </summary>
    Public Enum Enum_GL_TextPosition
        Left_Top
        Center_Top
        Right_Top
        Left_Middle
        Center_Middle
        Right_Middle
        Left_Bottom
        Center_Bottom
        Right_Bottom
    End Enum
    Public Property Text As String
    Public Property GL_TextPosition As Enum_GL_TextPosition
    ''' <summary>
    ''' Shift in millimetres added to the anchor before the PxInMm conversion, so an offset of (1,
    ''' 0) moves the label 10 units to the right.
    ''' </summary>
    Public Property Offset As PointF = New PointF(0F, 0F)
    ''' <summary>
    ''' Set only from the 100 bitmap in ReLoadTexture and used as the quad's width and height in
    ''' drawing units at every zoom, including when the larger texture is bound.
    ''' </summary>
    Public Property TextSize As Size 'in pixels
    Public Sub New(text As String, style_color As clsStyleColor, style_text As clsStyleText, gl_textposition As Enum_GL_TextPosition)
        ' Delegates to the full constructor with a zero offset.
        Me.New(text, style_color, style_text, gl_textposition, New PointF(0, 0))
    End Sub
    Public Sub New(text As String, style_color As clsStyleColor, style_text As clsStyleText, gl_textposition As Enum_GL_TextPosition, offset As PointF)
        ' Both names must exist before ReLoadTexture binds and uploads into them, so generation
        ' comes first.
        GL.GenTextures(2, textures)
        Me.Text = text
        Me.GL_TextPosition = gl_textposition
        Me.Offset = offset
        ReLoadTexture(style_color, style_text)
    End Sub
    ''' <summary>
    ''' Builds a new label with the same text, position and offset but the given styles; it
    ''' generates and uploads its own two textures, so disposing one object leaves the other's
    ''' textures intact.
    ''' </summary>
    Public Function Clone(style_color As clsStyleColor, style_text As clsStyleText) As clsGLText
        Return New clsGLText(Me.Text, style_color, style_text, Me.GL_TextPosition, Me.Offset)
    End Function
    Public Sub Dispose()
        GL.DeleteTextures(textures.Length, textures)
    End Sub
    ''' <summary>
    ''' Re-uploads both textures into the existing names from the current Text and the given styles
    ''' and refreshes TextSize; Draw only shows what was uploaded here, so changing Text has no
    ''' visible effect until this runs again.
    ''' </summary>
    Public Sub ReLoadTexture(style_color As clsStyleColor, style_text As clsStyleText)

        Dim textbitmap As Bitmap
        Dim bmp_data As Imaging.BitmapData

        textbitmap = ToolText_GetBitmap(Text, style_color, style_text, 100)
        ' Locking as Format32bppArgb gives four bytes per pixel stored in memory as blue, green,
        ' red, alpha, which is why the upload declares Bgra; rows are therefore 4-byte aligned,
        ' matching OpenGL's default unpack alignment.
        bmp_data = textbitmap.LockBits(New Rectangle(0, 0, textbitmap.Width, textbitmap.Height),
                                                          Imaging.ImageLockMode.ReadOnly,
                                                          Imaging.PixelFormat.Format32bppArgb)
        ' Binding selects the texture that the following TexParameter and TexImage2D calls change.
        ' Linear filters are set because only mipmap level 0 is supplied, and the default
        ' minification filter would need a full mipmap chain.
        GL.BindTexture(TextureTarget.Texture2D, textures(0))
        GL.TexParameter(TextureTarget.Texture2D, TextureParameterName.TextureMinFilter, CInt(TextureMinFilter.Linear))
        GL.TexParameter(TextureTarget.Texture2D, TextureParameterName.TextureMagFilter, CInt(TextureMagFilter.Linear))
        ' Copies pixels straight from Scan0, so the bitmap's first row becomes texture row 0, the
        ' one at texture coordinate t = 0.
        GL.TexImage2D(TextureTarget.Texture2D,
                                0,
                                PixelInternalFormat.Rgba,
                                textbitmap.Width,
                                textbitmap.Height,
                                0,
                                OpenTK.Graphics.OpenGL.PixelFormat.Bgra,
                                PixelType.UnsignedByte,
                                bmp_data.Scan0)
        ' TexImage2D has already copied the pixels, so the bitmap can be unlocked and disposed
        ' right after.
        textbitmap.UnlockBits(bmp_data)
        ' The 400 bitmap's size is never stored, so the larger texture is drawn on this same quad
        ' and shrunk by linear filtering.
        Me.TextSize = New Size(textbitmap.Width, textbitmap.Height)
        textbitmap.Dispose()

        'reload original by zoom bigger than 100%
        textbitmap = ToolText_GetBitmap(Text, style_color, style_text, 400)
        bmp_data = textbitmap.LockBits(New Rectangle(0, 0, textbitmap.Width, textbitmap.Height),
                                                          Imaging.ImageLockMode.ReadOnly,
                                                          Imaging.PixelFormat.Format32bppArgb)
        ' Same setup for the second name, so the two textures differ only in pixel content and
        ' dimensions.
        GL.BindTexture(TextureTarget.Texture2D, textures(1))
        GL.TexParameter(TextureTarget.Texture2D, TextureParameterName.TextureMinFilter, CInt(TextureMinFilter.Linear))
        GL.TexParameter(TextureTarget.Texture2D, TextureParameterName.TextureMagFilter, CInt(TextureMagFilter.Linear))
        GL.TexImage2D(TextureTarget.Texture2D,
                                0,
                                PixelInternalFormat.Rgba,
                                textbitmap.Width,
                                textbitmap.Height,
                                0,
                                OpenTK.Graphics.OpenGL.PixelFormat.Bgra,
                                PixelType.UnsignedByte,
                                bmp_data.Scan0)
        textbitmap.UnlockBits(bmp_data)

        textbitmap.Dispose()

    End Sub

    ''' <summary>
    ''' X_mm and Y_mm are the anchor in millimetres; zoom only chooses the texture and never scales
    ''' the quad. For example, zoom 100 binds textures(0) and zoom 150 binds textures(1).
    ''' </summary>
    Public Sub Draw(X_mm As Single, Y_mm As Single, zoom As Integer)
        Dim id As Integer = 0

        If zoom > 100 Then
            id = 1
        End If

        GL.BindTexture(TextureTarget.Texture2D, textures(id))
        ' Texturing is enabled only around this quad and disabled after GL.End, so later
        ' untextured drawing is not affected.
        GL.Enable(EnableCap.Texture2D)
        ' A white vertex colour leaves texel colours unchanged under the default modulate texture
        ' mode, so the label keeps the bitmap's own colours.
        GL.Color4(Color.White)
        ' Each branch emits six vertices forming two triangles over the label rectangle. In
        ' immediate mode a vertex takes the texture coordinate current when Vertex2 is called, so
        ' each TexCoord2 here sets the coordinate for the vertex after it.
        GL.Begin(PrimitiveType.Triangles)

        Select Case Me.GL_TextPosition
            Case Enum_GL_TextPosition.Left_Top
                ' The anchor is the corner with the smaller x and y. With X_mm 10, Offset.X 0 and
                ' PxInMm 10 the left edge is at 100, and a TextSize of 80 by 20 spans x 100 to 180
                ' and y from the anchor to anchor plus 20, with texture row 0 on the smaller y.
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Left_Middle
                ' Height / 2 is floating-point division, so an odd height such as 21 places the
                ' edges 10.5 above and below the anchor instead of truncating.
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Left_Bottom
                ' The anchor sits on the larger-y edge, so the quad runs from anchor y minus
                ' TextSize.Height to anchor y.
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) + Me.TextSize.Width, ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Center_Top
                ' Horizontal centring: with the anchor at x 100 and a width of 80, the quad spans
                ' x 60 to 140.
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 0)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 0)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Center_Middle
                ' Both axes are centred, so the anchor is the middle of the label.
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 0)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 0)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Center_Bottom
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 0)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 0)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 1)
                GL.Vertex2((((X_mm + Offset.X) * PxInMm) + (Me.TextSize.Width / 2)), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Right_Top
                ' Right-aligned branches put the anchor on the larger-x edge, so the quad runs
                ' from anchor x minus TextSize.Width to anchor x.
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) + Me.TextSize.Height)
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Right_Middle
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height / 2))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) + (Me.TextSize.Height / 2))
                GL.TexCoord2(0, 0)

            Case Enum_GL_TextPosition.Right_Bottom
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm) - (Me.TextSize.Width), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 0)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm) - (Me.TextSize.Height))
                GL.TexCoord2(1, 1)
                GL.Vertex2(((X_mm + Offset.X) * PxInMm), ((Y_mm + Offset.Y) * PxInMm))
                GL.TexCoord2(0, 0)

        End Select

        GL.End()

        GL.Disable(EnableCap.Texture2D)

    End Sub

End Class
