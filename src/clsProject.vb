' Routes keyboard and mouse input on the project canvas into editing actions while Running is
' False, and into device click handlers while a simulation runs. MouseDown, MouseMove and MouseUp
' only read snapshots that MouseInfo_DownSet, MouseInfo_MoveSet and MouseInfo_UpSet must fill
' first; these convert the window point into GL pixel and millimetre coordinates, sheet position,
' the object under the cursor and a vertex index, and the Active flags mark which buttons count as
' pressed or released. NewObject holds the object being drawn or placed: clicks add points to it,
' AddNewObject commits it, and the style stack then receives the committed object's first DrawInfo
' styles. SimuStart clears the editing state, runs checks that write to the simulation log, and
' starts SimuLoop on a thread-pool task only when no error was logged.
Partial Public Class clsProject

#Region "Keyboard"
    ''' <summary>
    ''' Keys act only while editing; during a simulation nothing happens, not even the status
    ''' update. Arrow keys nudge selected objects by 0.5 in C_GLmm units, which are the units
    ''' MouseMove passes to MoveSelectedObjects; Y grows downward, so Up is -0.5.
    ''' </summary>
    Public Sub KeyBoard_KeyUp(e As KeyEventArgs)
        If Not Running Then
            Select Case e.KeyCode
                Case Keys.Left
                    MoveSelectedObjects(-0.5F, 0)
                Case Keys.Right
                    MoveSelectedObjects(0.5F, 0)
                Case Keys.Up
                    MoveSelectedObjects(0, -0.5F)
                Case Keys.Down
                    MoveSelectedObjects(0, 0.5F)

                ' A and S each have two meanings. If the left button is held on a vertex of the
                ' single selected object, A inserts and S removes a point at that index. Otherwise
                ' they raise or lower the opacity of each selected image. The guard is the same
                ' one MouseMove uses to drag a vertex.
                Case Keys.A
                    If MouseInfo_DownLeft.Active AndAlso
                        MouseInfo_DownLeft.Obj IsNot Nothing AndAlso
                        MouseInfo_DownLeft.ShapeEdit_IndexPoint >= 0 AndAlso
                        CountSelectedObjects() = 1 Then
                        If MouseInfo_DownLeft.Obj.ShapeEdit_AddPoint(MouseInfo_DownLeft.ShapeEdit_IndexPoint) Then
                            ' Setting -1 stops MouseMove from dragging any point for the rest of
                            ' this press, because the index changed. It also makes the next left
                            ' release run the selection branch of MouseUp_NotRunning.
                            MouseInfo_DownLeft.ShapeEdit_IndexPoint = -1
                            PrjForm.FormTitleUpdate(True)
                        End If
                    Else
                        ' The title is marked once per affected image; with no selected image
                        ' nothing changes.
                        For Each obj In Objects.Where(Function(o) o.Selected AndAlso o.Type = Enum_ObjType.Obj_Image)
                            obj.IncreaseOpacity()
                            PrjForm.FormTitleUpdate(True)
                        Next
                    End If
                Case Keys.S
                    If MouseInfo_DownLeft.Active AndAlso
                        MouseInfo_DownLeft.Obj IsNot Nothing AndAlso
                        MouseInfo_DownLeft.ShapeEdit_IndexPoint >= 0 AndAlso
                        CountSelectedObjects() = 1 Then
                        If MouseInfo_DownLeft.Obj.ShapeEdit_RemovePoint(MouseInfo_DownLeft.ShapeEdit_IndexPoint) Then
                            MouseInfo_DownLeft.ShapeEdit_IndexPoint = -1
                            PrjForm.FormTitleUpdate(True)
                        End If
                    Else
                        For Each obj In Objects.Where(Function(o) o.Selected AndAlso o.Type = Enum_ObjType.Obj_Image)
                            obj.DecreaseOpacity()
                            PrjForm.FormTitleUpdate(True)
                        Next
                    End If

                Case Keys.Delete
                    RemoveSelectedObjects()
                Case Keys.Space
                    ' Space finishes a line strip, line loop or power line that is being drawn.
                    If NewObject IsNot Nothing AndAlso
                        (NewObject.Type = Enum_ObjType.Shape_LineStrip OrElse
                        (NewObject.Type = Enum_ObjType.Shape_LineLoop OrElse
                        NewObject.IsPowerLineSchematic OrElse
                        NewObject.IsPowerLineMounting OrElse
                        False)) Then
                        ' When ShapeNew_EndLineStripLoop returns True, the object is committed and
                        ' its buffers are cleared, so NewObject is ready for another object of the
                        ' same type. For strips and loops, the committed object's first DrawInfo
                        ' styles become current. Power lines keep the current style. When it
                        ' returns False, the preview point is only refreshed at the mouse
                        ' position.
                        If NewObject.ShapeNew_EndLineStripLoop Then
                            DeselectObjects()
                            AddNewObject(True)
                            If NewObject.Type = Enum_ObjType.Shape_LineStrip OrElse
                                NewObject.Type = Enum_ObjType.Shape_LineLoop Then
                                StyleStack_Push()
                                StyleColor = Objects.Last.DrawInfo(0).StyleColor
                                StyleShape = Objects.Last.DrawInfo(0).StyleShape
                            End If
                            NewObject.ShapeNew_ClearDrawInfo()
                            NewObject.ShapeNew_ClearDrawNode()
                        Else
                            NewObject.ShapeNew_UpdatePoint(MouseInfo_Move.C_GLmm)
                        End If
                    End If
                ' Escape unwinds one level per press. With nothing being created, it deselects and
                ' pops the style. While a shape or power line has points, each press removes the
                ' last point. After that it deselects if anything is selected; otherwise it
                ' abandons the tool. Text skips the point step.
                Case Keys.Escape
                    If NewObject Is Nothing Then
                        DeselectObjects()
                        StyleStack_Pop()
                    Else
                        If NewObject.IsShape OrElse
                        NewObject.IsPowerLineSchematic OrElse
                        NewObject.IsPowerLineMounting OrElse
                        False Then
                            If NewObject.ShapeNew_HavePoints Then
                                NewObject.ShapeNew_RemoveLastPoint()
                                NewObject.ShapeNew_UpdatePoint(MouseInfo_Move.C_GLmm)
                            Else
                                If CountSelectedObjects() > 0 Then
                                    DeselectObjects()
                                    StyleStack_Pop()
                                Else
                                    StyleStack_Pop()
                                    ClearNewObject()
                                End If
                            End If
                        Else
                            If NewObject.IsText Then
                                If CountSelectedObjects() > 0 Then
                                    DeselectObjects()
                                    StyleStack_Pop()
                                Else
                                    StyleStack_Pop()
                                    ClearNewObject()
                                End If
                            Else
                                ' Other types are dropped at once, without popping the style
                                ' stack.
                                DeselectObjects()
                                ClearNewObject()
                            End If
                        End If
                    End If
            End Select
            ' Runs after every key handled while editing, including keys that no case matched.
            PrjForm.MainForm.StatusUpdate()
        End If
    End Sub
#End Region

#Region "Mouse Info"
    ''' <summary>
    ''' DownLeft and DownRight are filled on a press, Move on every move, and UpLeft and UpRight on
    ''' a release. Each keeps its values until it is filled again; only Active is cleared by the
    ''' reset methods.
    ''' </summary>
    Public Property MouseInfo_DownLeft As New clsMouseInfo
    Public Property MouseInfo_DownRight As New clsMouseInfo
    Public Property MouseInfo_Move As New clsMouseInfo
    Private Property MouseInfo_UpLeft As New clsMouseInfo
    Private Property MouseInfo_UpRight As New clsMouseInfo
    Public Sub MouseInfo_DownSet(pt_win As Point, btt As MouseButtons)
        If btt = MouseButtons.Left Then
            MouseInfo_DownLeft.Active = True
            MouseInfo_Update(pt_win, MouseInfo_DownLeft)
        End If
        If btt = MouseButtons.Right Then
            ' The view offset is saved at the moment of the right press. MouseMove then sets
            ' ShiftGL to this saved value plus the window distance moved since the press, so
            ' panning is measured from the press point and not summed step by step.
            tShiftGL = PrjForm.ShiftGL
            MouseInfo_DownRight.Active = True
            MouseInfo_Update(pt_win, MouseInfo_DownRight)
        End If
    End Sub
    Public Sub MouseInfo_DownReset()
        MouseInfo_DownReset(MouseButtons.Left)
        MouseInfo_DownReset(MouseButtons.Right)
    End Sub
    Public Sub MouseInfo_DownReset(btt As MouseButtons)
        If btt = MouseButtons.Left Then
            MouseInfo_DownLeft.Active = False
        End If
        If btt = MouseButtons.Right Then
            MouseInfo_DownRight.Active = False
        End If
    End Sub

    Public Sub MouseInfo_MoveSet(pt_win As Point)
        MouseInfo_Update(pt_win, MouseInfo_Move)
    End Sub

    Public Sub MouseInfo_UpSet(pt_win As Point, btt As MouseButtons)
        If btt = MouseButtons.Left Then
            MouseInfo_UpLeft.Active = True
            MouseInfo_Update(pt_win, MouseInfo_UpLeft)
        End If
        If btt = MouseButtons.Right Then
            MouseInfo_UpRight.Active = True
            MouseInfo_Update(pt_win, MouseInfo_UpRight)
        End If
    End Sub
    Public Sub MouseInfo_UpReset()
        MouseInfo_UpReset(MouseButtons.Left)
        MouseInfo_UpReset(MouseButtons.Right)
    End Sub
    Public Sub MouseInfo_UpReset(btt As MouseButtons)
        If btt = MouseButtons.Left Then
            MouseInfo_UpLeft.Active = False
        End If
        If btt = MouseButtons.Right Then
            MouseInfo_UpRight.Active = False
        End If
    End Sub

    ''' <summary>
    ''' tC_GLmm keeps this snapshot's previous C_GLmm. For MouseInfo_Move, C_GLmm minus tC_GLmm is
    ''' the movement since the last move event.
    ''' </summary>
    Private Sub MouseInfo_Update(pt_win As Point, mouseinfo As clsMouseInfo)
        mouseinfo.tC_GLmm = mouseinfo.C_GLmm

        mouseinfo.C_Win = pt_win

        ' The window point is shifted so that the control's centre, moved by the pan, becomes the
        ' origin, then scaled by 100/Zoom. Example: control 800x600, ShiftGL (0,0), Zoom 200,
        ' point (500,300) gives ((500-400)*100/200, (300-300)*100/200) = (50,0) GL pixels.
        mouseinfo.C_GLpx = New PointF((pt_win.X - PrjForm.glc.Width / 2.0F - PrjForm.ShiftGL.X) * 100.0F / PrjForm.Zoom,
                                      (pt_win.Y - PrjForm.glc.Height / 2.0F - PrjForm.ShiftGL.Y) * 100.0F / PrjForm.Zoom)

        mouseinfo.C_GLmm = New PointF(ToolCoord_PxToMm(mouseinfo.C_GLpx.X),
                                      ToolCoord_PxToMm(mouseinfo.C_GLpx.Y))

        mouseinfo.Sheet = GetSheet(mouseinfo.C_GLmm)
        mouseinfo.C_SheetMm = GetPositionInSheet(mouseinfo.C_GLmm)

        ' The vertex index is looked up at MouseInfo_Move.C_GLmm, not at this snapshot's point.
        ' For the Move snapshot the two are equal; for press and release snapshots it is the last
        ' move position.
        mouseinfo.Obj = GetObject(mouseinfo.C_GLmm, True, Running)
        If mouseinfo.Obj IsNot Nothing Then
            mouseinfo.ShapeEdit_IndexPoint = mouseinfo.Obj.ShapeEdit_LockedIndexPoint(MouseInfo_Move.C_GLmm)
        Else
            ' -1 means no vertex. MouseMove, the A and S keys and MouseUp_NotRunning all test for
            ' this value.
            mouseinfo.ShapeEdit_IndexPoint = -1
        End If
    End Sub

    Public Sub MouseDown()
        If Not Running Then
            MouseDown_NotRunning()
        Else
            MouseDown_Running()
        End If
    End Sub
    Public Sub MouseMove()
        ' Vertex dragging uses the movement since the last move event. A zero delta is skipped, so
        ' moves that convert to the same point do not mark the project modified.
        If MouseInfo_DownLeft.Active AndAlso
        MouseInfo_DownLeft.Obj IsNot Nothing AndAlso
        MouseInfo_DownLeft.ShapeEdit_IndexPoint >= 0 AndAlso
        CountSelectedObjects() = 1 Then
            Dim dx = MouseInfo_Move.C_GLmm.X - MouseInfo_Move.tC_GLmm.X
            Dim dy = MouseInfo_Move.C_GLmm.Y - MouseInfo_Move.tC_GLmm.Y
            If dx <> 0 OrElse dy <> 0 Then
                MouseInfo_DownLeft.Obj.ShapeEdit_MovePoint(dx, dy, MouseInfo_DownLeft.ShapeEdit_IndexPoint)
                PrjForm.FormTitleUpdate(True)
            End If
        End If

        ' With the right button held while editing, a press on a selected object drags the whole
        ' selection. Any other press pans the view; if no object was hit, Obj?.Selected is Nothing
        ' and counts as False. During a simulation the right drag always pans and asks for a
        ' redraw. Example: tShiftGL (10,0), press at window (100,100), now at (130,90), gives
        ' ShiftGL (40,-10).
        If MouseInfo_DownRight.Active Then
            If Not Running Then
                If MouseInfo_DownRight.Obj?.Selected Then
                    MoveSelectedObjects(MouseInfo_Move.C_GLmm.X - MouseInfo_Move.tC_GLmm.X,
                                        MouseInfo_Move.C_GLmm.Y - MouseInfo_Move.tC_GLmm.Y)
                Else
                    PrjForm.ShiftGL = New PointF(tShiftGL.X + (MouseInfo_Move.C_Win.X - MouseInfo_DownRight.C_Win.X),
                                             tShiftGL.Y + (MouseInfo_Move.C_Win.Y - MouseInfo_DownRight.C_Win.Y))
                End If
            Else
                PrjForm.ShiftGL = New PointF(tShiftGL.X + (MouseInfo_Move.C_Win.X - MouseInfo_DownRight.C_Win.X),
                                             tShiftGL.Y + (MouseInfo_Move.C_Win.Y - MouseInfo_DownRight.C_Win.Y))
                PrjForm.glcRefreshOnSimu()
            End If
        End If

        ' Mode-specific handling runs after any drag or pan above.
        If Not Running Then
            MouseMove_NotRunning()
        Else
            MouseMove_Running()
        End If

    End Sub
    Public Sub MouseUp()
        If Not Running Then
            MouseUp_NotRunning()
        Else
            MouseUp_Running()
        End If
    End Sub
    Private Sub MouseDown_NotRunning()
    End Sub
    ''' <summary>
    ''' During a simulation, a press on an object that has a DrawID is sent to every object with the
    ''' same type and DrawID name. Each one gets the offset from the clicked object's XY, not from
    ''' its own. Example: clicked XY (20,30) and press at (23,31) pass (3,1) to all.
    ''' </summary>
    Private Sub MouseDown_Running()
        If MouseInfo_DownLeft.Active Then
            Dim objClicked = MouseInfo_DownLeft.Obj
            If objClicked?.DrawID IsNot Nothing Then
                Dim c_rel_GL = New Drawing.PointF(MouseInfo_DownLeft.C_GLmm.X - objClicked.XY.X,
                                                  MouseInfo_DownLeft.C_GLmm.Y - objClicked.XY.Y)
                For Each obj In Objects.Where(Function(o) ExistObj_MouseDown_RunningLeft(objClicked.DrawID, objClicked.Type, o))
                    obj.MouseDown_RunningLeft(c_rel_GL)
                Next
            End If
        End If
        If MouseInfo_DownRight.Active Then
            Dim objClicked = MouseInfo_DownRight.Obj
            If objClicked?.DrawID IsNot Nothing Then
                Dim c_rel_GL = New Drawing.PointF(MouseInfo_DownRight.C_GLmm.X - objClicked.XY.X,
                                                  MouseInfo_DownRight.C_GLmm.Y - objClicked.XY.Y)
                For Each obj In Objects.Where(Function(o) ExistObj_MouseDown_RunningRight(objClicked.DrawID, objClicked.Type, o))
                    obj.MouseDown_RunningRight(c_rel_GL)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' True when obj has the type and the DrawID name of the clicked object, so every symbol of
    ''' one device gets the click. The type is compared first, so objects without DrawID are never
    ''' read.
    ''' </summary>
    Private Function ExistObj_MouseDown_RunningLeft(draw_id As clsDrawID, type As Enum_ObjType, obj As clsObject) As Boolean
        Return obj.Type = type AndAlso obj.DrawID.Name = draw_id.Name
    End Function
    ''' <summary>
    ''' Right presses and left releases use the same matching rule as left presses.
    ''' </summary>
    Private Function ExistObj_MouseDown_RunningRight(draw_id As clsDrawID, type As Enum_ObjType, obj As clsObject) As Boolean
        Return ExistObj_MouseDown_RunningLeft(draw_id, type, obj)
    End Function
    Private Function ExistObj_MouseUp_RunningLeft(draw_id As clsDrawID, type As Enum_ObjType, obj As clsObject) As Boolean
        Return ExistObj_MouseDown_RunningLeft(draw_id, type, obj)
    End Function
    ''' <summary>
    ''' While editing, the object being created follows the mouse. Shapes and power lines move their
    ''' preview point, text and images stay where they are, and every other type has its XY set to
    ''' the cursor.
    ''' </summary>
    Private Sub MouseMove_NotRunning()
        If NewObject IsNot Nothing Then
            If NewObject.IsShape OrElse
                NewObject.IsPowerLineSchematic OrElse
                NewObject.IsPowerLineMounting OrElse
                False Then
                NewObject.ShapeNew_UpdatePoint(MouseInfo_Move.C_GLmm)
            Else
                If NewObject.IsText OrElse
                    NewObject.IsImage OrElse
                    False Then
                Else
                    NewObject.XY = MouseInfo_Move.C_GLmm
                End If
            End If
        End If
    End Sub
    Private Sub MouseMove_Running()

    End Sub
    ''' <summary>
    ''' A left release after dragging a vertex does nothing more. Only a release whose press found
    ''' no vertex (index -1) selects or places objects.
    ''' </summary>
    Private Sub MouseUp_NotRunning()
        If MouseInfo_UpLeft.Active Then
            If MouseInfo_DownLeft.ShapeEdit_IndexPoint = -1 Then
                DeselectObjects()
                If NewObject Is Nothing Then
                    StyleStack_Pop()
                    ' Press and release at exactly the same millimetre point count as a click. Any
                    ' difference, even one window pixel, selects by the rectangle between the two
                    ' points.
                    If MouseInfo_UpLeft.C_GLmm = MouseInfo_DownLeft.C_GLmm Then
                        SelectObject(MouseInfo_UpLeft.C_GLmm, False)
                    Else
                        SelectObject(ToolCoord_BuildRectangleF(MouseInfo_DownLeft.C_GLmm, MouseInfo_UpLeft.C_GLmm), False)
                    End If
                    ' If SelectedSingleObject returns a shape or text, its first DrawInfo styles
                    ' are pushed as current and the style tool is reloaded. The pop at the start
                    ' of this branch runs before every new selection and pairs with this push.
                    Dim objSelected = SelectedSingleObject()
                    If objSelected?.IsShape Then
                        StyleStack_Push()
                        StyleColor = objSelected.DrawInfo(0).StyleColor
                        StyleShape = objSelected.DrawInfo(0).StyleShape
                    Else
                        If objSelected?.IsText Then
                            StyleStack_Push()
                            StyleColor = objSelected.DrawInfo(0).StyleColor
                            StyleText = objSelected.DrawInfo(0).StyleText
                        End If
                    End If
                    PrjForm.MainForm.ToolStyle_LoadCurrentProject()
                Else
                    ' Each release adds one point with the current styles. When ShapeNew_AddPoint
                    ' returns True, the shape is complete and committed, its style becomes
                    ' current, and the cleared DrawInfo lets NewObject start another shape.
                    If NewObject.IsShape Then
                        If NewObject.ShapeNew_AddPoint(MouseInfo_UpLeft.C_GLmm, StyleColor, StyleShape) Then
                            AddNewObject(True)
                            StyleStack_Push()
                            StyleColor = Objects.Last.DrawInfo(0).StyleColor
                            StyleShape = Objects.Last.DrawInfo(0).StyleShape
                            NewObject.ShapeNew_ClearDrawInfo()
                        End If
                    Else
                        If NewObject.IsText Then
                            ' The text dialog is modal and is disposed after each use, whether or
                            ' not it returned OK.
                            frm_obj_text.PrjForm = PrjForm
                            frm_obj_text.Editing = False
                            If frm_obj_text.ShowDialog = DialogResult.OK Then
                                AddNewObject(True)
                                StyleStack_Push()
                                StyleColor = Objects.Last.DrawInfo(0).StyleColor
                                StyleText = Objects.Last.DrawInfo(0).StyleText
                                NewObject.ShapeNew_ClearDrawInfo()
                            End If
                            frm_obj_text.Dispose()
                        Else
                            If NewObject.IsImage Then
                                ' The chosen image is placed with its top-left corner at the last
                                ' move position. Its pixel size is converted to millimetres, its
                                ' opacity starts at 1, and it is committed at once. The dialog is
                                ' disposed in every case.
                                Dim dlgOF As New System.Windows.Forms.OpenFileDialog()
                                dlgOF.Title = "ValleTro"
                                dlgOF.Filter = "JPEG|*.jpg|GIF|*.gif|PNG|*.png"
                                If dlgOF.ShowDialog = DialogResult.OK Then
                                    Dim img As Bitmap = CType(System.Drawing.Image.FromFile(dlgOF.FileName), Bitmap)
                                    NewObject.DrawInfo.Add(New clsDrawInfo With {
                                         .State = Enum_DrawInfoState.Always,
                                         .Primitive = Enum_DrawInfoPrimitive.Image,
                                         .XYWHR = New List(Of clsDrawInfoXYWHR) From {
                                             New clsDrawInfoXYWHR With {
                                             .X1 = MouseInfo_Move.C_GLmm.X,
                                             .Y1 = MouseInfo_Move.C_GLmm.Y,
                                             .Width = ToolCoord_PxToMm(img.Width),
                                             .Height = ToolCoord_PxToMm(img.Height),
                                             .Opacity = 1.0F
                                             }},
                                         .GL_Image = New clsGLImage(img, clsGLImage.Enum_GL_ImagePosition.Left_Top)
                                         })
                                    AddNewObject(True)
                                    NewObject.ShapeNew_ClearDrawInfo()
                                End If
                                dlgOF.Dispose()
                            Else
                                ' Power lines get one point per release, using the colour for the
                                ' object type. Mounting lines also get a 5 px solid border. They
                                ' are finished with Space, not here.
                                If NewObject.IsPowerLineSchematic Then
                                    NewObject.ShapeNew_AddPoint(MouseInfo_UpLeft.C_GLmm, New clsStyleColor().WithObjTypeStyle(NewObject.Type), New clsStyleShape())
                                Else
                                    If NewObject.IsPowerLineMounting Then
                                        NewObject.ShapeNew_AddPoint(MouseInfo_UpLeft.C_GLmm, New clsStyleColor().WithObjTypeStyle(NewObject.Type), New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid))
                                    Else
                                        ' Other types are placed at NewObject.XY, which
                                        ' MouseMove_NotRunning keeps at the cursor. They are added
                                        ' only if no object of the same type is already at that
                                        ' position, so repeated clicks on one spot add nothing.
                                        If GetObjectByPosition(NewObject.XY, NewObject.Type) Is Nothing Then
                                            AddNewObject(True)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub MouseUp_Running()
        ' Both flags are needed, so a release counts only after a left press was recorded. The
        ' target is the object under the release, but the offset uses the press position minus
        ' that object's XY.
        If MouseInfo_UpLeft.Active AndAlso MouseInfo_DownLeft.Active Then
            Dim objClicked = MouseInfo_UpLeft.Obj
            If objClicked?.DrawID IsNot Nothing Then
                Dim c_rel_GL = New Drawing.PointF(MouseInfo_DownLeft.C_GLmm.X - objClicked.XY.X,
                                                  MouseInfo_DownLeft.C_GLmm.Y - objClicked.XY.Y)
                For Each obj In Objects.Where(Function(o) ExistObj_MouseUp_RunningLeft(objClicked.DrawID, objClicked.Type, o))
                    obj.MouseUp_RunningLeft(c_rel_GL)
                Next
            End If
        End If
    End Sub
