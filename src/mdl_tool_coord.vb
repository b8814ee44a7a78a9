' Converts pixel lengths into drawing units and builds or transforms PointF and RectangleF values.
' Rectangles are normalized to non-negative size, grown to cover others, built from two corners or
' from an anchored text or image size, rotated in quarter turns or mirrored about a center point.
' Transforms take their structure ByRef, so the caller's own value changes; giving the point and
' rectangle versions the same center keeps a shape's points and bounds in step.
Option Strict On
Option Explicit On
Option Infer Off

Module mdl_tool_coord

    ''' <summary>
    ''' Divides by PxInMm, then snaps to the nearest half unit through NormalizeMm.
    ''' </summary>
    Public Function ToolCoord_PxToMm(ByVal px As Single) As Single

        Return NormalizeMm(px / PxInMm)

    End Function

    Private Function NormalizeMm(ByVal mm As Single) As Single

        ' Doubling, rounding and halving snaps to steps of 0.5, with midpoints away from zero:
        ' 1.25 becomes 2.5, then 3, then 1.5.
        Return CSng(Math.Round(mm * 2, MidpointRounding.AwayFromZero) / 2)

    End Function

    ''' <summary>
    ''' A negative width means X holds the right edge, so X moves left by the width and the width is
    ''' negated: X 10 with width -4 becomes X 6 with width 4. Height is treated the same way.
    ''' </summary>
    Public Sub ToolCoord_NormalizeRectangleF(ByRef rt As RectangleF)

        If rt.Width < 0 Then
            rt.X += rt.Width
            rt.Width = rt.Width * -1
        End If

        If rt.Height < 0 Then
            rt.Y += rt.Height
            rt.Height = rt.Height * -1
        End If

    End Sub

    ''' <summary>
    ''' RectangleF is a structure, so the object's values are copied out, normalized by the ByRef
    ''' overload and written back.
    ''' </summary>
    Public Sub ToolCoord_NormalizeRectangleF(ByVal xy_wh_r As clsDrawInfoXYWHR)

        Dim rt As RectangleF = New RectangleF(xy_wh_r.X1, xy_wh_r.Y1, xy_wh_r.Width, xy_wh_r.Height)

        ToolCoord_NormalizeRectangleF(rt)

        xy_wh_r.X1 = rt.X
        xy_wh_r.Y1 = rt.Y
        xy_wh_r.Width = rt.Width
        xy_wh_r.Height = rt.Height

    End Sub

    ''' <summary>
    ''' Grows rt_main to the union of both rectangles; rt_main must already have non-negative size,
    ''' and normalizing rt_to_include changes only this ByVal copy. Example: main (0,0,10,10) with
    ''' include (-5,2,3,3) moves X to -5 and widens to 15, giving (-5,0,15,10).
    ''' </summary>
    Public Sub ToolCoord_IncludeRectangleF(ByRef rt_main As RectangleF, ByVal rt_to_include As RectangleF)

        ToolCoord_NormalizeRectangleF(rt_to_include)

        ' Zero width and height count as empty, so the include replaces rt_main outright even when
        ' its location is not the origin.
        If rt_main.Width = 0 AndAlso rt_main.Height = 0 Then
            rt_main = rt_to_include : Exit Sub
        End If

        ' Moving a left or top edge outward grows the size by the same amount, so the opposite
        ' edge stays put.
        If rt_to_include.X < rt_main.X Then
            rt_main.Width = rt_main.Width + (rt_main.X - rt_to_include.X)
            rt_main.X = rt_to_include.X
        End If

        If rt_to_include.Y < rt_main.Y Then
            rt_main.Height = rt_main.Height + (rt_main.Y - rt_to_include.Y)
            rt_main.Y = rt_to_include.Y
        End If

        If rt_to_include.X + rt_to_include.Width > rt_main.X + rt_main.Width Then
            rt_main.Width = rt_main.Width + ((rt_to_include.X + rt_to_include.Width) - (rt_main.X + rt_main.Width))
        End If

        If rt_to_include.Y + rt_to_include.Height > rt_main.Y + rt_main.Height Then
            rt_main.Height = rt_main.Height + ((rt_to_include.Y + rt_to_include.Height) - (rt_main.Y + rt_main.Height))
        End If

    End Sub

    ''' <summary>
    ''' Accepts opposite corners in either order; the smaller coordinate becomes the location, and
    ''' equal coordinates give zero size.
    ''' </summary>
    Public Function ToolCoord_BuildRectangleF(ByVal xy1 As PointF, ByVal xy2 As PointF) As RectangleF

        Dim rt As RectangleF
        If xy1.X < xy2.X Then
            rt.X = xy1.X
            rt.Width = xy2.X - xy1.X
        Else
            rt.X = xy2.X
            rt.Width = xy1.X - xy2.X
        End If

        If xy1.Y < xy2.Y Then
            rt.Y = xy1.Y
            rt.Height = xy2.Y - xy1.Y
        Else
            rt.Y = xy2.Y
            rt.Height = xy1.Y - xy2.Y
        End If

        Return rt

    End Function

    ''' <summary>
    ''' Divides by a fixed 10 instead of PxInMm and rounds to two decimals with Math.Round's default
    ''' to-even midpoints, with no half-unit snapping.
    ''' </summary>
    Public Function ToolCoord_PxToMm_NotNormalized(ByVal px As Single) As Single

        Return CSng(Math.Round(px / 10, 2))

    End Function

    ''' <summary>
    ''' Places a text box of pixel size text_size at xy offset by xy_reference. Left, Center and
    ''' Right subtract none, half or all of the converted width from X; Top, Middle and Bottom do
    ''' the same with height on Y. Example: 200 by 100 pixels at Center_Middle, xy (50,50),
    ''' reference (0,0) gives (40,45,20,10). A position outside the list returns an empty
    ''' RectangleF.
    ''' </summary>
    Public Function ToolCoord_BuildTextRectangleF(ByVal xy As PointF, ByVal text_size As Size, ByVal text_position As clsGLText.Enum_GL_TextPosition, ByVal xy_reference As PointF) As RectangleF

        Dim rt As RectangleF

        Select Case text_position
            Case clsGLText.Enum_GL_TextPosition.Left_Top : rt = New RectangleF(xy_reference.X + xy.X, xy_reference.Y + xy.Y, ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))
            Case clsGLText.Enum_GL_TextPosition.Left_Middle : rt = New RectangleF(xy_reference.X + xy.X, xy_reference.Y + xy.Y - ToolCoord_PxToMm_NotNormalized(text_size.Height / 2.0F), ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))
            Case clsGLText.Enum_GL_TextPosition.Left_Bottom : rt = New RectangleF(xy_reference.X + xy.X, xy_reference.Y + xy.Y - ToolCoord_PxToMm_NotNormalized(text_size.Height), ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))

            Case clsGLText.Enum_GL_TextPosition.Center_Top : rt = New RectangleF(xy_reference.X + xy.X - ToolCoord_PxToMm_NotNormalized(text_size.Width / 2.0F), xy_reference.Y + xy.Y, ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))
            Case clsGLText.Enum_GL_TextPosition.Center_Middle : rt = New RectangleF(xy_reference.X + xy.X - ToolCoord_PxToMm_NotNormalized(text_size.Width / 2.0F), xy_reference.Y + xy.Y - ToolCoord_PxToMm_NotNormalized(text_size.Height / 2.0F), ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))
            Case clsGLText.Enum_GL_TextPosition.Center_Bottom : rt = New RectangleF(xy_reference.X + xy.X - ToolCoord_PxToMm_NotNormalized(text_size.Width / 2.0F), xy_reference.Y + xy.Y - ToolCoord_PxToMm_NotNormalized(text_size.Height), ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))

            Case clsGLText.Enum_GL_TextPosition.Right_Top : rt = New RectangleF(xy_reference.X + xy.X - ToolCoord_PxToMm_NotNormalized(text_size.Width), xy_reference.Y + xy.Y, ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))
            Case clsGLText.Enum_GL_TextPosition.Right_Middle : rt = New RectangleF(xy_reference.X + xy.X - ToolCoord_PxToMm_NotNormalized(text_size.Width), xy_reference.Y + xy.Y - ToolCoord_PxToMm_NotNormalized(text_size.Height / 2.0F), ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))
            Case clsGLText.Enum_GL_TextPosition.Right_Bottom : rt = New RectangleF(xy_reference.X + xy.X - ToolCoord_PxToMm_NotNormalized(text_size.Width), xy_reference.Y + xy.Y - ToolCoord_PxToMm_NotNormalized(text_size.Height), ToolCoord_PxToMm_NotNormalized(text_size.Width), ToolCoord_PxToMm_NotNormalized(text_size.Height))

        End Select

        Return rt

    End Function

    ''' <summary>
    ''' Same anchoring as the text version, but image_size is already in drawing units and is used
    ''' unconverted.
    ''' </summary>
    Public Function ToolCoord_BuildImageRectangleF(ByVal xy As PointF, ByVal image_size As SizeF, ByVal image_position As clsGLImage.Enum_GL_ImagePosition, ByVal xy_reference As PointF) As RectangleF

        Dim rt As RectangleF

        Select Case image_position
            Case clsGLImage.Enum_GL_ImagePosition.Left_Top : rt = New RectangleF(xy_reference.X + xy.X, xy_reference.Y + xy.Y, image_size.Width, image_size.Height)
            Case clsGLImage.Enum_GL_ImagePosition.Left_Middle : rt = New RectangleF(xy_reference.X + xy.X, xy_reference.Y + xy.Y - (image_size.Height / 2), image_size.Width, image_size.Height)
            Case clsGLImage.Enum_GL_ImagePosition.Left_Bottom : rt = New RectangleF(xy_reference.X + xy.X, xy_reference.Y + xy.Y - image_size.Height, image_size.Width, image_size.Height)

            Case clsGLImage.Enum_GL_ImagePosition.Center_Top : rt = New RectangleF(xy_reference.X + xy.X - (image_size.Width / 2), xy_reference.Y + xy.Y, image_size.Width, image_size.Height)
            Case clsGLImage.Enum_GL_ImagePosition.Center_Middle : rt = New RectangleF(xy_reference.X + xy.X - (image_size.Width / 2), xy_reference.Y + xy.Y - (image_size.Height / 2), image_size.Width, image_size.Height)
            Case clsGLImage.Enum_GL_ImagePosition.Center_Bottom : rt = New RectangleF(xy_reference.X + xy.X - (image_size.Width / 2), xy_reference.Y + xy.Y - image_size.Height, image_size.Width, image_size.Height)

            Case clsGLImage.Enum_GL_ImagePosition.Right_Top : rt = New RectangleF(xy_reference.X + xy.X - image_size.Width, xy_reference.Y + xy.Y, image_size.Width, image_size.Height)
            Case clsGLImage.Enum_GL_ImagePosition.Right_Middle : rt = New RectangleF(xy_reference.X + xy.X - image_size.Width, xy_reference.Y + xy.Y - (image_size.Height / 2), image_size.Width, image_size.Height)
            Case clsGLImage.Enum_GL_ImagePosition.Right_Bottom : rt = New RectangleF(xy_reference.X + xy.X - image_size.Width, xy_reference.Y + xy.Y - image_size.Height, image_size.Width, image_size.Height)

        End Select

        Return rt

    End Function

    ''' <summary>
    ''' Maps the offset (dx, dy) from cx to (-dy, dx) for Rotate90, (-dx, -dy) for Rotate180 and
    ''' (dy, -dx) for Rotate270, so (10,0) about the origin becomes (0,10) under Rotate90; any other
    ''' value leaves pt unchanged. X is saved first because pt.X is overwritten before Y is
    ''' computed.
    ''' </summary>
    Public Sub ToolCoord_RotatePointF(ByRef pt As PointF, ByVal cx As PointF, ByVal rotation As mdl_Object.Enum_ObjRotation)

        Dim xy0 As Single

        If rotation = mdl_Object.Enum_ObjRotation.Rotate90 Then
            xy0 = pt.X
            pt.X = cx.X + (cx.Y - pt.Y)
            pt.Y = cx.Y - (cx.X - xy0)
        ElseIf rotation = mdl_Object.Enum_ObjRotation.Rotate180 Then
            pt.X = cx.X + (cx.X - pt.X)
            pt.Y = cx.Y + (cx.Y - pt.Y)
        ElseIf rotation = mdl_Object.Enum_ObjRotation.Rotate270 Then
            xy0 = pt.X
            pt.X = cx.X - (cx.Y - pt.Y)
            pt.Y = cx.Y + (cx.X - xy0)
        End If

    End Sub

    Public Sub ToolCoord_FlipHorizontallyPointF(ByRef pt As PointF, ByVal cx As PointF)
        pt.X = cx.X + (cx.X - pt.X)
    End Sub

    Public Sub ToolCoord_FlipVerticallyPointF(ByRef pt As PointF, ByVal cx As PointF)
        pt.Y = cx.Y + (cx.Y - pt.Y)
    End Sub

    ''' <summary>
    ''' Returns the bounds of the rotated rectangle with the same mapping as ToolCoord_RotatePointF:
    ''' (10,0,4,2) turned 90 about the origin becomes (-2,10,2,4), whose location is the new
    ''' top-left corner rather than the image of the old one.
    ''' </summary>
    Public Sub ToolCoord_RotateRectangleF(ByRef rt As RectangleF, ByVal cx As PointF, ByVal rotation As mdl_Object.Enum_ObjRotation)

        Dim pt As PointF

        ' The swap must come first because the Rotate90 and Rotate270 formulas subtract the
        ' rotated width or height.
        If rotation = mdl_Object.Enum_ObjRotation.Rotate90 OrElse rotation = mdl_Object.Enum_ObjRotation.Rotate270 Then
            Dim width_tmp As Single = rt.Width
            rt.Width = rt.Height
            rt.Height = width_tmp
        End If

        pt = rt.Location

        If rotation = mdl_Object.Enum_ObjRotation.Rotate90 Then
            rt.X = cx.X + (cx.Y - pt.Y) - (rt.Width)
            rt.Y = cx.Y - (cx.X - pt.X)
        ElseIf rotation = mdl_Object.Enum_ObjRotation.Rotate180 Then
            rt.X = cx.X - (pt.X - cx.X) - rt.Width
            rt.Y = cx.Y - (pt.Y - cx.Y) - rt.Height
        ElseIf rotation = mdl_Object.Enum_ObjRotation.Rotate270 Then
            rt.X = cx.X - (cx.Y - pt.Y)
            rt.Y = cx.Y + (cx.X - pt.X) - rt.Height
        End If

    End Sub

    ''' <summary>
    ''' Reflects the old right edge across cx to become the new left edge, so X 2 with width 3 about
    ''' cx 0 becomes X -5; width is unchanged.
    ''' </summary>
    Public Sub ToolCoord_FlipHorizontallyRectangleF(ByRef rt As RectangleF, ByVal cx As PointF)
        rt.X = cx.X - ((rt.X + rt.Width) - cx.X)
    End Sub

    Public Sub ToolCoord_FlipVerticallyRectangleF(ByRef rt As RectangleF, ByVal cx As PointF)

        rt.Y = cx.Y - ((rt.Y + rt.Height) - cx.Y)

    End Sub

End Module
