Partial Public Class clsProject
    Private tShiftGL As New PointF(0, 0) 'where opentk point 0.0 are in the panel draw area (mm)

    'run simulation
    Dim scanTimeMs As Integer = 40
    Dim power_group As Integer = 0

    'we need to avoid more messages with the same text (every scan could report the same error)
    Private ReadOnly _lock_log As New Object()
    Private _simulog_messages As New List(Of clsSimuLog_Message)

    Public Function SimuLog_AddMessage(level As Enum_SimuLog_Level, text As String) As Boolean
        SyncLock _lock_log
            ' Duplicates are matched by text only, whatever their level. A duplicate returns False
            ' and leaves the counters and the form unchanged. Each call scans the whole list.
            If _simulog_messages.Any(Function(m) m.Text = text) Then Return False

            _simulog_messages.Add(New clsSimuLog_Message With {
                .Time = DateTime.Now,
                .Level = level,
                .Text = text
            })

            ' Levels other than these three are stored but not counted.
            Select Case level
                Case Enum_SimuLog_Level.Info : SimuLog_InfoCount += 1
                Case Enum_SimuLog_Level.Warning : SimuLog_WarningCount += 1
                Case Enum_SimuLog_Level.Error : SimuLog_ErrorCount += 1
            End Select
        End SyncLock
        ' The form update runs after the lock is released, so the lock is not held during the UI
        ' refresh.
        PrjForm.MainForm.ToolProject_SimuLog_FormUpdate()
        Return True
    End Function
#Region "STYLES"
    'styles
    Public Property StyleColor As New clsStyleColor
    Public Property StyleShape As New clsStyleShape
    Public Property StyleText As New clsStyleText
    Private StyleStack As New Stack(Of clsStyleSnapshot)
    Public Sub StyleStack_Push()
        StyleStack.Push(New clsStyleSnapshot(StyleColor, StyleShape, StyleText))
    End Sub
    Public Sub StyleStack_Pop()
        ' Popping an empty stack does nothing and keeps the current styles.
        If StyleStack.Count > 0 Then
            Dim s = StyleStack.Pop()
            StyleColor = s.StyleColor
            StyleShape = s.StyleShape
            StyleText = s.StyleText
        End If
    End Sub

    'list of the sheets (maybe more than one page)
    Public Property Sheets As New List(Of clsSheet)

    'list of objects to draw and simulate
    'clsObject inherit from clsShape and clsText
    'objects have type and can be shape, text
    Public Property Objects As New List(Of clsObject)

    'style and default format for new sheets
    Public Property StyleColor_Sheet As clsStyleColor = (New clsStyleColor).WithSheetStyle
    Public Property StyleShape_Sheet As clsStyleShape = (New clsStyleShape).WithSheetStyle
    Public Property StyleText_Sheet As clsStyleText = (New clsStyleText).WithSheetStyle

#End Region

    ' (add or remove or edit or rename) project file need a form
    Public Property PrjForm As frm_project
    Public Property FullPath As String = ""


    Private Property _CountSelectedObjects As Integer = 0
    Private Property _SelectedSingleObject As clsObject = Nothing

    Public Sub New(prj As frm_project)
        PrjForm = prj
    End Sub
