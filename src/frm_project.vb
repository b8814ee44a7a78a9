' An MDI child form that shows one project on an OpenGL control, glc, passes mouse and keyboard
' input to that project and redraws it. Load creates the clsProject and subscribes to its
' SimuUpdated event. Shown then either adds a first sheet or opens a file, and Activated hands the
' project to the main form's tool panels and resets the projection. Each mouse handler first
' records the event in the project's MouseInfo state, then calls the matching project handler,
' then updates the status bar and invalidates the canvas. Paint applies ShiftGL and Zoom and
' draws, in order, sheets, objects, axes, the object being placed and the selection rectangle. The
' drawing helpers take millimetre coordinates, multiply them by PxInMm and scale line widths by
' Zoom.
Imports OpenTK
Imports OpenTK.Graphics.OpenGL

Public Class frm_project
    ''' <summary>
    ''' Set in Load by TryCast from MdiParent. The handlers below call it without a check, so this
    ''' form has to run as a child of a frm_main.
    ''' </summary>
    Public MainForm As frm_main
    ''' <summary>
    ''' True from the end of Activated until Deactivate. While it is False, the glc mouse handlers
    ''' ignore input.
    ''' </summary>
    Dim Active As Boolean = False
    Public Project As clsProject
    ''' <summary>
    ''' View scale in percent: Paint scales by Zoom / 100, so 100 draws at 1:1 and 200 at double
    ''' size. It also decides whether the grid is drawn (at 30 and above) and whether grid dots and
    ''' line widths grow.
    ''' </summary>
    Public Zoom As Integer = 100
    ''' <summary>
    ''' When False, DrawObject still draws terminal dots for mounting objects but skips them for
    ''' every other object.
    ''' </summary>
    Public ShowTerminals As Boolean = True
    ''' <summary>
    ''' Offset in screen pixels that Paint applies before scaling, so it does not change with Zoom.
    ''' The mouse wheel handler sets it to keep the point under the cursor fixed.
    ''' </summary>
    Public ShiftGL As New PointF(0, 0) 'GL viewport is already y-axis inverted


    ''' <summary>
    ''' Starts True and is cleared in Shown only for a new project. When a file was opened, the
    ''' first MouseUp on the canvas is therefore dropped and only clears this flag.
    ''' </summary>
    Private IgnoreFirstMouseUp As Boolean = True

    ''' <summary>
    ''' The constructor arguments are kept until Shown, which uses them to create the first sheet or
    ''' to open the file at _full_path.
    ''' </summary>
    Dim _name As String
    Dim _format As clsSheet.Enum_SheetFormat
    Dim _orientation As clsSheet.Enum_SheetOrientation
    Dim _binding As clsSheet.Enum_SheetBinding
    Dim _full_path As String
    ''' <summary>
    ''' Records whether Cursor.Hide is in effect, so that Hide and Show are never called twice in a
    ''' row. Paint and DrawAxes also use it as the sign that the pointer is over the canvas.
    ''' </summary>
    Private cursor_hidden As Boolean = False


    'Def Colors'Shape
    Private StyleColor_Axes As New clsStyleColor(Color.RoyalBlue, Color.White)
    ''' <summary>
    ''' Axis colour used in place of StyleColor_Axes while the project has a NewObject being placed.
    ''' </summary>
    Private StyleColor_AxesNewObj As New clsStyleColor(Color.Crimson, Color.White)

    ''' <summary>
    ''' The Selected pair frames each selected object's area. The Selection pair fills and borders
    ''' the drag rectangle in Paint.
    ''' </summary>
    Private StyleColor_Selected As clsStyleColor = New clsStyleColor().WithSelectedStyle
    Private StyleShape_Selected As clsStyleShape = New clsStyleShape().WithSelectedStyle
    Private StyleColor_Selection As clsStyleColor = New clsStyleColor().WithSelectionStyle
    Private StyleShape_Selection As clsStyleShape = New clsStyleShape().WithSelectionStyle

    'Def Colors'ShapePoint_Editing_Styles
    Private StyleColor_ShapeEdit_First As New clsStyleColor(Color.Black, Color.FromArgb(127, 50, 205, 50))
    ''' <summary>
    ''' The first and last edit handles of line loops, line strips and mounting power lines get
    ''' their own fills. All three fills have alpha 127 of 255, so the shape shows through them.
    ''' </summary>
    Private StyleColor_ShapeEdit_Last As New clsStyleColor(Color.Black, Color.FromArgb(127, 231, 78, 78))
    Private StyleColor_ShapeEdit As New clsStyleColor(Color.Black, Color.FromArgb(127, 255, 215, 0))
    ''' <summary>
    ''' Default shape style shared by all edit handles.
    ''' </summary>
    Private StyleShape_ShapeEdit As New clsStyleShape()


    ''' <summary>
    ''' Only stores the arguments. Project does not exist until Load, so the sheet is added or the
    ''' file opened later, in Shown.
    ''' </summary>
    Public Sub New(name As String, format As clsSheet.Enum_SheetFormat, orientation As clsSheet.Enum_SheetOrientation, binding As clsSheet.Enum_SheetBinding, full_path As String)

        InitializeComponent()

        _name = name
        _format = format
        _orientation = orientation
        _binding = binding
        _full_path = full_path
    End Sub

    ''' <summary>
    ''' Runs before Shown, so Project and the SimuUpdated subscription exist by the time Shown and
    ''' any input handler use them.
    ''' </summary>
    Private Sub frm_project_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Inits
        MainForm = TryCast(MdiParent, frm_main)
        ' The project gets this form, which is the form that FormTitleUpdate and the refresh
        ' methods act on.
        Project = New clsProject(Me)
        'Events
        AddHandler Project.SimuUpdated, AddressOf glcRefreshBySimu

    End Sub

    ''' <summary>
    ''' An empty _full_path means a new project: one sheet is built from the stored format,
    ''' orientation and binding. Otherwise the file is opened. The title is written without the
    ''' unsaved mark in both cases.
    ''' </summary>
    Private Sub frm_prj_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        'Inits
        If _full_path = "" Then
            ' Cleared only in the new-project branch. After Project.Open the flag stays True, so
            ' one MouseUp is swallowed.
            IgnoreFirstMouseUp = False
            Project.AddSheet(_name, _format, _orientation, _binding)
        Else
            Project.Open(_full_path)
        End If
        'Form
        Me.WindowState = FormWindowState.Maximized
        FormTitleUpdate(False)
    End Sub

    ''' <summary>
    ''' Each activation loads this project into the main form's project and style tools and resets
    ''' the viewport, because MakeCurrent in glc_UpdateViewport selects this control's GL context.
    ''' Active is set last, so input is ignored until the refresh is done.
    ''' </summary>
    Private Sub frm_prj_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated


        MainForm.ToolProject_LoadCurrentProject()
        MainForm.ToolStyle_LoadCurrentProject()
        glc_UpdateViewport()
        glcRefresh()

        Active = True

    End Sub

    Private Sub frm_project_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        ' The form passes itself, so the main form knows which project's simulation to stop when
        ' the form loses focus.
        MainForm.ToolProject_StopSimulation(Me)

        Active = False

    End Sub
    ''' <summary>
    ''' The unsaved state is read from the title: FormTitleUpdate(True) adds a trailing "*". Cancel
    ''' stops the close. Yes saves and then closes, and No closes without saving. Every path that
    ''' closes resets the main form's project tools.
    ''' </summary>
    Private Sub frm_project_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Text.EndsWith("*") Then 'Not saved
            Dim oMessageBoxWarning As Windows.Forms.DialogResult
            oMessageBoxWarning = MessageBox.Show(
                "Project: " & Text.Replace("*", "") &
                Environment.NewLine &
                Environment.NewLine &
                "The project is not saved." & vbCrLf &
                "Do you want to save it?",
                "ValleTro",
                MessageBoxButtons.YesNoCancel,
                MessageBoxIcon.Exclamation)
            If oMessageBoxWarning = Windows.Forms.DialogResult.Cancel Then
                ' Setting e.Cancel keeps the form open, and nothing is saved or reset.
                e.Cancel = True
            Else
                If oMessageBoxWarning = Windows.Forms.DialogResult.Yes Then Project.Save()
                ' Shows the system cursor again in case it was hidden while the pointer was over
                ' the canvas, so the cursor is not left hidden after the form closes.
                MouseCursor_HideShow(True)
                MainForm.ToolProject_Reset() 'Important if the Project is currently Running
            End If
        Else
            MainForm.ToolProject_Reset() 'Important if the Project is currently Running
        End If
    End Sub

    ''' <summary>
    ''' Key releases on the form go to the project first. The style tools are then reloaded, because
    ''' the key may have changed the selection, and the canvas is redrawn.
    ''' </summary>
    Private Sub frm_project_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Project.KeyBoard_KeyUp(e)
        MainForm.ToolStyle_LoadCurrentProject()
        glcRefresh()
    End Sub
    ''' <summary>
    ''' Sets the title to the project path, or "Unsaved" if there is none, with "*" added when
    ''' flag_tosave is True. For example, an empty FullPath and True gives "Unsaved*". FormClosing
    ''' relies on that trailing "*".
    ''' </summary>
    Public Sub FormTitleUpdate(ByVal flag_tosave As Boolean)
        If Project.FullPath = "" Then
            Text = "Unsaved" & If(flag_tosave, "*", "")
        Else
            Text = Project.FullPath & If(flag_tosave, "*", "")
        End If
    End Sub

    Private Sub glc_MouseDown(sender As Object, e As MouseEventArgs) Handles glc.MouseDown
        If Active Then
            ' The location and button are stored before Project.MouseDown runs, because that
            ' handler reads the stored down info.
            Project.MouseInfo_DownSet(e.Location, e.Button)
            Project.MouseDown()

            MainForm.StatusUpdate()
            glcRefresh()
        End If
    End Sub

    Private Sub glc_MouseMove(sender As Object, e As MouseEventArgs) Handles glc.MouseMove
        If Active Then
            ' Same order as MouseDown: the move info is stored first, then the project handles it.
            Project.MouseInfo_MoveSet(e.Location)
            Project.MouseMove()

            MainForm.StatusUpdate()
            glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' The MouseUp that clears IgnoreFirstMouseUp does nothing else, not even when the form is
    ''' active.
    ''' </summary>
    Private Sub glc_MouseUp(sender As Object, e As MouseEventArgs) Handles glc.MouseUp
        If IgnoreFirstMouseUp Then
            IgnoreFirstMouseUp = False
        Else
            If Active Then
                ' The up info is stored before Project.MouseUp so the handler can compare it with
                ' the earlier down info.
                Project.MouseInfo_UpSet(e.Location, e.Button)
                Project.MouseUp()
                ' A click gives the canvas the keyboard, also after a dialog opened by the click.
                glc.Focus()
                ' The click may have changed the selection or its style, so the main form's style
                ' tools are reloaded.
                MainForm.ToolStyle_LoadCurrentProject()

                ' The down and up info for this button are cleared only after Project.MouseUp has
                ' used them. The next gesture then starts with no stale press, and Paint stops
                ' drawing the selection rectangle.
                Project.MouseInfo_DownReset(e.Button)
                Project.MouseInfo_UpReset(e.Button)

                MainForm.StatusUpdate()
                glcRefresh()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Acts only when no new object is being placed, the left button was used and exactly one
    ''' object is selected. A text object opens the text editor; any other object with properties
    ''' opens the properties dialog. The dialogs are Visual Basic default form instances and are
    ''' disposed after closing, so the next use creates a fresh instance.
    ''' </summary>
    Private Sub glc_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles glc.MouseDoubleClick
        If Active Then
            If Project.NewObject Is Nothing AndAlso e.Button = MouseButtons.Left AndAlso Project.CountSelectedObjects = 1 Then
                Dim selected_obj As clsObject = Project.SelectedSingleObject

                If selected_obj.IsText Then
                    frm_obj_text.PrjForm = Me
                    frm_obj_text.Editing = True
                    frm_obj_text.ShowDialog()
                    frm_obj_text.Dispose()
                ElseIf selected_obj.HasProperties Then
                    frm_obj_properties.PrjForm = Me
                    frm_obj_properties.obj = selected_obj
                    ' Redraws before the modal dialog opens, so the canvas behind it shows the
                    ' current state.
                    glcRefresh()
                    frm_obj_properties.ShowDialog()
                    frm_obj_properties.Dispose()
                End If
            End If

            ' Also runs when no dialog opened, so a double click always ends with a redraw.
            glcRefresh()
        End If
    End Sub
    ''' <summary>
    ''' Zooms only while neither the left nor the right button is held. The zoom goes through the
    ''' main form's zoom buttons, which change Zoom. ShiftGL is then recomputed so that the point
    ''' last under the cursor stays under it.
    ''' </summary>
    Private Sub glc_MouseWheel(sender As Object, e As MouseEventArgs) Handles glc.MouseWheel
        If Active Then
            If Not Project.MouseInfo_DownLeft.Active AndAlso Not Project.MouseInfo_DownRight.Active Then
                ' Read before the zoom click, in the same pixel space that Paint scales, so it
                ' names the content point under the cursor at the old zoom.
                Dim point_mid As PointF = Project.MouseInfo_Move.C_GLpx
                If e.Delta > 0 Then
                    MainForm.tool_project_zoomin.PerformClick()
                Else
                    MainForm.tool_project_zoomout.PerformClick()
                End If

                ' Makes ShiftGL.X + point_mid.X * Zoom / 100 equal the cursor's offset from the
                ' control's centre. Example: width 800, e.X 500, point_mid.X 100, new Zoom 200
                ' gives shift 500 - 400 - 200 = -100. Then -100 + 200 = 100, which is the cursor's
                ' offset from the centre.
                ShiftGL.X = e.X - (glc.Width / 2) - (point_mid.X * Zoom / 100)
                ShiftGL.Y = e.Y - (glc.Height / 2) - (point_mid.Y * Zoom / 100)

                ' The move info is recomputed at the same screen point under the new zoom and
                ' shift, so C_GLmm is correct for the object being placed.
                Project.MouseInfo_MoveSet(e.Location)
                If Project.NewObject IsNot Nothing Then
                    ' Shapes and power lines move their pending point to the cursor. Other new
                    ' objects, except texts and images, move their whole XY.
                    If Project.NewObject.IsShape OrElse Project.NewObject.IsPowerLineSchematic OrElse Project.NewObject.IsPowerLineMounting Then
                        Project.NewObject.ShapeNew_UpdatePoint(Project.MouseInfo_Move.C_GLmm)
                    ElseIf Not Project.NewObject.IsText AndAlso Not Project.NewObject.IsImage Then
                        Project.NewObject.XY = Project.MouseInfo_Move.C_GLmm
                    End If
                End If

                MainForm.StatusUpdate()
            End If
            ' Runs even when a button is held, so the canvas still redraws without any zoom
            ' change.
            glcRefresh()
        End If
    End Sub
    ''' <summary>
    ''' Outside a simulation the system cursor is hidden, and DrawAxes then draws a crosshair in its
    ''' place. During a simulation the cursor stays visible as a hand.
    ''' </summary>
    Private Sub glc_MouseEnter(sender As Object, e As EventArgs) Handles glc.MouseEnter
        If Active Then
            If Not Project.Running Then
                MouseCursor_HideShow(False)
            Else
                MouseCursor_HideShow(True, Cursors.Hand)
            End If
            glcRefresh()
        End If
    End Sub
    ''' <summary>
    ''' Leaving the canvas shows the cursor and clears the down and up info for every button. A drag
    ''' that leaves the control therefore leaves no pressed state behind.
    ''' </summary>
    Private Sub glc_MouseLeave(sender As Object, e As EventArgs) Handles glc.MouseLeave
        If Active Then
            MouseCursor_HideShow(True)

            Project.MouseInfo_DownReset()
            Project.MouseInfo_UpReset()

            MainForm.StatusUpdate()
            glcRefresh()
        End If
    End Sub
    ''' <summary>
    ''' Always sets the form cursor, using Default when none is given. Cursor.Hide and Cursor.Show
    ''' keep a display counter, so cursor_hidden makes sure each is called only on a real change and
    ''' one Show undoes one Hide.
    ''' </summary>
    Private Sub MouseCursor_HideShow(ByVal cursor_show As Boolean, Optional cursor_type As Cursor = Nothing)

        If cursor_type Is Nothing Then cursor_type = Cursors.Default
        Me.Cursor = cursor_type

        If cursor_show Then
            If cursor_hidden Then Windows.Forms.Cursor.Show() : cursor_hidden = False
        Else
            If Not cursor_hidden Then Windows.Forms.Cursor.Hide() : cursor_hidden = True
        End If
    End Sub


    ''' <summary>
    ''' Does nothing while the simulation runs. During a run the canvas is redrawn only by
    ''' glcRefreshOnSimu and glcRefreshBySimu.
    ''' </summary>
    Public Sub glcRefresh()
        If Not Project.Running Then
            glc.Invalidate()
        End If
    End Sub
    ''' <summary>
    ''' Redraws whether or not the simulation runs.
    ''' </summary>
    Public Sub glcRefreshOnSimu()
        glc.Invalidate()
    End Sub
    ''' <summary>
    ''' BeginInvoke only queues the call, so the simulation thread does not wait for the UI thread.
    ''' </summary>
    Private Sub glcRefreshBySimu()
        ' Raised on the simulation loop's thread: the view is invalidated on its own.
        If glc.InvokeRequired Then glc.BeginInvoke(Sub() glc.Invalidate()) Else glc.Invalidate()
    End Sub
    ''' <summary>
    ''' Sets an orthographic projection with the origin at the control's centre, x growing right and
    ''' y growing down. Example: 800 x 600 maps x from -400 to 399 and y from -300 at the top to 299
    ''' at the bottom. The wheel handler's ShiftGL arithmetic assumes this pixel layout.
    ''' </summary>
    Private Sub glc_UpdateViewport()
        ' GL calls act on the current context, so this control's context has to be made current
        ' before the projection is set.
        glc.MakeCurrent()

        GL.Viewport(0, 0, glc.Width, glc.Height)

        GL.MatrixMode(MatrixMode.Projection)
        GL.LoadIdentity()
        GL.Ortho(-(glc.Width / 2), (glc.Width / 2) - 1, (glc.Height / 2) - 1, -(glc.Height / 2), -1, 1)
    End Sub
    ''' <summary>
    ''' One-time GL state for this control. Alpha blending lets translucent fills such as the edit
    ''' handles show what lies below. Depth testing is off, so later draws simply cover earlier
    ''' ones.
    ''' </summary>
    Private Sub glc_Load(sender As Object, e As System.EventArgs) Handles glc.Load
        glc.MakeCurrent()

        GL.Enable(EnableCap.Blend)
        GL.BlendFunc(BlendingFactorSrc.SrcAlpha, BlendingFactorDest.OneMinusSrcAlpha)

        GL.ShadeModel(ShadingModel.Smooth)
        GL.ClearColor(CCBackgroundGL)
        GL.Disable(EnableCap.DepthTest)

        GL.Hint(HintTarget.PerspectiveCorrectionHint, HintMode.Nicest)

    End Sub

    ''' <summary>
    ''' The projection depends on the control's size, so it is rebuilt on every resize.
    ''' </summary>
    Private Sub glc_Resize(sender As Object, e As System.EventArgs) Handles glc.Resize
        glc_UpdateViewport()
    End Sub
    ''' <summary>
    ''' Draw order sets what lies on top, because depth testing is off: sheets, then objects, then
    ''' axes, then the new object, then the selection rectangle. Translate comes before Scale, so
    ''' ShiftGL stays in screen pixels while the geometry, already in PxInMm units, is scaled by
    ''' Zoom.
    ''' </summary>
    Private Sub glc_Paint(sender As Object, e As PaintEventArgs) Handles glc.Paint
        glc.MakeCurrent()

        GL.Enable(EnableCap.Multisample)
        GL.Enable(EnableCap.LineSmooth)
        GL.Hint(HintTarget.LineSmoothHint, HintMode.Nicest)

        GL.Clear(ClearBufferMask.ColorBufferBit)
        GL.MatrixMode(MatrixMode.Modelview)
        GL.LoadIdentity()
        GL.PushMatrix()

        'Shift
        GL.Translate(ShiftGL.X, ShiftGL.Y, 1)
        'Zoom
        GL.Scale(Zoom / 100, Zoom / 100, 1)

        'Draw Sheets
        For Each sheet In Project.Sheets
            ' Each sheet draws its title-block object, its grid and its title-block texts.
            DrawSheet(sheet)
        Next
        'Draw Objects
        For Each obj In Project.Objects
            ' The object being placed is not drawn here but after the axes.
            DrawObject(obj)
        Next
        'Draw Axes
        DrawAxes()

        'Draw Single New Object
        If cursor_hidden Then DrawObject(Project.NewObject)

        'Draw Selection Rectangle
        If Not Project.Running AndAlso Project.NewObject Is Nothing AndAlso Project.MouseInfo_DownLeft.Active AndAlso Project.MouseInfo_DownLeft.ShapeEdit_IndexPoint = -1 Then
            ' The rectangle is built from the left-button down point to the current move point. It
            ' is drawn only for a plain left drag: not running, no new object, and no shape edit
            ' point grabbed (ShapeEdit_IndexPoint = -1).
            DrawRectangleSelection(ToolCoord_BuildRectangleF(Project.MouseInfo_DownLeft.C_GLmm, Project.MouseInfo_Move.C_GLmm), StyleColor_Selection, StyleShape_Selection)
        End If


        ' Matches the PushMatrix above. Each DrawObject keeps its own push and pop balanced, so
        ' this pop restores the identity modelview.
        GL.PopMatrix()

        GL.Flush()
        ' The frame is drawn to the back buffer and only becomes visible here.
        glc.SwapBuffers()
    End Sub

    ''' <summary>
    ''' Draw the specified Sheet.
    ''' </summary>
    Private Sub DrawSheet(ByVal sheet As clsSheet)
        'Titleblock
        DrawObject(sheet.objSheet)

        'Grid
        If Zoom >= 30 AndAlso Not Project.Running Then
            ' The dot grid is skipped below 30% zoom and during a simulation. Dots are 1 pixel up
            ' to 100% and 2 pixels above. Dots are drawn only for three sheet cases: A4 portrait
            ' without left binding, A4 landscape with left binding and A3 portrait with left
            ' binding. Every other combination gets no grid.
            If Zoom <= 100 Then 'Set Matrix Dot
                GL.PointSize(1)
            Else
                GL.PointSize(2)
            End If

            GL.Color4(Project.StyleColor_Sheet.FillColor)

            GL.Begin(PrimitiveType.Points)
            If sheet.Format = clsSheet.Enum_SheetFormat.A4 Then
                'A4
                If sheet.Orientation = clsSheet.Enum_SheetOrientation.Portrait Then
                    'A4P
                    If sheet.Binding <> clsSheet.Enum_SheetBinding.Left Then
                        ' The loop bounds subtract the margins, 20 mm across and 30 mm down, from
                        ' the sheet size before scaling by PxInMm / 25.
                        For I As Integer = 2 To (sheet.GetSize.Width - 20) * PxInMm / 25 'Points
                            For II As Integer = 2 To (sheet.GetSize.Height - 30) * PxInMm / 25 'Points
                                GL.Vertex2(
                                    (sheet.XY.X + 10) * PxInMm + ((I - 1) * PxInMm) * 2.5F,
                                    (sheet.XY.Y + 20) * PxInMm + ((II - 1) * PxInMm) * 2.5F
                                )
                            Next II
                        Next I
                    End If
                Else
                    'A4L
                    If sheet.Binding = clsSheet.Enum_SheetBinding.Left Then
                        ' The margins are swapped compared with A4 portrait: 20 mm on x and 10 mm
                        ' on y, with 30 and 20 mm taken off the bounds.
                        For I As Integer = 2 To (sheet.GetSize.Width - 30) * PxInMm / 25 'Points
                            For II As Integer = 2 To (sheet.GetSize.Height - 20) * PxInMm / 25 'Points
                                GL.Vertex2(
                                    (sheet.XY.X + 20) * PxInMm + ((I - 1) * PxInMm) * 2.5F,
                                    (sheet.XY.Y + 10) * PxInMm + ((II - 1) * PxInMm) * 2.5F
                                )
                            Next II
                        Next I
                    End If
                End If
            Else
                'A3
                If sheet.Orientation = clsSheet.Enum_SheetOrientation.Portrait Then
                    ' Uses the same margins and bounds as the A4 landscape case.
                    If sheet.Binding = clsSheet.Enum_SheetBinding.Left Then
                        For I As Integer = 2 To (sheet.GetSize.Width - 30) * PxInMm / 25 'Points
                            For II As Integer = 2 To (sheet.GetSize.Height - 20) * PxInMm / 25 'Points
                                GL.Vertex2(
                                    (sheet.XY.X + 20) * PxInMm + ((I - 1) * PxInMm) * 2.5F,
                                    (sheet.XY.Y + 10) * PxInMm + ((II - 1) * PxInMm) * 2.5F
                                )
                            Next II
                        Next I
                    End If
                End If
            End If
            ' One Begin/End pair covers the whole grid. Every branch above only adds vertices or
            ' adds none.
            GL.End()
        End If

        'Titleblock
        sheet.TitleBlock.TitleGL.Draw(sheet.XY.X + sheet.TitleBlock.TitlePtF.X, sheet.XY.Y + sheet.TitleBlock.TitlePtF.Y, Zoom)
        ' Like the title, each title-block field is drawn at sheet.XY plus its own offset, with
        ' Zoom passed to the text renderer.
        sheet.TitleBlock.OrganizationGL.Draw(sheet.XY.X + sheet.TitleBlock.OrganizationPtF.X, sheet.XY.Y + sheet.TitleBlock.OrganizationPtF.Y, Zoom)
        sheet.TitleBlock.ClientGL.Draw(sheet.XY.X + sheet.TitleBlock.ClientPtF.X, sheet.XY.Y + sheet.TitleBlock.ClientPtF.Y, Zoom)
        sheet.TitleBlock.AuthorGL.Draw(sheet.XY.X + sheet.TitleBlock.AuthorPtF.X, sheet.XY.Y + sheet.TitleBlock.AuthorPtF.Y, Zoom)
        sheet.TitleBlock.DateGL.Draw(sheet.XY.X + sheet.TitleBlock.DatePtF.X, sheet.XY.Y + sheet.TitleBlock.DatePtF.Y, Zoom)
        sheet.TitleBlock.DrawingNoGL.Draw(sheet.XY.X + sheet.TitleBlock.DrawingNoPtF.X, sheet.XY.Y + sheet.TitleBlock.DrawingNoPtF.Y, Zoom)
        sheet.TitleBlock.RevGL.Draw(sheet.XY.X + sheet.TitleBlock.RevPtF.X, sheet.XY.Y + sheet.TitleBlock.RevPtF.Y, Zoom)
        sheet.TitleBlock.SheetGL.Draw(sheet.XY.X + sheet.TitleBlock.SheetPtF.X, sheet.XY.Y + sheet.TitleBlock.SheetPtF.Y, Zoom)
    End Sub

    ''' <summary>
    ''' Draws a crosshair through the cursor position in mm, only while the system cursor is hidden.
    ''' Its ends are the visible edges in content units, found by reversing Paint's translate and
    ''' scale. Example: width 800, ShiftGL.X -100 and Zoom 200 give a left end at (-400 + 100) * 100
    ''' / 200 = -150.
    ''' </summary>
    Private Sub DrawAxes()
        If cursor_hidden Then
            ' With no NewObject the null-conditional yields Nothing, which If treats as False, so
            ' the plain crosshair below is drawn.
            If Project.NewObject?.IsFixed Then
                GL.LineWidth(1)

                GL.Color4(If(Project.NewObject Is Nothing, StyleColor_Axes.BorderColor, StyleColor_AxesNewObj.BorderColor))

                GL.Begin(PrimitiveType.Lines)
                ' For a fixed new object, each axis is split into two segments with a gap over
                ' NewObjectSelArea, measured from the cursor. Lines pairs the vertices, so these
                ' eight vertices make four segments.
                GL.Vertex2(((-glc.Width / 2) - ShiftGL.X) * 100 / Zoom, Project.MouseInfo_Move.C_GLmm.Y * PxInMm)
                GL.Vertex2((Project.MouseInfo_Move.C_GLmm.X + Project.NewObjectSelArea.X) * PxInMm, Project.MouseInfo_Move.C_GLmm.Y * PxInMm)
                GL.Vertex2((Project.MouseInfo_Move.C_GLmm.X + Project.NewObjectSelArea.X + Project.NewObjectSelArea.Width) * PxInMm, Project.MouseInfo_Move.C_GLmm.Y * PxInMm)
                GL.Vertex2(((glc.Width / 2) - ShiftGL.X) * 100 / Zoom, Project.MouseInfo_Move.C_GLmm.Y * PxInMm)
                GL.Vertex2(Project.MouseInfo_Move.C_GLmm.X * PxInMm, ((-glc.Height / 2) - ShiftGL.Y) * 100 / Zoom)
                GL.Vertex2(Project.MouseInfo_Move.C_GLmm.X * PxInMm, (Project.MouseInfo_Move.C_GLmm.Y + Project.NewObjectSelArea.Y) * PxInMm)
                GL.Vertex2(Project.MouseInfo_Move.C_GLmm.X * PxInMm, (Project.MouseInfo_Move.C_GLmm.Y + Project.NewObjectSelArea.Y + Project.NewObjectSelArea.Height) * PxInMm)
                GL.Vertex2(Project.MouseInfo_Move.C_GLmm.X * PxInMm, ((glc.Height / 2) - ShiftGL.Y) * 100 / Zoom)
                GL.End()
            Else
                ' Two full-length lines, one horizontal and one vertical, through the cursor.
                GL.LineWidth(1)

                GL.Color4(If(Project.NewObject Is Nothing, StyleColor_Axes.BorderColor, StyleColor_AxesNewObj.BorderColor))

                GL.Begin(PrimitiveType.Lines)
                GL.Vertex2(((-glc.Width / 2) - ShiftGL.X) * 100 / Zoom, Project.MouseInfo_Move.C_GLmm.Y * PxInMm)
                GL.Vertex2(((glc.Width / 2) - ShiftGL.X) * 100 / Zoom, Project.MouseInfo_Move.C_GLmm.Y * PxInMm)
                GL.Vertex2(Project.MouseInfo_Move.C_GLmm.X * PxInMm, ((-glc.Height / 2) - ShiftGL.Y) * 100 / Zoom)
                GL.Vertex2(Project.MouseInfo_Move.C_GLmm.X * PxInMm, ((glc.Height / 2) - ShiftGL.Y) * 100 / Zoom)
                GL.End()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draw the specified object in this sheet.
    ''' </summary>
    Private Sub DrawObject(ByVal obj As clsObject)
        ' Nothing is allowed, because Paint passes Project.NewObject directly.
        If obj Is Nothing Then Exit Sub

        'TRANSLATION ON X,Y AND SCALE
        Dim is_transformated As Boolean = False
        ' Rotation and flipping act about obj.XY, or for a placed text or image about its first draw
        ' point. The matrix moves the pivot to the origin, rotates, flips and moves it back. This
        ' push is popped at the end only when is_transformated is set, so other objects keep the
        ' sheet matrix.
        If obj.Rotation <> Enum_ObjRotation.Rotate0 OrElse obj.FlippedHorizontally OrElse obj.FlippedVertically Then
            GL.PushMatrix()

            ' Text and images pivot on DrawInfo(0).XYWHR(0), so a rotated or flipped one needs at
            ' least one draw entry holding one point. While it is being placed as NewObject it
            ' pivots on XY instead.
            If (obj.IsText OrElse obj.IsImage) AndAlso obj IsNot Project.NewObject Then
                ' This needs at least one DrawInfo entry holding at least one point, or the
                ' Item(0) lookups fail.
                GL.Translate((obj.XY.X + obj.DrawInfo.Item(0).XYWHR.Item(0).X1) * PxInMm, (obj.XY.Y + obj.DrawInfo.Item(0).XYWHR.Item(0).Y1) * PxInMm, 0)
            Else
                GL.Translate(obj.XY.X * PxInMm, obj.XY.Y * PxInMm, 0)
            End If

            If obj.FlippedHorizontally OrElse obj.FlippedVertically Then
                ' FlippedHorizontally mirrors x and FlippedVertically mirrors y, both when both are set.
                GL.Scale(If(obj.FlippedHorizontally, -1, 1), If(obj.FlippedVertically, -1, 1), 1)
            End If

            If obj.Rotation <> Enum_ObjRotation.Rotate0 Then
                ' The Rotation value itself is passed to GL.Rotate as the angle in degrees about
                ' z. With this y-down projection, a positive angle turns clockwise on screen.
                GL.Rotate(obj.Rotation, 0, 0, 1)
            End If

            If (obj.IsText OrElse obj.IsImage) AndAlso obj IsNot Project.NewObject Then
                GL.Translate(-(obj.XY.X + obj.DrawInfo.Item(0).XYWHR.Item(0).X1) * PxInMm, -(obj.XY.Y + obj.DrawInfo.Item(0).XYWHR.Item(0).Y1) * PxInMm, 0)
            Else
                GL.Translate(-obj.XY.X * PxInMm, -obj.XY.Y * PxInMm, 0)
            End If

            is_transformated = True
        End If

        'DRAW OBJECT
        For Each draw_info As clsDrawInfo In obj.DrawInfo
            ' Entries in state Always are always drawn. Any other entry is drawn only when its
            ' state matches obj.DrawInfoState.
            If draw_info.State <> mdlDrawInfo.Enum_DrawInfoState.Always AndAlso draw_info.State <> obj.DrawInfoState Then Continue For

            ' Every primitive below works in mm relative to obj.XY. Each XYWHR entry is offset by
            ' obj.XY and scaled by PxInMm inside the helpers.
            If draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Line Then
                For Each xywhr In draw_info.XYWHR
                    DrawLine(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, obj.XY.X + xywhr.X2, obj.XY.Y + xywhr.Y2, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineStrip Then
                ' Joins consecutive X1, Y1 points with separate line segments. The first point
                ' only sets the start, so a list with one point draws nothing.
                Dim pt_start As New PointF(0, 0)
                For I As Integer = 0 To draw_info.XYWHR.Count - 1
                    If I > 0 Then
                        ' During a simulation, a power line whose first node has power type TBD is
                        ' drawn with its border colour moved 75% of the way to grey 160. Example:
                        ' (0, 0, 255) becomes (120, 120, 184), since 0.25 * 255 + 120 = 183.75
                        ' rounds to 184. The blended colour is set on the Clone result, not on
                        ' draw_info.StyleColor.
                        If Project.Running AndAlso obj.IsPowerLine AndAlso obj.DrawNode(0).PowerSimuType = mdlDrawNode.Enum_DrawNode_PowerType.TBD Then
                            Dim style_color_blink As clsStyleColor = draw_info.StyleColor.Clone

                            Dim fraction_blink As Single = 0.75
                            Dim r As Integer = style_color_blink.BorderColor.R * (1 - fraction_blink) + 160 * fraction_blink
                            Dim g As Integer = style_color_blink.BorderColor.G * (1 - fraction_blink) + 160 * fraction_blink
                            Dim b As Integer = style_color_blink.BorderColor.B * (1 - fraction_blink) + 160 * fraction_blink
                            style_color_blink.BorderColor = Color.FromArgb(255, r, g, b)

                            DrawLine(obj.XY.X + pt_start.X, obj.XY.Y + pt_start.Y, obj.XY.X + draw_info.XYWHR(I).X1, obj.XY.Y + draw_info.XYWHR(I).Y1, style_color_blink, draw_info.StyleShape)
                        Else
                            DrawLine(obj.XY.X + pt_start.X, obj.XY.Y + pt_start.Y, obj.XY.X + draw_info.XYWHR(I).X1, obj.XY.Y + draw_info.XYWHR(I).Y1, draw_info.StyleColor, draw_info.StyleShape)
                        End If
                    End If
                    pt_start.X = draw_info.XYWHR(I).X1
                    pt_start.Y = draw_info.XYWHR(I).Y1
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.LineLoop Then
                ' A shape that is still being placed is drawn as an open chain: no closing segment
                ' and no fill. Once placed, the loop is triangulated, filled and bordered as a
                ' closed polygon.
                If obj Is Project.NewObject AndAlso obj.IsShape Then
                    Dim pt_start As New PointF(0, 0)
                    For I As Integer = 0 To draw_info.XYWHR.Count - 1
                        If I > 0 Then
                            DrawLine(obj.XY.X + pt_start.X, obj.XY.Y + pt_start.Y, obj.XY.X + draw_info.XYWHR(I).X1, obj.XY.Y + draw_info.XYWHR(I).Y1, draw_info.StyleColor, draw_info.StyleShape)
                        End If
                        pt_start.X = draw_info.XYWHR(I).X1
                        pt_start.Y = draw_info.XYWHR(I).Y1
                    Next
                Else
                    'Prepare Points
                    Dim pt_vertices As New List(Of PointF)
                    For Each xywhr In draw_info.XYWHR
                        pt_vertices.Add(New PointF(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1))
                    Next
                    'Prepare Indices
                    ' DrawPolygon reads the returned indices in threes as triangles.
                    Dim pt_indices As List(Of Integer) = ToolGL_Triangulate(pt_vertices)
                    ' The vertices already include obj.XY, so DrawPolygon only scales them by
                    ' PxInMm.
                    DrawPolygon(pt_vertices, pt_indices, draw_info.StyleColor, draw_info.StyleShape)
                End If


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Square Then
                ' Square and Rectangle draw the same way, as do SquareRounded and RectangleRounded
                ' below. Width and height come straight from each entry.
                For Each xywhr In draw_info.XYWHR
                    DrawRectangle(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.Width, xywhr.Height, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.SquareRounded Then
                For Each xywhr In draw_info.XYWHR
                    DrawRectangleRounded(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.Width, xywhr.Height, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Rectangle Then
                For Each xywhr In draw_info.XYWHR
                    DrawRectangle(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.Width, xywhr.Height, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.RectangleRounded Then
                For Each xywhr In draw_info.XYWHR
                    DrawRectangleRounded(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.Width, xywhr.Height, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Circle Then
                For Each xywhr In draw_info.XYWHR
                    ' A circle uses RadiusX for both radii; RadiusY is not read.
                    DrawEllipse(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.RadiusX, xywhr.RadiusX, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Ellipse Then
                For Each xywhr In draw_info.XYWHR
                    DrawEllipse(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.RadiusX, xywhr.RadiusY, draw_info.StyleColor, draw_info.StyleShape)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen OrElse
                        draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcClosed OrElse
                        draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcClosedByCenter Then
                For Each xywhr In draw_info.XYWHR
                    ' The primitive is passed on so DrawArc can choose an open, chord-closed or
                    ' centre-closed outline.
                    DrawArc(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.RadiusX, xywhr.RadiusY, xywhr.ArcStart, xywhr.ArcSize, draw_info.StyleColor, draw_info.StyleShape, draw_info.Primitive)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Text Then
                For Each xywhr In draw_info.XYWHR
                    ' Text is drawn once per point with the current Zoom, as the title-block
                    ' fields are.
                    draw_info.GL_Text.Draw(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, Zoom)
                Next


            ElseIf draw_info.Primitive = mdlDrawInfo.Enum_DrawInfoPrimitive.Image Then
                For Each xywhr In draw_info.XYWHR
                    ' Images take their size and opacity from each entry.
                    draw_info.GL_Image.Draw(obj.XY.X + xywhr.X1, obj.XY.Y + xywhr.Y1, xywhr.Width, xywhr.Height, xywhr.Opacity)
                Next


            Else
                ' Shown for every entry with an unhandled primitive, on every paint.
                MessageBox.Show("Missing primitive in DrawObject()")
            End If
        Next

        'End: Renderer the Object GL_Text for DrawNode
        For I As Integer = 0 To obj.DrawNode.Count - 1
            ' Node labels depend only on Visible and a present GL_Text, not on ShowTerminals.
            If obj.DrawNode(I).GL_Text IsNot Nothing AndAlso obj.DrawNode(I).Visible Then
                obj.DrawNode(I).GL_Text.Draw(obj.XY.X + obj.DrawNode(I).XY.X, obj.XY.Y + obj.DrawNode(I).XY.Y, Zoom)
            End If

            ' Terminal dots for non-mounting objects are drawn only when ShowTerminals is True.
            ' Mounting objects always get them.
            If Not (obj.IsMounting OrElse ShowTerminals) Then
                Continue For
            End If

            ' Red, meaning not linked, is used only during a simulation for nodes whose Link is 0.
            ' Outside a simulation every terminal uses the linked style, whatever its Link value.
            If Project.Running AndAlso obj.DrawNode(I).Link = 0 Then
                'Draw Terminals RED NotLinked Node
                If obj.IsPowerLineSchematic OrElse obj.IsPowerLineMounting Then
                    ' Power lines show terminals only on their first and last node. Intermediate
                    ' nodes are skipped.
                    If I <> 0 AndAlso I <> obj.DrawNode.Count - 1 Then
                        Continue For
                    End If
                End If

                ' For energy meter categories, only the four mounting meter types show terminals:
                ' nodes with ID up to 2 for the LN types and up to 4 for the LLLN types. Any other
                ' type in these categories skips all of its nodes. AndAlso binds tighter than
                ' OrElse, so each type test pairs with its own ID limit.
                If Project.SimuTool_ObjSimuCategory(obj) = clsProject.Enum_ObjSimuCategory.EnergyMeterMFase OrElse
                        Project.SimuTool_ObjSimuCategory(obj) = clsProject.Enum_ObjSimuCategory.EnergyMeterTFase Then
                    If Not (obj.Type = mdl_Object.Enum_ObjType.Mounting_EnergyMetLN AndAlso obj.DrawNode(I).ID <= 2 OrElse
                       obj.Type = mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLN AndAlso obj.DrawNode(I).ID <= 2 OrElse
                       obj.Type = mdl_Object.Enum_ObjType.Mounting_EnergyMetLLLN AndAlso obj.DrawNode(I).ID <= 4 OrElse
                       obj.Type = mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLLLN AndAlso obj.DrawNode(I).ID <= 4) Then
                        Continue For
                    End If
                End If

                ' Each terminal is a filled dot of radius 0.3 mm, which CircleEllipseSegments
                ' turns into 8 segments.
                DrawEllipse(obj.XY.X + obj.DrawNode(I).XY.X, obj.XY.Y + obj.DrawNode(I).XY.Y, 0.3, 0.3, New clsStyleColor().WithDrawNodeNotLinkedStyle, New clsStyleShape())
            Else
                'Draw Terminals GREEN Linked Node
                If obj.IsPowerLineSchematic OrElse obj.IsPowerLineMounting Then
                    If I <> 0 AndAlso I <> obj.DrawNode.Count - 1 Then
                        Continue For
                    End If
                End If

                If Project.SimuTool_ObjSimuCategory(obj) = clsProject.Enum_ObjSimuCategory.EnergyMeterMFase OrElse
                        Project.SimuTool_ObjSimuCategory(obj) = clsProject.Enum_ObjSimuCategory.EnergyMeterTFase Then
                    If Not (obj.Type = mdl_Object.Enum_ObjType.Mounting_EnergyMetLN AndAlso obj.DrawNode(I).ID <= 2 OrElse
                       obj.Type = mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLN AndAlso obj.DrawNode(I).ID <= 2 OrElse
                       obj.Type = mdl_Object.Enum_ObjType.Mounting_EnergyMetLLLN AndAlso obj.DrawNode(I).ID <= 4 OrElse
                       obj.Type = mdl_Object.Enum_ObjType.Mounting2D_EnergyMetLLLN AndAlso obj.DrawNode(I).ID <= 4) Then
                        Continue For
                    End If
                End If

                ' Same filters as the not-linked branch, with the linked style.
                DrawEllipse(obj.XY.X + obj.DrawNode(I).XY.X, obj.XY.Y + obj.DrawNode(I).XY.Y, 0.3, 0.3, New clsStyleColor().WithDrawNodeLinkedStyle, New clsStyleShape())
            End If
        Next

        'Draw ID
        obj.DrawID?.GL_Text.Draw(obj.XY.X + obj.DrawID.XY.X, obj.XY.Y + obj.DrawID.XY.Y, Zoom)

        'Draw Selected
        If obj.Selected Then
            ' The frame is drawn inside any rotate or flip transform, so it turns with the object.
            Dim area As RectangleF = obj.GetArea(False, False, True)
            DrawRectangle(area.X, area.Y, area.Width, area.Height, StyleColor_Selected, StyleShape_Selected)

            'Draw Shape Edit Points
            If obj.ShapeEdit_HavePoints AndAlso Project.CountSelectedObjects = 1 Then
                ' Edit handles appear only when the object has edit points and it is the only
                ' selected object. Each handle is a 1 x 1 mm square centred on its point by the
                ' -0.5 offsets.
                For I As Integer = 0 To obj.ShapeEdit_Points.Count - 1
                    If obj.Type = mdl_Object.Enum_ObjType.Shape_LineLoop OrElse obj.Type = mdl_Object.Enum_ObjType.Shape_LineStrip OrElse obj.IsPowerLineMounting Then
                        If I = 0 Then
                            DrawRectangle(obj.XY.X + obj.ShapeEdit_Points(I).X - 0.5F, obj.XY.Y + obj.ShapeEdit_Points(I).Y - 0.5F, 1, 1, StyleColor_ShapeEdit_First, StyleShape_ShapeEdit)
                        ElseIf I = obj.ShapeEdit_Points.Count - 1 Then
                            DrawRectangle(obj.XY.X + obj.ShapeEdit_Points(I).X - 0.5F, obj.XY.Y + obj.ShapeEdit_Points(I).Y - 0.5F, 1, 1, StyleColor_ShapeEdit_Last, StyleShape_ShapeEdit)
                        Else
                            DrawRectangle(obj.XY.X + obj.ShapeEdit_Points(I).X - 0.5F, obj.XY.Y + obj.ShapeEdit_Points(I).Y - 0.5F, 1, 1, StyleColor_ShapeEdit, StyleShape_ShapeEdit)
                        End If
                    Else
                        DrawRectangle(obj.XY.X + obj.ShapeEdit_Points(I).X - 0.5F, obj.XY.Y + obj.ShapeEdit_Points(I).Y - 0.5F, 1, 1, StyleColor_ShapeEdit, StyleShape_ShapeEdit)
                    End If
                Next
            End If
        End If

        ' Pops only the matrix pushed at the start of this call, so the caller's matrix stack
        ' stays balanced.
        If is_transformated Then
            GL.PopMatrix()
        End If

    End Sub

    ''' <summary>
    ''' Draws nothing when the border is fully transparent or has size None. Line width is
    ''' GetBorderSize times Zoom / 100. A 1-pixel border at 100% zoom or less stays 1 instead of
    ''' shrinking, so at 50% it is 1, not 0.5. A border of 2 at 150% becomes 3.
    ''' </summary>
    Private Sub DrawLine(ByVal startX_mm As Single, ByVal startY_mm As Single,
                         ByVal endX_mm As Single, ByVal endY_mm As Single,
                         ByVal style_color As clsStyleColor,
                         ByVal style_shape As clsStyleShape)
        If style_color.BorderColor.A <= 0 OrElse style_shape.BorderSize = clsStyleShape.Enum_StyleShape_BorderSize.None Then Exit Sub

        Dim border_zoomed As Integer = style_shape.GetBorderSize

        ' Stipple state has to be set outside Begin/End, so the style start and end calls bracket
        ' the whole Begin/End block.
        GLBorderStyleSetStart(style_shape)

        If border_zoomed = 1 AndAlso Zoom <= 100 Then GL.LineWidth(1) Else GL.LineWidth((border_zoomed * Zoom) / 100)

        GL.Color4(style_color.BorderColor)
        GL.Begin(PrimitiveType.Lines)
        GL.Vertex2(startX_mm * PxInMm, startY_mm * PxInMm)
        GL.Vertex2(endX_mm * PxInMm, endY_mm * PxInMm)
        GL.End()

        GLBorderStyleSetEnd(style_shape)
    End Sub

    ''' <summary>
    ''' pt_indices must hold indices into pt_vertices, read in threes as triangles. The fill uses
    ''' the triangles, while the border walks pt_vertices in order as a closed loop.
    ''' </summary>
    Private Sub DrawPolygon(ByVal pt_vertices As List(Of PointF),
                            ByVal pt_indices As List(Of Integer),
                            ByVal style_color As clsStyleColor,
                            ByVal style_shape As clsStyleShape)
        'Fill Color
        If style_color.FillColor.A > 0 Then

            GL.Color4(style_color.FillColor)

            GL.Begin(PrimitiveType.Triangles)
            For Each index In pt_indices
                GL.Vertex2(pt_vertices(index).X * PxInMm, pt_vertices(index).Y * PxInMm)
            Next
            GL.End()
        End If

        'Border Shape & Color
        If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
            Dim border_zoomed As Integer = style_shape.GetBorderSize

            GLBorderStyleSetStart(style_shape)

            If border_zoomed = 1 AndAlso Zoom <= 100 Then GL.LineWidth(1) Else GL.LineWidth((border_zoomed * Zoom) / 100)

            GL.Color4(style_color.BorderColor)

            GL.Begin(PrimitiveType.LineLoop)
            For Each pt_point In pt_vertices
                GL.Vertex2(pt_point.X * PxInMm, pt_point.Y * PxInMm)
            Next
            GL.End()

            GLBorderStyleSetEnd(style_shape)
        End If

    End Sub
    ''' <summary>
    ''' Draws the fill and a fixed 1-pixel solid border without checking alpha. Unlike the other
    ''' helpers, its border does not scale with zoom.
    ''' </summary>
    Private Sub DrawRectangleSelection(ByVal rt As RectangleF,
                                     ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)
        'RECTANGLE
        GL.Color4(style_color.FillColor)

        GL.Begin(PrimitiveType.Quads)
        GL.Vertex2(rt.X * PxInMm, rt.Y * PxInMm)
        GL.Vertex2((rt.X + rt.Width) * PxInMm, rt.Y * PxInMm)
        GL.Vertex2((rt.X + rt.Width) * PxInMm, (rt.Y + rt.Height) * PxInMm)
        GL.Vertex2(rt.X * PxInMm, (rt.Y + rt.Height) * PxInMm)
        GL.End()

        'BORDER
        GL.LineWidth(1)

        GL.Color4(style_color.BorderColor)

        GL.Begin(PrimitiveType.LineLoop)
        GL.Vertex2(rt.X * PxInMm, rt.Y * PxInMm)
        GL.Vertex2((rt.X + rt.Width) * PxInMm, rt.Y * PxInMm)
        GL.Vertex2((rt.X + rt.Width) * PxInMm, (rt.Y + rt.Height) * PxInMm)
        GL.Vertex2(rt.X * PxInMm, (rt.Y + rt.Height) * PxInMm)
        GL.End()

    End Sub
    ''' <summary>
    ''' The corner is at (startX_mm, startY_mm). A negative width or height draws toward the other
    ''' side. The fill is drawn first, so the border lies on top of it.
    ''' </summary>
    Private Sub DrawRectangle(ByVal startX_mm As Single, ByVal startY_mm As Single,
                              ByVal width_mm As Single, ByVal height_mm As Single,
                              ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)
        'Fill Color
        If style_color.FillColor.A > 0 Then
            'Rectangle
            GL.Color4(style_color.FillColor)

            GL.Begin(PrimitiveType.Quads)
            GL.Vertex2(startX_mm * PxInMm, startY_mm * PxInMm)
            GL.Vertex2((startX_mm + width_mm) * PxInMm, startY_mm * PxInMm)
            GL.Vertex2((startX_mm + width_mm) * PxInMm, (startY_mm + height_mm) * PxInMm)
            GL.Vertex2(startX_mm * PxInMm, (startY_mm + height_mm) * PxInMm)
            GL.End()
        End If

        If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
            Dim border_zoomed As Integer = style_shape.GetBorderSize

            GLBorderStyleSetStart(style_shape)

            'BorderSize
            If border_zoomed = 1 AndAlso Zoom <= 100 Then GL.LineWidth(1) Else GL.LineWidth((border_zoomed * Zoom) / 100)

            GL.Color4(style_color.BorderColor)

            'Border
            GL.Begin(PrimitiveType.LineLoop)
            GL.Vertex2(startX_mm * PxInMm, startY_mm * PxInMm)
            GL.Vertex2((startX_mm + width_mm) * PxInMm, startY_mm * PxInMm)
            GL.Vertex2((startX_mm + width_mm) * PxInMm, (startY_mm + height_mm) * PxInMm)
            GL.Vertex2(startX_mm * PxInMm, (startY_mm + height_mm) * PxInMm)
            GL.End()

            GLBorderStyleSetEnd(style_shape)
        End If
    End Sub

    ''' <summary>
    ''' Rectangles with a side under 3 mm in absolute size are drawn square-cornered instead. Past
    ''' that check the smaller side is at least 3 mm, so the corner radius always comes out as 1.5
    ''' mm.
    ''' </summary>
    Private Sub DrawRectangleRounded(ByVal startX_mm As Single, ByVal startY_mm As Single,
                                     ByVal width_mm As Single, ByVal height_mm As Single,
                                     ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)
        If Math.Abs(width_mm) < 3 OrElse Math.Abs(height_mm) < 3 Then
            DrawRectangle(startX_mm, startY_mm, width_mm, height_mm, style_color, style_shape)
            Exit Sub
        End If

        ' Abs for negative width_mm or height_mm
        Dim startX As Single = Math.Min(startX_mm, startX_mm + width_mm)
        Dim endX As Single = Math.Max(startX_mm, startX_mm + width_mm)
        Dim startY As Single = Math.Min(startY_mm, startY_mm + height_mm)
        Dim endY As Single = Math.Max(startY_mm, startY_mm + height_mm)

        Dim width As Single = endX - startX
        Dim height As Single = endY - startY

        Dim radius As Single = Math.Min(1.5F, Math.Min(width, height) / 2) ' Size Radius

        Dim roundedRectPoints As New List(Of PointF)

        ' Arc AngleStart and AngleEnd
        RoundedRectangle_AddArc(roundedRectPoints, endX - radius, startY + radius, radius, -90, 0, 8)   ' Right Top
        RoundedRectangle_AddArc(roundedRectPoints, endX - radius, endY - radius, radius, 0, 90, 8)      ' Right Bottom
        RoundedRectangle_AddArc(roundedRectPoints, startX + radius, endY - radius, radius, 90, 180, 8)   ' Left Bottom
        RoundedRectangle_AddArc(roundedRectPoints, startX + radius, startY + radius, radius, 180, 270, 8) ' Left Top

        'Fill Color
        If style_color.FillColor.A > 0 Then
            'Rectangle

            GL.Color4(style_color.FillColor)

            ' A filled polygon works here because the rounded outline is convex.
            GL.Begin(PrimitiveType.Polygon)
            For Each Point As PointF In roundedRectPoints
                GL.Vertex2(Point.X * PxInMm, Point.Y * PxInMm)
            Next
            GL.End()
        End If

        If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
            Dim border_zoomed As Integer = style_shape.GetBorderSize

            GLBorderStyleSetStart(style_shape)

            'BorderSize
            If border_zoomed = 1 AndAlso Zoom <= 100 Then GL.LineWidth(1) Else GL.LineWidth((border_zoomed * Zoom) / 100)

            GL.Color4(style_color.BorderColor)

            'Border
            GL.Begin(PrimitiveType.LineLoop)
            For Each Point As PointF In roundedRectPoints
                GL.Vertex2(Point.X * PxInMm, Point.Y * PxInMm)
            Next
            GL.End()

            GLBorderStyleSetEnd(style_shape)
        End If
    End Sub

    ' Support Function DrawRectangleRounded
    Private Sub RoundedRectangle_AddArc(ByVal points As List(Of PointF),
                                        ByVal centerX As Single, ByVal centerY As Single, ByVal radius As Single,
                                        ByVal arc_start As Single, ByVal arc_end As Single,
                                        ByVal segments As Integer)
        ' Adds segments + 1 points, both end angles included. With 8 segments from -90 to 0, the
        ' step is 11.25 degrees.
        For I As Integer = 0 To segments
            Dim angle As Double = (arc_start + (arc_end - arc_start) * I / segments) * Math.PI / 180

            Dim x As Single = centerX + radius * CSng(Math.Cos(angle))
            Dim y As Single = centerY + radius * CSng(Math.Sin(angle))

            points.Add(New PointF(x, y))
        Next
    End Sub
    ''' <summary>
    ''' The fill is a triangle fan around the centre, going from 180 degrees through a full turn.
    ''' Its segments + 1 rim points repeat the first point, which closes the fan. The border loop
    ''' starts at 0 degrees and also repeats its first point.
    ''' </summary>
    Private Sub DrawEllipse(ByVal centerX_mm As Single, ByVal centerY_mm As Single,
                            ByVal radiusX_mm As Single, ByVal radiusY_mm As Single,
                            ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape)
        Dim segments As Integer = CircleEllipseSegments(radiusX_mm, radiusY_mm)

        'Fill Color
        If style_color.FillColor.A > 0 Then
            GL.Color4(style_color.FillColor)
            GL.Begin(PrimitiveType.TriangleFan)

            ' Center
            GL.Vertex2(centerX_mm * PxInMm, centerY_mm * PxInMm)

            ' Triangles
            For i As Integer = 0 To segments
                Dim angle As Double = MathHelper.DegreesToRadians(180) + (CDbl(i) / CDbl(segments)) * MathHelper.DegreesToRadians(360)
                Dim x As Double = Math.Cos(angle)
                Dim y As Double = Math.Sin(angle)

                GL.Vertex2(centerX_mm * PxInMm + radiusX_mm * PxInMm * x, centerY_mm * PxInMm + radiusY_mm * PxInMm * y)
            Next
            GL.End()
        End If

        'Border Shape & Color
        If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
            Dim border_zoomed As Integer = style_shape.GetBorderSize

            'Border
            GL.Color4(style_color.BorderColor)

            GLBorderStyleSetStart(style_shape)

            'BorderSize
            If border_zoomed = 1 AndAlso Zoom <= 100 Then GL.LineWidth(1) Else GL.LineWidth(border_zoomed * Zoom / 100)

            GL.Begin(PrimitiveType.LineLoop)
            For i As Integer = 0 To segments
                Dim angle As Double = MathHelper.DegreesToRadians(i * 360 / segments) ' Convert in radians
                Dim x As Double = Math.Cos(angle)
                Dim y As Double = Math.Sin(angle)

                GL.Vertex2(centerX_mm * PxInMm + radiusX_mm * PxInMm * x, centerY_mm * PxInMm + radiusY_mm * PxInMm * y)
            Next
            GL.End()

            GLBorderStyleSetEnd(style_shape)
        End If
    End Sub
    Private Sub DrawArc(ByVal centerX_mm As Single, ByVal centerY_mm As Single,
                        ByVal radiusX_mm As Single, ByVal radiusY_mm As Single,
                        ByVal arc_start As Single, ByVal arc_size As Single,
                        ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape,
                        ByVal style_arc As mdlDrawInfo.Enum_DrawInfoPrimitive)
        ' Angles start at arc_start and span arc_size degrees, both in degrees. ArcClosedByCenter
        ' adds the centre to the fill and the border, giving a pie. Without the centre, the fan
        ' pivots on the first arc point and fills the area between the arc and its chord.
        ' ArcOpen's border is a strip with no closing chord.
        Dim segments As Integer = CircleEllipseSegments(radiusX_mm, radiusY_mm)

        'Fill Color
        If style_color.FillColor.A > 0 Then

            'Center
            GL.Color4(style_color.FillColor)
            GL.Begin(PrimitiveType.TriangleFan)

            If style_arc = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcClosedByCenter Then
                GL.Vertex2(centerX_mm * PxInMm, centerY_mm * PxInMm)
            End If

            'Triangles
            For i As Integer = 0 To segments
                Dim angle As Double = MathHelper.DegreesToRadians(arc_start) + i * MathHelper.DegreesToRadians(arc_size) / segments
                Dim x As Double = Math.Cos(angle)
                Dim y As Double = Math.Sin(angle)

                GL.Vertex2(centerX_mm * PxInMm + radiusX_mm * PxInMm * x, centerY_mm * PxInMm + radiusY_mm * PxInMm * y)
            Next
            GL.End()
        End If

        'Border Shape & Color
        If style_color.BorderColor.A > 0 AndAlso style_shape.BorderSize <> clsStyleShape.Enum_StyleShape_BorderSize.None Then
            'Border
            Dim border_zoomed As Integer = style_shape.GetBorderSize

            GL.Color4(style_color.BorderColor)

            GLBorderStyleSetStart(style_shape)

            'BorderSize
            If border_zoomed = 1 AndAlso Zoom <= 100 Then GL.LineWidth(1) _
                    Else GL.LineWidth(border_zoomed * Zoom / 100)

            If style_arc = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcOpen Then
                GL.Begin(PrimitiveType.LineStrip)
            Else
                GL.Begin(PrimitiveType.LineLoop)
            End If

            If style_arc = mdlDrawInfo.Enum_DrawInfoPrimitive.ArcClosedByCenter Then
                GL.Vertex2(centerX_mm * PxInMm, centerY_mm * PxInMm)
            End If
            For i As Integer = 0 To segments
                Dim angle As Double = MathHelper.DegreesToRadians(arc_start) + i * MathHelper.DegreesToRadians(arc_size) / segments
                Dim x As Double = Math.Cos(angle)
                Dim y As Double = Math.Sin(angle)

                GL.Vertex2(centerX_mm * PxInMm + radiusX_mm * PxInMm * x, centerY_mm * PxInMm + radiusY_mm * PxInMm * y)
            Next
            GL.End()

            GLBorderStyleSetEnd(style_shape)
        End If
    End Sub

    ''' <summary>
    ''' LineStipple repeats each pattern bit size_zoomed times, so dots and dashes grow with the
    ''' border size. Dashed uses a different pattern above 100% zoom.
    ''' </summary>
    Private Sub GLBorderStyleSetStart(ByVal style_shape As clsStyleShape)
        If style_shape.BorderStyle = clsStyleShape.Enum_StyleShape_BorderStyle.Solid Then Exit Sub

        Dim size_zoomed As Integer = style_shape.GetBorderSize

        ' Only the enable bits are saved, so PopAttrib in GLBorderStyleSetEnd switches LineStipple
        ' off again while the pattern itself stays set. Start and End must be called in pairs with
        ' the same style, because Solid skips both.
        GL.PushAttrib(AttribMask.EnableBit)

        'Style
        If style_shape.BorderStyle = clsStyleShape.Enum_StyleShape_BorderStyle.Dotted Then
            GL.LineStipple(size_zoomed, &HAAAA)
        ElseIf style_shape.BorderStyle = clsStyleShape.Enum_StyleShape_BorderStyle.Dashed Then
            If Zoom > 100 Then
                GL.LineStipple(size_zoomed, &HFF)            'Dashed
            Else
                GL.LineStipple(size_zoomed, &HF0F)           'Dashed
            End If
        ElseIf style_shape.BorderStyle = clsStyleShape.Enum_StyleShape_BorderStyle.Mixed Then
            GL.LineStipple(size_zoomed, &H93FC)         'DotDash
        End If
        GL.Enable(EnableCap.LineStipple)
    End Sub
    ''' <summary>
    ''' Solid must return here as well, because Start pushed nothing for it.
    ''' </summary>
    Private Sub GLBorderStyleSetEnd(ByVal style_shape As clsStyleShape)
        If style_shape.BorderStyle = clsStyleShape.Enum_StyleShape_BorderStyle.Solid Then Exit Sub

        GL.PopAttrib()
    End Sub
    ''' <summary>
    ''' The result is (radiusX_mm + radiusY_mm) * 14 rounded to an Integer. Zero becomes 16 and
    ''' anything above 64 becomes 64. Examples: radii 0.3 and 0.3 give 8.4, so 8 segments; a sum of
    ''' 5 gives 70, capped at 64; a sum of 0.02 rounds to 0 and so gets 16.
    ''' </summary>
    Private Function CircleEllipseSegments(ByVal radiusX_mm As Single, ByVal radiusY_mm As Single) As Integer
        CircleEllipseSegments = (radiusX_mm + radiusY_mm) * 14
        If CircleEllipseSegments = 0 Then
            CircleEllipseSegments = 16
        ElseIf CircleEllipseSegments > 64 Then
            CircleEllipseSegments = 64
        End If
    End Function
End Class
