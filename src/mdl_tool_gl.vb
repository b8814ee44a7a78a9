' Triangulates a simple polygon by ear clipping. The winding is read once from the shoelace sum;
' each pass then looks for a vertex whose turn matches that winding and whose triangle holds no
' other remaining vertex, records that triangle and removes the vertex, until three vertices
' remain.
Option Strict On
Option Explicit On
Option Infer Off

Module mdl_tool_gl

    ''' <summary>
    ''' Returns indices into points, three per triangle, n-2 triangles for n points; with fewer than
    ''' three points the zero, one or two indices are returned as they are.
    ''' </summary>
    Public Function ToolGL_Triangulate(ByVal points As List(Of PointF)) As List(Of Integer)

        Dim isCCW As Boolean = PolyIsCCW(points)
        Dim N As Integer = points.Count
        Dim indices As List(Of Integer) = Enumerable.Range(0, N).ToList()
        Dim triangles As New List(Of Integer)

        While indices.Count > 3
            Dim earFound As Boolean = False
            For i As Integer = 0 To indices.Count - 1
                ' Neighbours wrap around the shrinking index list, so the first entry's
                ' predecessor is the last.
                Dim i0 As Integer = indices((i - 1 + indices.Count) Mod indices.Count)
                Dim i1 As Integer = indices(i)
                Dim i2 As Integer = indices((i + 1) Mod indices.Count)

                If IsConvex(points(i0), points(i1), points(i2), isCCW) Then
                    If Not AnyPointInside(points, i0, i1, i2, indices) Then
                        triangles.AddRange({i0, i1, i2})
                        indices.RemoveAt(i)
                        earFound = True
                        Exit For
                    End If
                End If
            Next
            ' elkerülünk infinite loop-ot, ha valamiért nincs `ear`
            ' (elméletileg nem szabadna megtörténnie hibátlan poligon esetén)
            If Not earFound Then
                ' egyszerűen távolítunk egy csúcsot, hogy tovább haladjunk
                Dim i0 As Integer = indices(0)
                Dim i1 As Integer = indices(1)
                Dim i2 As Integer = indices(2)

                triangles.AddRange({i0, i1, i2})
                ' Dropping the middle index still removes one vertex per pass, so the loop always
                ' ends.
                indices.RemoveAt(1)
            End If
        End While

        ' utolsó háromszög hozzáadása
        triangles.AddRange(indices)

        Return triangles

    End Function

    Private Function PolyIsCCW(ByVal vertices As List(Of PointF)) As Boolean

        Dim area As Double = 0

        For i As Integer = 0 To vertices.Count - 1

            Dim j As Integer = (i + 1) Mod vertices.Count
            area += (vertices(i).X * vertices(j).Y) - (vertices(j).X * vertices(i).Y)

        Next

        ' True when the shoelace sum is negative; IsConvex uses it to pick which sign of turn
        ' marks a convex vertex.
        Return area < 0

    End Function

    Private Function IsConvex(ByVal p0 As PointF, ByVal p1 As PointF, ByVal p2 As PointF, ByVal isCCW As Boolean) As Boolean

        ' The cross product is kept unrounded, so a small value such as 0.4 keeps its sign.
        Dim cross As Double = (CDbl(p1.X) - p0.X) * (CDbl(p2.Y) - p0.Y) - (CDbl(p1.Y) - p0.Y) * (CDbl(p2.X) - p0.X)

        ' A convex vertex turns with the same sign as the shoelace sum; collinear points give zero
        ' and are never ears.
        If isCCW Then
            Return cross < 0
        Else
            Return cross > 0
        End If

    End Function

    Private Function AnyPointInside(ByVal points As List(Of PointF), ByVal i0 As Integer, ByVal i1 As Integer, ByVal i2 As Integer, ByVal indices As List(Of Integer)) As Boolean

        Dim A As PointF = points(i0)
        Dim B As PointF = points(i1)
        Dim C As PointF = points(i2)

        For Each idx As Integer In indices

            ' Exclusion is by index, so a duplicate point stored under another index is still
            ' tested.
            If idx <> i0 AndAlso idx <> i1 AndAlso idx <> i2 Then
                If PointInTriangle(points(idx), A, B, C) Then
                    Return True
                End If
            End If
        Next
        Return False

    End Function

    Private Function PointInTriangle(ByVal P As PointF, ByVal A As PointF, ByVal B As PointF, ByVal C As PointF) As Boolean

        Dim v0 As New PointF(C.X - A.X, C.Y - A.Y)
        Dim v1 As New PointF(B.X - A.X, B.Y - A.Y)
        Dim v2 As New PointF(P.X - A.X, P.Y - A.Y)

        Dim dot00 As Double = (v0.X * v0.X) + (v0.Y * v0.Y)
        Dim dot01 As Double = (v0.X * v1.X) + (v0.Y * v1.Y)
        Dim dot02 As Double = (v0.X * v2.X) + (v0.Y * v2.Y)
        Dim dot11 As Double = (v1.X * v1.X) + (v1.Y * v1.Y)
        Dim dot12 As Double = (v1.X * v2.X) + (v1.Y * v2.Y)

        Dim invDenom As Double = 1 / (dot00 * dot11 - dot01 * dot01)
        Dim u As Double = (dot11 * dot02 - dot01 * dot12) * invDenom
        Dim v As Double = (dot00 * dot12 - dot01 * dot02) * invDenom

        ' Barycentric weights: u along A to C, v along A to B. Points on those two edges count as
        ' inside, but u+v must stay below 1, so points on edge B to C do not.
        Return u >= 0 AndAlso v >= 0 AndAlso (u + v) < 1

    End Function

End Module
