' Hit tests for points against segments, polylines, closed polygons, rectangles and ellipses, plus
' rectangle containment and overlap. Segment hits allow a fixed tolerance, and the polygon test
' reuses the segment test for its edges before an even-odd ray cast for the interior.
Option Strict On
Option Explicit On
Option Infer Off

Module mdl_tool_geometry

    ''' <summary>
    ''' Largest distance, in coordinate units, at which a point still lies on a segment.
    ''' </summary>
    Private Const tollerance_pointinsegment As Single = 0.5

    Public Function ToolGeo_PointInSegment(ByVal pt As PointF, ByVal line_p1 As PointF, ByVal line_p2 As PointF) As Boolean
        Return ToolGeo_PointInSegment(pt.X, pt.Y, line_p1.X, line_p1.Y, line_p2.X, line_p2.Y)
    End Function

    ''' <summary>
    ''' Clamps the point's projection parameter t to 0..1 and measures to that closest point: for
    ''' segment (0,0)-(10,0), point (5,0.4) gives t 0.5 and distance 0.4, a hit, while (12,0) clamps
    ''' to (10,0) at distance 2, a miss.
    ''' </summary>
    Public Function ToolGeo_PointInSegment(ByVal ptx As Single, ByVal pty As Single, _
                                           ByVal line_p1x As Single, ByVal line_p1y As Single, _
                                           ByVal line_p2x As Single, ByVal line_p2y As Single) As Boolean

        Dim ABx As Double = line_p2x - line_p1x
        Dim ABy As Double = line_p2y - line_p1y
        Dim magAB2 As Double = ABx * ABx + ABy * ABy

        Dim dist As Double = 0

        ' A zero-length segment would divide by zero in t, so distance is taken to its one point.
        If magAB2 = 0 Then
            dist = Math.Sqrt((ptx - line_p1x) ^ 2 + (pty - line_p1y) ^ 2)
        Else
            Dim t As Double = ((ptx - line_p1x) * ABx + (pty - line_p1y) * ABy) / magAB2
            Dim closestX, closestY As Double

            If t < 0 Then
                closestX = line_p1x
                closestY = line_p1y
            ElseIf t > 1 Then
                closestX = line_p2x
                closestY = line_p2y
            Else
                closestX = line_p1x + t * ABx
                closestY = line_p1y + t * ABy
            End If

            dist = Math.Sqrt((ptx - closestX) ^ 2 + (pty - closestY) ^ 2)
        End If

        Return dist <= tollerance_pointinsegment

    End Function


    ''' <summary>
    ''' Fewer than two points never enter the loop and give False.
    ''' </summary>
    Public Function ToolGeo_PointInSegmentStrip(ByVal pt As PointF, ByVal points As List(Of PointF)) As Boolean

        For i As Integer = 0 To points.Count - 2

            If ToolGeo_PointInSegment(pt, points(i), points(i + 1)) Then
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' A hit is any point within tolerance of an edge, including the closing edge from last back to
    ''' first, or inside the polygon; points.Last needs at least one point.
    ''' </summary>
    Public Function ToolGeo_PointInSegmentLoop(ByVal pt As PointF, ByVal points As List(Of PointF)) As Boolean

        For i As Integer = 0 To points.Count - 2

            If ToolGeo_PointInSegment(pt, points(i), points(i + 1)) Then
                Return True
            End If
        Next

        If ToolGeo_PointInSegment(pt, points.Last, points(0)) Then
            Return True
        End If

        Dim isInside As Boolean = False
        Dim j As Integer = points.Count - 1

        For i As Integer = 0 To points.Count - 1

            ' An edge toggles isInside when it straddles the point's Y and crosses to its right;
            ' horizontal edges fail the straddle test, so the division never has a zero
            ' denominator.
            If (points(i).Y > pt.Y) <> (points(j).Y > pt.Y) Then

                If (pt.X < (points(j).X - points(i).X) * (pt.Y - points(i).Y) / (points(j).Y - points(i).Y) + points(i).X) Then
                    isInside = Not isInside
                End If
            End If
            j = i
        Next

        Return isInside

    End Function

    Public Function ToolGeo_PointInRectangle(ByVal pt As PointF, ByVal rt As RectangleF) As Boolean

        Return ToolGeo_PointInRectangle(pt.X, pt.Y, rt.X, rt.Y, rt.Width, rt.Height)

    End Function

    Public Function ToolGeo_PointInRectangle(ByVal ptx As Single, ByVal pty As Single, _
                                             ByVal rtx As Single, ByVal rty As Single, _
                                             ByVal rtw As Single, byVal rth As Single) As Boolean

        ' Edges are inclusive; a negative width or height makes every point miss.
        Return ptx >= rtx AndAlso ptx <= rtx + rtw AndAlso pty >= rty AndAlso pty <= rty + rth

    End Function

    Public Function ToolGeo_PointInEllipse(ByVal pt As PointF, ByVal c As PointF, ByVal radiusx As Single, ByVal radiusy As Single) As Boolean

        Return ToolGeo_PointInEllipse(pt.X, pt.Y, c.X, c.Y, radiusx, radiusy)

    End Function

    Public Function ToolGeo_PointInEllipse(ByVal ptx As Single, ByVal pty As Single, _
                                           ByVal cx As Single, ByVal cy As Single, _
                                           ByVal radiusx As Single, ByVal radiusy As Single) As Boolean

        ' A zero radius divides by zero in Double, giving infinity or NaN, so the result is False.
        Return ((ptx - cx) ^ 2) / (radiusx ^ 2) + ((pty - cy) ^ 2) / (radiusy ^ 2) <= 1

    End Function


    Public Function ToolGeo_RectangleInRectangle(ByVal rt As RectangleF, ByVal rt_main As RectangleF) As Boolean

        Return rt.Left >= rt_main.Left AndAlso rt.Top >= rt_main.Top AndAlso rt.Right <= rt_main.Right _
            AndAlso rt.Bottom <= rt_main.Bottom

    End Function

    Public Function ToolGeo_RectangleIntersectRectangle(ByVal rt As RectangleF, ByVal rt_main As RectangleF) As Boolean

        ' Rectangles touching only along an edge or at a corner count as intersecting.
        Return Not rt.Right < rt_main.Left AndAlso Not rt.Left > rt_main.Right AndAlso Not rt.Bottom < rt_main.Top _
            AndAlso Not rt.Top > rt_main.Bottom

    End Function

End Module