#Region "SHEETS"
    ''' <summary> Add a new sheet after the last, keeping y position the same but traslate x of the next part </summary>
    Public Sub AddSheet(sheet As clsSheet)
        'sheet y position is the last bottom (negative drawing upside)
        Dim sheet_xy As New PointF(0, -sheet.GetHeight() / 2)
        ' With width 420, the first sheet goes to -210. Adding a second 420 sheet gives w = 210,
        ' so the first moves to -420 and the new one starts at -420 + 420 = 0. The row spans
        ' -420..420, still centred.
        If Sheets.Count = 0 Then
            'first sheet, at 0,0 but centered
            sheet_xy.X = -sheet.GetWidth / 2
        Else
            'all previus sheet traslation X
            Dim w As Single = sheet.GetWidth / 2
            For Each s As clsSheet In Sheets
                s.XY = New PointF(s.XY.X - w, s.XY.Y)
                s.SetDrawInfo(me.StyleColor_Sheet, me.StyleShape_Sheet, me.StyleText_Sheet)
            Next
            'position of the next sheet, last sheet x + width
            sheet_xy.X = Sheets.Last.XY.X + Sheets.Last.GetWidth

            'all objects traslate x to the left
            For Each o As clsObject In Objects
                ' Objects shift with the sheets so they keep their place on the paper.
                o.Traslate(-w, 0)
            Next
        End If
        'add new sheet defined by user
        sheet.XY = sheet_xy
        sheet.SetDrawInfo(me.StyleColor_Sheet, me.StyleShape_Sheet, me.StyleText_Sheet)
        Sheets.Add(sheet)
    End Sub
    Public Sub AddSheet(name As String, format As clsSheet.Enum_SheetFormat, orientation As clsSheet.Enum_SheetOrientation, binding As clsSheet.Enum_SheetBinding)
        AddSheet(New clsSheet(name, format, orientation, binding))
    End Sub
    ''' <summary>
    ''' index must be a valid sheet index, or Sheets(index) throws before anything is changed.
    ''' </summary>
    Public Sub RemoveSheet(index As Integer)

        'delete or traslate all the objects over the sheets
        Dim x1 As Single = Sheets(index).XY.X 'measure x to delete the objects
        Dim w As Single = Sheets(index).GetWidth 'measure delta to traslate (x & width)

        ' Enumerable.Reverse buffers the list before yielding, so Objects.Remove inside this loop
        ' does not break the enumeration.
        For Each obj As clsObject In Objects.AsEnumerable.Reverse
            If obj.IsShape Then
                Select Case obj.Type
                    Case Enum_ObjType.Shape_Line
                        ' A line is kept only when both ends lie on the same side of the removed
                        ' sheet. A line crossing or touching the sheet, or lying inside it, is
                        ' deleted. The comparisons are strict, so an end exactly on x1 or x1 + w
                        ' counts as middle.
                        If (obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 < x1 AndAlso
                            obj.XY.X + obj.DrawInfo(0).XYWHR(0).X2 < x1) Then
                            'all to the left, traslate right
                            obj.Traslate(w / 2, 0)
                        ElseIf (obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 > x1 + w AndAlso
                            obj.XY.X + obj.DrawInfo(0).XYWHR(0).X2 > x1 + w) Then
                            'all to the right, traslate left
                            obj.Traslate(-w / 2, 0)
                        Else
                            'middle, delete the object
                            Objects.Remove(obj)
                        End If
                    Case Enum_ObjType.Shape_LineStrip, Enum_ObjType.Shape_LineLoop
                        'consider left if all X pass to the left
                        'consider right if all X pass to the right
                        'else middle, delete
                        Dim b_middle As Boolean = False
                        ' Each pair of consecutive points must lie fully on one side. With a
                        ' single point the loop does not run, and point 0 alone decides the side.
                        For ipoint As Integer = 1 To obj.DrawInfo(0).XYWHR.Count - 1
                            If (obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint).X1 < x1 AndAlso
                                obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint - 1).X1 < x1) Then
                                'next point has moved to the left
                            ElseIf (obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint).X1 > x1 + w AndAlso
                                obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint - 1).X1 > x1 + w) Then
                                'next point has moved to the right
                            Else
                                'next point has passed
                                b_middle = True
                                Exit For
                            End If
                        Next
                        If b_middle Then
                            Objects.Remove(obj)
                        Else
                            ' No segment straddles the sheet here, so the first point gives the
                            ' side for the whole strip.
                            If obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 < x1 Then
                                obj.Traslate(w / 2, 0)
                            Else
                                obj.Traslate(-w / 2, 0)
                            End If
                        End If
                    Case Enum_ObjType.Shape_Square,
                         Enum_ObjType.Shape_SquareRounded,
                         Enum_ObjType.Shape_Rectangle,
                         Enum_ObjType.Shape_RectangleRounded
                        ' The left test uses X1 + Width as the right edge. The right test uses X1
                        ' alone as the left edge.
                        If obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 + obj.DrawInfo(0).XYWHR(0).Width < x1 Then
                            obj.Traslate(w / 2, 0)
                        ElseIf obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 > x1 + w Then
                            obj.Traslate(-w / 2, 0)
                        Else
                            Objects.Remove(obj)
                        End If
                    Case Enum_ObjType.Shape_Circle,
                         Enum_ObjType.Shape_Ellipse
                        ' X1 is treated as the centre, with RadiusX giving the horizontal extent.
                        If obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 + obj.DrawInfo(0).XYWHR(0).RadiusX < x1 Then
                            obj.Traslate(w / 2, 0)
                        ElseIf obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 - obj.DrawInfo(0).XYWHR(0).RadiusX > x1 + w Then
                            obj.Traslate(-w / 2, 0)
                        Else
                            Objects.Remove(obj)
                        End If
                End Select
            ElseIf obj.IsText Then
                ' Only the text anchor X1 decides. A text whose body reaches into the removed
                ' sheet is still moved, not deleted.
                If obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 < x1 Then
                    'all to the left, traslate right, half delta sheet
                    obj.Traslate(w / 2, 0)
                ElseIf obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 > x1 + w Then
                    'all to the right, traslate left, half delta sheet
                    obj.Traslate(-w / 2, 0)
                Else
                    'delete only if the points are inside the sheet
                    Objects.Remove(obj)
                End If
            ElseIf obj.IsPowerLineSchematic OrElse obj.IsPowerLineMounting Then
                Dim b_middle As Boolean = False
                For ipoint As Integer = 1 To obj.DrawInfo(0).XYWHR.Count - 1
                    If (obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint).X1 < x1 AndAlso
                                obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint - 1).X1 < x1) Then
                        'next point has moved to the left
                    ElseIf (obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint).X1 > x1 + w AndAlso
                                obj.XY.X + obj.DrawInfo(0).XYWHR(ipoint - 1).X1 > x1 + w) Then
                        'next point has moved to the right
                    Else
                        'next point has passed
                        b_middle = True
                        Exit For
                    End If
                Next
                If b_middle Then
                    Objects.Remove(obj)
                Else
                    If obj.XY.X + obj.DrawInfo(0).XYWHR(0).X1 < x1 Then
                        'all to the left, traslate right
                        obj.Traslate(w / 2, 0)
                    Else
                        'all to the right, traslate left
                        obj.Traslate(-w / 2, 0)
                    End If
                End If
            Else
                ' Other object kinds are judged only by their XY position.
                If obj.XY.X < x1 Then
                    'all to the left, traslate right, half delta sheet
                    obj.Traslate(w / 2, 0)
                ElseIf obj.XY.X > x1 + w Then
                    'all to the right, traslate left, half delta sheet
                    obj.Traslate(-w / 2, 0)
                Else
                    'delete only if the points are inside the sheet
                    Objects.Remove(obj)
                End If
            End If
        Next
        'traslate all sheets after the deleted
        For Each sh As clsSheet In Sheets
            ' The removed sheet has XY.X equal to x1, so it takes the left shift too, just before
            ' it is removed.
            If sh.XY.X < x1 Then
                'sheets before the deleted, traslate right
                sh.Traslate(w / 2)
            Else
                'sheets after the deleted, traslate left
                sh.Traslate(-w / 2)
            End If
            ' Draw info is rebuilt after each XY change.
            sh.SetDrawInfo(StyleColor_Sheet, StyleShape_Sheet, StyleText_Sheet)
        Next

        'delete sheet
        Sheets.RemoveAt(index)
    End Sub
    Public Sub RenameSheet(index As Integer, new_name As String)
        Sheets(index).Name = new_name
    End Sub
    ''' <summary> position of the sheet containing the GLmm </summary>
    Public Function GetSheetIndex(C_GLmm As PointF) As Integer
        For i As Integer = 0 To Sheets.Count - 1
            ' Bounds are inclusive, so a point on the shared edge of two sheets returns the lower
            ' index. Returns -1 when no sheet contains the point.
            If C_GLmm.X >= Sheets(i).XY.X AndAlso C_GLmm.X <= Sheets(i).XY.X + Sheets(i).GetWidth Then
                If C_GLmm.Y >= Sheets(i).XY.Y AndAlso C_GLmm.Y <= Sheets(i).XY.Y + Sheets(i).GetHeight Then
                    Return i
                End If
            End If
        Next
        Return -1
    End Function
    Public Function GetSheet(C_GLmm As PointF) As clsSheet
        Dim i As Integer = GetSheetIndex(C_GLmm)
        If i <> -1 Then Return Sheets(i)
        Return Nothing
    End Function
    Public Function GetSheetName(C_GLmm As PointF) As String
        Dim i As Integer = GetSheetIndex(C_GLmm)
        If i <> -1 Then Return Sheets(i).Name
        Return ""
    End Function
    Public Function GetPositionInSheet(C_GLmm As PointF) As PointF
        Dim i As Integer = GetSheetIndex(C_GLmm)
        ' Inside the found sheet both differences are non-negative, so the result is the offset
        ' from the sheet corner.
        If i <> -1 Then Return New PointF(Math.Abs(Sheets(i).XY.X - C_GLmm.X), Math.Abs(Sheets(i).XY.Y - C_GLmm.Y))
        Return New PointF(0, 0)
    End Function
    ''' <summary>
    ''' No containment check is made. The result can be negative or larger than the sheet.
    ''' </summary>
    Public Function GetPositionInSheet(C_GLmm As PointF, sheet As clsSheet) As PointF
        Return New PointF(C_GLmm.X - sheet.XY.X, C_GLmm.Y - sheet.XY.Y)
    End Function
    Public Sub TitleBlock_Restore()
        For Each s As clsSheet In Sheets
            s.TitleBlock.Restore()
        Next
    End Sub
    Public Sub TitleBlock_ReloadGL()
        For Each s As clsSheet In Sheets
            s.TitleBlock.ReloadGL()
        Next
    End Sub