#End Region

#Region "New Object"
    ''' <summary>
    ''' Nothing means no creation tool is active; the Keyboard and MouseMove paths all test for
    ''' this.
    ''' </summary>
    Public Property NewObject As clsObject
    Public Property NewObjectSelArea As RectangleF

    Public Sub SetNewObject(type As Enum_ObjType)
        NewObject = New clsObject(Me, type)
        SetNewObjectSelArea()
    End Sub

    Public Sub ClearNewObject()
        NewObject = Nothing
    End Sub

    Public Sub SetNewObjectSelArea()
        ' Only fixed-size objects store a selection area, taken once when the tool is chosen. For
        ' other types the previous NewObjectSelArea is kept.
        If NewObject.IsFixed Then
            NewObjectSelArea = NewObject.GetArea(True, True, True)
        End If
    End Sub
#End Region

#Region "Simulation"
    Public Event SimuUpdated As SimuUpdatedEventHandler

    ''' <summary>
    ''' Decides whether input is treated as editing or as simulation, in every public handler above.
    ''' </summary>
    Public Property Running As [Boolean]


    Public Function SimuStart() As [Boolean]
        ' Creation, selection and the pushed style are cleared first, so no editing state remains
        ' during the run.
        ClearNewObject()
        DeselectObjects()
        StyleStack_Pop()

        SimuLog_Clear()
        PrjForm.MainForm.ToolProject_SimuLog_FormClear()
        ' Running is set before the task starts, so SimuLoop begins with Running already True.
        ' Task.Run puts the loop on a thread-pool thread, and this method returns without waiting
        ' for it.
        Running = SimuStart_Checks()

        If Running Then
            System.Threading.Tasks.Task.Run(Sub() SimuLoop())
        End If
        Return Running
    End Function

    Private Function SimuStart_Checks() As [Boolean]
        ' All checks run before the counts are read, so every problem is logged, not just the
        ' first. Duplicate object names and duplicate outgoing names are errors that stop the
        ' start; the other checks are warnings that only add a note.
        SimuLog_AddMessage(Enum_SimuLog_Level.Info, ">>> Project: " & FullPath)
        SimuStart_Check_UndefinedID(Enum_SimuLog_Level.Warning)
        SimuStart_Check_ObjUniqueNameType(Enum_SimuLog_Level.Error)
        SimuStart_Check_AuxWithoutCoil(Enum_SimuLog_Level.Warning)
        SimuStart_Check_CoilWithoutAux(Enum_SimuLog_Level.Warning)
        SimuStart_Check_OutgoingUniqueNameType(Enum_SimuLog_Level.Error)
        SimuStart_Check_IncomingWithoutOutgoing(Enum_SimuLog_Level.Warning)
        If SimuLog_ErrorCount > 0 Then
            SimuLog_AddMessage(Enum_SimuLog_Level.Info, "Simulation aborted.")
            Return False
        Else
            If SimuLog_WarningCount > 0 Then
                SimuLog_AddMessage(Enum_SimuLog_Level.Info, "Simulation may not work as expected.")
            End If
            Return True
        End If

    End Function
    Private Sub SimuStart_Check_UndefinedID(level As Enum_SimuLog_Level)
        ' At most one message is logged, for the first DrawID name containing '?'. Objects without
        ' a DrawID give Nothing here, which If treats as False.
        For Each obj In Objects
            If obj.DrawID?.Name.Contains("?") Then
                SimuLog_AddMessage(level, "Some objects have name containing '?'.")
                Exit For
            End If
        Next
    End Sub

#End Region

#Region "Simulation Log"
#End Region

#Region "Style"
#End Region

End Class
