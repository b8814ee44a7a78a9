' Keeps a private copy of a bitmap as one OpenGL texture and draws it as a textured rectangle
' anchored at a given point. The constructors create the texture name and upload the pixels
' through ReLoadTexture. Draw binds that texture and sends two triangles whose corners depend on
' GL_ImagePosition and Offset, and Dispose deletes the texture name. The texture name in
' textures(0) is the state these methods share, and every GL call needs a current OpenGL context.
' Coordinates arrive in millimetres and are multiplied by PxInMm before they reach OpenGL.
Imports System.Drawing.Imaging
Imports OpenTK
Imports OpenTK.Graphics.OpenGL
Public Class clsGLImage
    ''' <summary>
    ''' The array has upper bound 0, so it holds one element, because GenTextures and DeleteTextures
    ''' take an array. textures(0) is the only texture name this instance owns.
    ''' </summary>
    Private textures() As Integer = New Integer(0) {}
    Public Property Img As Bitmap
    Public Property GL_ImagePosition As Enum_GL_ImagePosition
    ''' <summary>
    ''' Added in millimetres to the X and Y given to Draw, before the sum is scaled by PxInMm.
    ''' </summary>
    Public Property Offset As PointF = New PointF(0, 0)
    Sub New(img As Bitmap, gl_imageposition As Enum_GL_ImagePosition)
        Me.New(img, gl_imageposition, New PointF(0, 0))
    End Sub
    Sub New(img As Bitmap, gl_imageposition As Enum_GL_ImagePosition, offset As PointF)
        ' The name must exist before ReLoadTexture binds textures(0). Each instance, clones
        ' included, gets its own name.
        GL.GenTextures(1, textures)
        ' New Bitmap(img) makes an independent copy, so later changes to the caller's bitmap do
        ' not reach Img. Edits to Img itself appear on screen only after ReLoadTexture.
        Me.Img = New Bitmap(img)
        Me.GL_ImagePosition = gl_imageposition
        Me.Offset = offset
        ReLoadTexture()
    End Sub
    ''' <summary>
    ''' Builds a complete new instance, so the clone gets its own bitmap copy and its own GL
    ''' texture. Each one is disposed separately.
    ''' </summary>
    Public Function Clone() As clsGLImage
        Return New clsGLImage(Img, GL_ImagePosition, Offset)
    End Function
    ''' <summary>
    ''' Frees the texture name made in the constructor. It needs the GL context that created it to
    ''' be current.
    ''' </summary>
    Public Sub Dispose()
        GL.DeleteTextures(textures.Length, textures)
    End Sub
    ''' <summary>
    ''' Uploads the whole of Img into textures(0) again. Call it after editing Img.
    ''' </summary>
    Public Sub ReLoadTexture()
        ' With Format32bppArgb, each row is Width*4 bytes and the bytes sit in memory as B,G,R,A.
        ' That is why the upload below uses Bgra with UnsignedByte and needs no handling for row
        ' padding.
        Dim bmp As BitmapData = Img.LockBits(New Rectangle(0, 0, Img.Width, Img.Height), ImageLockMode.ReadOnly, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        GL.BindTexture(TextureTarget.Texture2D, textures(0))
        ' A min filter without mipmaps is required. The GL default min filter samples mipmaps, and
        ' with only level 0 uploaded the texture would be incomplete.
        GL.TexParameter(TextureTarget.Texture2D, TextureParameterName.TextureMinFilter, CInt(TextureMinFilter.Linear))
        GL.TexParameter(TextureTarget.Texture2D, TextureParameterName.TextureMagFilter, CInt(TextureMagFilter.Linear))
        GL.TexImage2D(TextureTarget.Texture2D, 0, PixelInternalFormat.Rgba, Img.Width, Img.Height, 0, OpenTK.Graphics.OpenGL.PixelFormat.Bgra, PixelType.UnsignedByte, bmp.Scan0)
        ' Unlock only after TexImage2D has copied the pixels out of Scan0.
        Img.UnlockBits(bmp)
    End Sub
    ''' <summary>
    ''' Says which point of the drawn rectangle sits at (X_mm, Y_mm) in Draw. Left puts X at the
    ''' left edge, Center at the middle and Right at the right edge. Top spans Y to Y+Height, Middle
    ''' spans Y-Height/2 to Y+Height/2 and Bottom spans Y-Height to Y.
    ''' </summary>
    Enum Enum_GL_ImagePosition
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
    ''' <summary>
    ''' Width_mm and Height_mm set the drawn size whatever the bitmap's pixel size, so the image is
    ''' stretched to fit. Example for Center_Middle with X_mm=10, Width_mm=4 and Offset.X=0: x runs
    ''' from 8 to 12 mm, and each value is then multiplied by PxInMm.
    ''' </summary>
    Public Sub Draw(X_mm As Single, Y_mm As Single, Width_mm As Single, Height_mm As Single, Opacity As Single)
        GL.BindTexture(TextureTarget.Texture2D, textures(0))
        GL.Enable(EnableCap.Texture2D)
        ' Under the default texture environment, each texel is multiplied by this colour, so
        ' Opacity scales alpha. The effect shows only if the caller has enabled blending.
        GL.Color4(1.0F, 1.0F, 1.0F, Opacity)
        ' In immediate mode, a TexCoord2 sets the coordinate for the next vertex, so each
        ' TexCoord2 below belongs to the Vertex2 after it. The first vertex therefore takes
        ' whatever coordinate is current, which is (0,0) from the previous Draw or from GL's
        ' initial state. Other code that sets a coordinate between calls would change it.
        GL.Begin(PrimitiveType.Triangles)
        Select Case GL_ImagePosition
            ' The resulting pairs are (X,Y)->(0,0), (X+W,Y+H)->(1,1) and (X,Y+H)->(0,1), then
            ' (X,Y)->(0,0), (X+W,Y)->(1,0) and (X+W,Y+H)->(1,1). So s grows with x, and t grows
            ' with y from the first bitmap row.
            Case Enum_GL_ImagePosition.Left_Top
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                ' No vertex in this call uses this (0,0). It stays current and becomes the
                ' coordinate of the first vertex in the next Draw, in every case below as well.
                GL.TexCoord2(0, 0)

            ' Same vertex order as Left_Top, with the y extent moved up by Height/2 so that Y is
            ' the vertical centre.
            Case Enum_GL_ImagePosition.Left_Middle
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 0)

            ' Bottom anchor: y spans Y-Height to Y. The smaller y edge still receives t=0.
            Case Enum_GL_ImagePosition.Left_Bottom
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 0)

            ' Center anchor: x spans X-Width/2 to X+Width/2.
            Case Enum_GL_ImagePosition.Center_Top
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 0)

            Case Enum_GL_ImagePosition.Center_Middle
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 0)

            Case Enum_GL_ImagePosition.Center_Bottom
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X - Width_mm / 2) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X + Width_mm / 2) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 0)

            ' Right anchor: X is the right edge, and x spans X-Width to X.
            Case Enum_GL_ImagePosition.Right_Top
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y + Height_mm) * PxInMm)
                GL.TexCoord2(0, 0)

            Case Enum_GL_ImagePosition.Right_Middle
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y - Height_mm / 2) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y + Height_mm / 2) * PxInMm)
                GL.TexCoord2(0, 0)

            ' Combines the Right and Bottom extents, so (X,Y) is the corner with the larger x and
            ' y.
            Case Enum_GL_ImagePosition.Right_Bottom
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 1)
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 0)
                GL.Vertex2((X_mm + Offset.X - Width_mm) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 0)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y - Height_mm) * PxInMm)
                GL.TexCoord2(1, 1)
                GL.Vertex2((X_mm + Offset.X) * PxInMm, (Y_mm + Offset.Y) * PxInMm)
                GL.TexCoord2(0, 0)
        End Select
        GL.End()
        ' Restores opaque white and turns texturing off, so later untextured drawing is not tinted
        ' or textured. The texture itself stays bound.
        GL.Color4(1.0F, 1.0F, 1.0F, 1.0F)
        GL.Disable(EnableCap.Texture2D)
    End Sub
End Class