#End Region

#Region "OBJECTS HWND"

#Region "EDIT"
    Public Sub AddObject(obj As clsObject, selected As Boolean)
        ' The list holds what Clone returns, not obj itself, so later changes to obj do not reach
        ' the stored object.
        Objects.Add(obj.Clone)
        Objects.Last.ShapeEdit_SetPoints()
        Objects.Last.Selected = selected
        If selected Then IncrementCountSelectedObjects(Objects.Last)
    End Sub
    Public Sub AddNewObject(selected As Boolean)
        AddObject(NewObject, selected)
        PrjForm.FormTitleUpdate(True)
    End Sub
    Public Sub RemoveSelectedObjects()
        ' This relies on the counter, so objects flagged Selected without going through the
        ' counter are not removed.
        If CountSelectedObjects() > 0 Then
            Objects.RemoveAll(Function(o) o.Selected)
            ClearCountSelectedObjects()
            PrjForm.FormTitleUpdate(True)
        End If
    End Sub
#End Region

#Region "OBJECT POSITION"
    ''' <summary>
    ''' This returns the bottom-most match of that type, because the list runs bottom to top.
    ''' </summary>
    Public Function GetObjectByPosition(C_GLmm As PointF, type As Enum_ObjType) As clsObject
        Return Objects.FirstOrDefault(
            Function(o)
                Return o.Type = type AndAlso o.CanSelect(C_GLmm)
            End Function)
    End Function
    ''' <summary>
    ''' Objects later in the list are drawn on top, so the reversed search finds the top-most.
    ''' </summary>
    Public Function GetTopObjectByPosition(C_GLmm As PointF) As clsObject
        Return Objects.AsEnumerable.Reverse.FirstOrDefault(
            Function(o)
                Return o.CanSelect(C_GLmm)
            End Function)
    End Function

    Public Function GetBottomObjectByPosition(C_GLmm As PointF) As clsObject
        Return Objects.FirstOrDefault(
            Function(o)
                Return o.CanSelect(C_GLmm)
            End Function)
    End Function
    Public Function GetObject(C_GLmm As PointF, selected_priority As Boolean, ignore_running_types As Boolean) As clsObject
        'return the top object, ignore wall device frames/covers if requested

        Dim list_ignore_types As New List(Of Enum_ObjType) From {
            Enum_ObjType.Mounting_WallDevFrame3M,
            Enum_ObjType.Mounting_WallDevCover3M,
            Enum_ObjType.Mounting2D_WallDevFrame3M,
            Enum_ObjType.Mounting2D_WallDevFrame4M,
            Enum_ObjType.Mounting2D_WallDevCover3M,
            Enum_ObjType.Mounting2D_WallDevCover4M
        }

        ' Selected objects under the point win over unselected ones, even when they lie lower in
        ' the stack. Ignored types are skipped in both passes.
        If selected_priority Then
            'first check if the top object (last in the list) is selected (or above object)
            For i As Integer = Objects.Count - 1 To 0 Step - 1
                Dim o As clsObject = Objects(i)
                If o.Selected Then
                    If ignore_running_types AndAlso list_ignore_types.Contains(o.Type) Then
                        'type is not selectable
                        Continue For
                    ElseIf o.CanSelect(C_GLmm) Then
                        Return o
                    End If
                End If
            Next
            'then return the not selected object on top (last in the list)
            For i As Integer = Objects.Count - 1 To 0 Step - 1
                Dim o As clsObject = Objects(i)
                If Not o.Selected AndAlso Not (ignore_running_types AndAlso list_ignore_types.Contains(o.Type)) Then
                    If o.CanSelect(C_GLmm) Then Return o
                End If
            Next
        Else
            For i As Integer = Objects.Count - 1 To 0 Step - 1
                Dim o As clsObject = Objects(i)
                If ignore_running_types AndAlso list_ignore_types.Contains(o.Type) Then
                    'type is not selectable
                    Continue For
                ElseIf o.CanSelect(C_GLmm) Then
                    Return o
                End If
            Next
        End If

        Return Nothing
    End Function

#End Region
#Region "SELECT DESELECT"
    Public Sub SelectObject(C_GLmm As PointF, deep_select As Boolean)
        ' The search runs from the top. Without deep_select only the top-most hit is selected.
        For Each o As clsObject In Objects.AsEnumerable.Reverse
            If o.CanSelect(C_GLmm) Then
                o.Selected = True
                IncrementCountSelectedObjects(o)
                If Not deep_select Then Exit For
            End If
        Next
    End Sub
    Public Sub SelectObject(selection As RectangleF, deep_select As Boolean)
        'select the objects fully inside the selection if deep = false,
        '                   or if any part of the object is inside the selection if deep = true
        For Each o As clsObject In Objects
            If deep_select Then
                ' GetArea is compared against the selection: overlap when deep_select is set, full
                ' containment otherwise.
                If mdl_tool_geometry.ToolGeo_RectangleIntersectRectangle(o.GetArea(True, False, False), selection) Then
                    'select the object only if something of it is inside the selection (deep = true)
                    o.Selected = True
                    IncrementCountSelectedObjects(o)
                End If
            ElseIf mdl_tool_geometry.ToolGeo_RectangleInRectangle(o.GetArea(True, False, False), selection) Then
                'select the object only if the object is fully inside the selection (deep = false)
                o.Selected = True
                IncrementCountSelectedObjects(o)
            End If
        Next
    End Sub
    Public Sub DeselectObjects()
        Objects.ForEach(Sub(o)
                            o.Selected = False
                        End Sub)
        ClearCountSelectedObjects()
    End Sub
    Public Function CountSelectedObjects() As Integer
        Return _CountSelectedObjects
    End Function
    Private Sub IncrementCountSelectedObjects(obj As clsObject)
        _CountSelectedObjects += 1
        ' A single object is remembered only while the count is exactly 1. Any further selection
        ' clears it.
        If _CountSelectedObjects = 1 Then _SelectedSingleObject = obj Else _SelectedSingleObject = Nothing
    End Sub
    Private Sub ClearCountSelectedObjects()
        _CountSelectedObjects = 0
        _SelectedSingleObject = Nothing
    End Sub
    Public Function SelectedSingleObject() As clsObject
        Return _SelectedSingleObject
    End Function
#End Region
#Region "EDIT SELECTED"
    Public Sub MoveSelectedObjects(x_mm As Single, y_mm As Single)
        ' Moving is skipped when the counter is zero. Rotate and flip do not check the counter and
        ' do not update the form title.
        If CountSelectedObjects() > 0 Then
            For Each obj In Objects.Where(Function(o) o.Selected)
                obj.Traslate(x_mm, y_mm)
            Next
            PrjForm.FormTitleUpdate(True)
        End If
    End Sub
    Public Sub RotateCounterclockwiseSelectedObjects()
        For Each obj In Objects.Where(Function(o) o.Selected)
            obj.RotateCounterclockwise()
        Next
    End Sub
    Public Sub RotateClockwiseSelectedObjects()
        For Each obj In Objects.Where(Function(o) o.Selected)
            obj.RotateClockwise()
        Next
    End Sub
    Public Sub FlipHorizontallySelectedObjects()
        For Each obj In Objects.Where(Function(o) o.Selected)
            obj.FlipHorizontally()
        Next
    End Sub
    Public Sub FlipVerticallySelectedObjects()
        For Each obj In Objects.Where(Function(o) o.Selected)
            obj.FlipVertically()
        Next
    End Sub
    Public Sub BringFrontSelectedObjects()
        ' The snapshot keeps the selected objects in their original order, so they reach the top
        ' in the same relative order. Example: [A, B*, C, D*] becomes [A, C, B, D].
        Dim objs As List(Of clsObject) = Objects.Where(Function(o) o.Selected).ToList
        For Each o As clsObject In objs
            Dim i As Integer = Objects.IndexOf(o)
            Objects.RemoveAt(i)
            Objects.Add(o)
            PrjForm.FormTitleUpdate(True)
        Next
    End Sub
    Public Sub BringForwardSelectedObjects()
        ' Top-down, so adjacent selected objects move up as one. Example: [A*, B*, C] becomes [C, A, B].
        Dim objs As List(Of clsObject) = Objects.Where(Function(o) o.Selected).Reverse.ToList
        For Each o As clsObject In objs
            Dim i As Integer = Objects.IndexOf(o)
            ' An object already at the top stays where it is.
            If i >= 0 AndAlso i < Objects.Count - 1 Then
                Objects.RemoveAt(i)
                Objects.Insert(i + 1, o)
                PrjForm.FormTitleUpdate(True)
            End If
        Next
    End Sub
    Public Sub SendBackwardSelectedObjects()
        Dim objs As List(Of clsObject) = Objects.Where(Function(o) o.Selected).ToList
        For Each o As clsObject In objs
            Dim i As Integer = Objects.IndexOf(o)
            ' An object already at the bottom stays where it is. Example: [A, B*, C*] becomes [B,
            ' C, A].
            If i > 0 Then
                Objects.RemoveAt(i)
                Objects.Insert(i - 1, o)
                PrjForm.FormTitleUpdate(True)
            End If
        Next
    End Sub
#End Region
#End Region

End Class
