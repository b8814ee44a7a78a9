''' <summary>
''' Drawing, placing and editing through the toolbox, the style toolbar and the
''' project window's own mouse and key handlers, fed with window points.
''' </summary>
Public Class DrawingTests

    ''' <summary>
    ''' Sends a pointer move with no button held and a click count of 0 to the GL control's move
    ''' handler, as a bare hover over the drawing.
    ''' </summary>
    Private Shared Sub Move(prj As frm_project, p As Point)
        Raise(prj.glc, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, p.X, p.Y, 0))
    End Sub

    ''' <summary>
    ''' Builds a press-and-release gesture. The pointer is moved to p1 before the press so the
    ''' handlers see it there, then moved to p2 before the release, so the project window gets the
    ''' same move, down, move, up order as a real drag.
    ''' </summary>
    Private Shared Sub Drag(prj As frm_project, p1 As Point, p2 As Point, button As MouseButtons)
        Move(prj, p1)
        Raise(prj.glc, "OnMouseDown", New MouseEventArgs(button, 1, p1.X, p1.Y, 0))
        Move(prj, p2)
        Raise(prj.glc, "OnMouseUp", New MouseEventArgs(button, 1, p2.X, p2.Y, 0))
    End Sub

    ''' <summary>
    ''' Keys go to the project form's key-up handler, not to the GL control, so every keyboard step
    ''' in these tests acts on key release.
    ''' </summary>
    Private Shared Sub Key(prj As frm_project, k As Keys)
        Raise(prj, "OnKeyUp", New KeyEventArgs(k))
    End Sub

    ''' <summary>Window point at x_mm, y_mm from the view centre (a new project is at 100%, 10 px/mm).</summary>
    Private Shared Function Pt(prj As frm_project, x_mm As Single, y_mm As Single) As Point
        ' Converts millimetres from the view centre to pixels at 10 px/mm. Width and Height are
        ' halved with integer division first. For a 800 x 600 control, Pt(20, 10) gives 400 + 200,
        ' 300 + 100 = (600, 400). A half millimetre is 5 px, so Pt(0.5, 1) stays exact.
        Return New Point(CInt(prj.glc.Width \ 2 + x_mm * 10), CInt(prj.glc.Height \ 2 + y_mm * 10))
    End Function

    ''' <summary>Answers the next text dialog with the text and Set.</summary>
    Private Shared Function AnswerText(text As String) As Task
        ' Returns a task rather than waiting, so callers must start it before the click that opens
        ' the modal dialog and wait on it afterwards. The dialog would block the UI call that
        ' raised it.
        Return UI.Answer(Function(f) TypeOf f Is frm_obj_text,
                         Sub(f)
                             Dim t = CType(f, frm_obj_text)
                             t.txt_text.Text = text
                             t.btt_set.PerformClick()
                         End Sub)
    End Function

    ''' <summary>Answers the next file dialog (Mono's dialog form) with a 40 x 20 px PNG of our own.</summary>
    Private Shared Function AnswerImage() As Task
        ' A fixed temp path is rewritten on every call, so each image test loads a fresh bitmap of
        ' known size.
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "valletro_drawing_test.png")
        Using bmp As New Bitmap(40, 20)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.SteelBlue)
            End Using
            bmp.Save(png, Imaging.ImageFormat.Png)
        End Using
        ' The dialog is recognised by its form type name only. The filename box is the combo box
        ' whose exact type is ComboBox and which is editable, so subclassed combo boxes in the
        ' same form are passed over.
        Return UI.Answer(Function(f) f.GetType().Name = "DialogForm",
                         Sub(f)
                             Dim all = f.Controls.Cast(Of Control)()
                             all.OfType(Of ComboBox).First(Function(b) b.GetType() Is GetType(ComboBox) AndAlso b.DropDownStyle = ComboBoxStyle.DropDown).Text = png
                             all.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                         End Sub)
    End Function

    <Fact>
    Public Sub ShapesTextAndImage_AreDrawnWithTheToolbox()
        ' Each of the nine tools gets the same three clicks and a Space. Tools that finish on two
        ' points must therefore leave the third click and the Space without adding a tenth object,
        ' as the count of 9 asserts.
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        UI.Run(Sub()
                   ' Every shape takes two clicks; strip and loop take a third and end with Space.
                   For Each b In {m.tool_obj_shape_line, m.tool_obj_shape_line_strip, m.tool_obj_shape_line_loop, m.tool_obj_shape_square,
                                  m.tool_obj_shape_square_rounded, m.tool_obj_shape_rectangle, m.tool_obj_shape_rectangle_rounded,
                                  m.tool_obj_shape_circle, m.tool_obj_shape_ellipse}
                       b.PerformClick()
                       Click(prj, Pt(prj, 0, 0))
                       Click(prj, Pt(prj, 20, 10))
                       Click(prj, Pt(prj, -10, 10))
                       Key(prj, Keys.Space)
                   Next
               End Sub)
        Dim shapes = UI.Run(Function() prj.Project.Objects.ToList())
        Assert.Equal(9, shapes.Count)
        ' The rectangle runs from (0, 0) to (20, 10) mm, so its first point is the origin and its
        ' size is 20 x 10. The ellipse drawn between the same clicks is expected to have a
        ' vertical radius of 10.
        Dim rect = shapes.Single(Function(o) o.Type = Enum_ObjType.Shape_Rectangle).DrawInfo(0).XYWHR(0)
        Assert.Equal({0F, 0F, 20.0F, 10.0F}, {rect.X1, rect.Y1, rect.Width, rect.Height})
        Assert.Equal(3, shapes.Single(Function(o) o.Type = Enum_ObjType.Shape_LineStrip).DrawInfo(0).XYWHR.Count)
        Assert.Equal(10.0F, shapes.Single(Function(o) o.Type = Enum_ObjType.Shape_Ellipse).DrawInfo(0).XYWHR(0).RadiusY)

        ' The text and image are added after the nine shapes, so they are expected at indexes 9
        ' and 10 of the object list.
        Dim dialog = AnswerText("Hello")
        UI.Run(Sub()
                   m.tool_obj_text.PerformClick()
                   Click(prj, Pt(prj, -30, -20))
               End Sub)
        dialog.Wait()
        dialog = AnswerImage()
        UI.Run(Sub()
                   m.tool_obj_image.PerformClick()
                   Click(prj, Pt(prj, 30, -20))
               End Sub)
        dialog.Wait()
        Dim objs = UI.Run(Function() prj.Project.Objects.ToList())
        Assert.Equal("Hello", objs(9).DrawInfo(0).GL_Text.Text)
        Dim img = objs(10).DrawInfo(0).XYWHR(0)
        ' The 40 x 20 px bitmap is expected to be placed at the click point as a 4 x 2 mm image.
        Assert.Equal({30.0F, -20.0F, 4.0F, 2.0F}, {img.X1, img.Y1, img.Width, img.Height})
        ' A repaint draws every new object once. Any drawing error would then show up in
        ' UI.Errors.
        UI.Run(Sub() prj.glc.Refresh())
        Assert.Empty(UI.Errors)
    End Sub

    ''' <summary>All leaf items of the toolbox, hidden families included, depth first.</summary>
    Private Shared Iterator Function Leaves(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        ' Walks the item tree depth first. An item with drop-down children is only descended into
        ' and is not yielded itself. Buttons and menu items without children are yielded.
        ' Separators and other item kinds are skipped.
        For Each item As ToolStripItem In items
            Dim dd = TryCast(item, ToolStripDropDownItem)
            If dd IsNot Nothing AndAlso dd.HasDropDownItems Then
                For Each leaf In Leaves(dd.DropDownItems)
                    Yield leaf
                Next
            ElseIf TypeOf item Is ToolStripButton OrElse TypeOf item Is ToolStripMenuItem Then
                Yield item
            End If
        Next
    End Function

    <Fact>
    Public Sub EveryToolboxButton_PlacesItsObject()
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        ' The toolbox is read on the UI thread. The lower bound of 350 leaves guards against the
        ' walk silently missing whole families.
        Dim leafs = UI.Run(Function() Leaves(m.tool_obj.Items).ToList())
        Assert.True(leafs.Count > 350)
        Dim failed As New List(Of String)
        For Each leaf In leafs
            Dim name = leaf.Name
            ' Only the text and image tools open a dialog, so only they get an answerer armed
            ' before their click.
            Dim dialog As Task = Nothing
            If leaf Is m.tool_obj_text Then dialog = AnswerText("T")
            If leaf Is m.tool_obj_image Then dialog = AnswerImage()
            ' Each button runs in its own try block and returns a message instead of asserting. A
            ' failing button is recorded and the loop goes on, so one run lists every broken tool.
            Dim err = UI.Run(Function()
                                 Try
                                     Dim count = prj.Project.Objects.Count
                                     leaf.PerformClick()
                                     ' A tool that arms nothing for placement leaves NewObject
                                     ' empty and is reported without clicking.
                                     Dim obj = prj.Project.NewObject
                                     If obj Is Nothing Then Return "no object"
                                     If obj.IsShape OrElse obj.IsPowerLine Then
                                         ' Point by point; Space ends strips, loops and power lines.
                                         Click(prj, Pt(prj, 0, 0))
                                         Click(prj, Pt(prj, 10, 0))
                                         Click(prj, Pt(prj, 10, 10))
                                         Key(prj, Keys.Space)
                                     Else
                                         Click(prj, Pt(prj, 0, 0))
                                     End If
                                     ' Escape ends placement so the next button starts from a
                                     ' clean state. Success means exactly one object was added by
                                     ' this button.
                                     Key(prj, Keys.Escape)
                                     Return If(prj.Project.Objects.Count = count + 1, Nothing, "not placed")
                                 Catch ex As Exception
                                     ' Reports the innermost exception, which is what a handler
                                     ' raised beneath any wrapping layers.
                                     Return ex.GetBaseException().ToString()
                                 End Try
                             End Function)
            dialog?.Wait()
            If err IsNot Nothing Then failed.Add(name & ": " & err)
        Next
        UI.Run(Sub() prj.glc.Refresh())
        Assert.Empty(failed)
        Assert.Empty(UI.Errors)
    End Sub

    <Fact>
    Public Sub SelectMoveRotateFlipOrderDelete()
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        UI.Run(Sub()
                   ' The coil is placed with one click and the rectangle with two. The first
                   ' Escape and then the second end the rectangle tool; the null check below
                   ' confirms nothing is left armed for placement.
                   m.tool_obj_wiring_coils_standard.PerformClick()
                   Click(prj, Pt(prj, 0, 0))
                   m.tool_obj_shape_rectangle.PerformClick()
                   Click(prj, Pt(prj, 20, 0))
                   Click(prj, Pt(prj, 40, 10))
                   Key(prj, Keys.Escape)
                   Key(prj, Keys.Escape)
               End Sub)
        Dim coil = UI.Run(Function() prj.Project.Objects(0))
        Dim rect = UI.Run(Function() prj.Project.Objects(1))
        Assert.Null(UI.Run(Function() prj.Project.NewObject))

        ' Click selects; arrows move by 0.5 mm; right drag on the selection moves it.
        UI.Run(Sub()
                   Click(prj, Pt(prj, 0, 0))
                   Key(prj, Keys.Right)
                   Key(prj, Keys.Down)
                   Key(prj, Keys.Down)
                   ' Trace: the click selects the coil at (0, 0). Right moves it to (0.5, 0). Two
                   ' Downs move it to (0.5, 1). The right drag from there by 5 mm ends it at (5.5,
                   ' 1), the value asserted.
                   Drag(prj, Pt(prj, 0.5, 1), Pt(prj, 5.5, 1), MouseButtons.Right)
               End Sub)
        Assert.Equal(coil, UI.Run(Function() prj.Project.SelectedSingleObject))
        Assert.Equal(New PointF(5.5F, 1.0F), coil.XY)

        ' Style toolbar: rotate, flip both ways, bring to front.
        UI.Run(Sub()
                   m.tool_stylerotate_cw.PerformClick()
                   m.tool_styleflip_h.PerformClick()
                   m.tool_styleflip_v.PerformClick()
                   m.tool_styleorder_front.PerformClick()
               End Sub)
        Assert.Equal(Enum_ObjRotation.Rotate90, coil.Rotation)
        Assert.True(coil.FlippedHorizontally AndAlso coil.FlippedVertically)
        ' Bringing to front is checked as the coil becoming the last object in the list.
        Assert.Equal(coil, UI.Run(Function() prj.Project.Objects.Last))

        ' Escape deselects; a rubber band around the rectangle selects it alone; Delete removes it.
        UI.Run(Sub()
                   Key(prj, Keys.Escape)
                   ' The band from (18, -2) to (42, 12) encloses the rectangle's (20, 0) to (40,
                   ' 10), while the coil's position at (5.5, 1) lies outside it.
                   Drag(prj, Pt(prj, 18, -2), Pt(prj, 42, 12), MouseButtons.Left)
               End Sub)
        Assert.Equal(rect, UI.Run(Function() prj.Project.SelectedSingleObject))
        UI.Run(Sub() Key(prj, Keys.Delete))
        Assert.Equal({coil}, UI.Run(Function() prj.Project.Objects.ToArray()))
        Assert.Empty(UI.Errors)
    End Sub

    <Fact>
    Public Sub BringForward_MovesAdjacentSelectedObjectsUpAsOne()
        Dim prj = UI.NewProject()
        UI.Run(Sub()
                   ' Three 20 x 10 mm rectangles are drawn at x = 0, 30 and 60 mm.
                   For x = 0 To 60 Step 30
                       UI.Main.tool_obj_shape_rectangle.PerformClick()
                       Click(prj, Pt(prj, x, 0))
                       Click(prj, Pt(prj, x + 20, 10))
                       Key(prj, Keys.Escape)
                       Key(prj, Keys.Escape)
                   Next
               End Sub)
        Dim objs = UI.Run(Function() prj.Project.Objects.ToArray())
        UI.Run(Sub()
                   ' The band reaches x = 52 mm, so it encloses the rectangles at 0 and 30 (which
                   ' end at 20 and 50) but not the one starting at 60.
                   Drag(prj, Pt(prj, -2, -2), Pt(prj, 52, 12), MouseButtons.Left)
                   UI.Main.tool_styleorder_forward.PerformClick()
               End Sub)
        ' Moving the adjacent pair forward one step as a block turns the order [0, 1, 2] into [2,
        ' 0, 1]. Moving each object on its own would give a different order.
        Assert.Equal({objs(2), objs(0), objs(1)}, UI.Run(Function() prj.Project.Objects.ToArray()))
    End Sub

    <Fact>
    Public Sub Styles_ApplyToTheSelectedShapeAndText()
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        Dim dialog = AnswerText("Styled")
        UI.Run(Sub()
                   m.tool_obj_text.PerformClick()
                   Click(prj, Pt(prj, -20, 0))
               End Sub)
        dialog.Wait()
        UI.Run(Sub()
                   m.tool_obj_shape_rectangle.PerformClick()
                   Click(prj, Pt(prj, 0, 0))
                   Click(prj, Pt(prj, 20, 10))
                   Key(prj, Keys.Escape)
                   Key(prj, Keys.Escape)
                   ' The click at (0, 5) lands on the rectangle's left edge, between its corners
                   ' (0, 0) and (20, 10), and selects it. The text was placed first, so it is
                   ' object 0.
                   Click(prj, Pt(prj, 0, 5))
               End Sub)
        Dim text = UI.Run(Function() prj.Project.Objects(0).DrawInfo(0))
        Dim rect = UI.Run(Function() prj.Project.Objects(1).DrawInfo(0))
        dialog = UI.Answer(Function(f) TypeOf f Is frm_colors,
                           Sub(f)
                               ' The colour dialog is answered by setting its base colour swatch
                               ' and pressing Set. The border button is expected to take that
                               ' colour for the selected rectangle.
                               CType(f, frm_colors).lbl_color_base.BackColor = Color.Red
                               CType(f, frm_colors).btt_set.PerformClick()
                           End Sub)
        UI.Run(Sub() m.tool_stylecolor_border.PerformClick())
        dialog.Wait()
        UI.Run(Sub()
                   ' The last border-size entry is expected to be Px5, and index 2 of the border
                   ' styles to be Dashed.
                   m.tool_styleshape_bordersize.SelectedIndex = m.tool_styleshape_bordersize.Items.Count - 1
                   m.tool_styleshape_borderstyle.SelectedIndex = 2
               End Sub)
        Assert.Equal(Color.Red.ToArgb, rect.StyleColor.BorderColor.ToArgb)
        Assert.Equal(clsStyleShape.Enum_StyleShape_BorderSize.Px5, rect.StyleShape.BorderSize)
        Assert.Equal(clsStyleShape.Enum_StyleShape_BorderStyle.Dashed, rect.StyleShape.BorderStyle)

        UI.Run(Sub()
                   ' Clicking the text moves the selection to it. The last assertion checks that
                   ' the text styles did not reach the rectangle, which is no longer selected.
                   Click(prj, Pt(prj, -20, 0))
                   m.tool_styletext_fontname.SelectedIndex = 2
                   m.tool_styletext_alignhright.PerformClick()
               End Sub)
        Assert.Equal(clsStyleText.Enum_StyleText_FontName.CourierNew, text.StyleText.FontName)
        Assert.Equal(clsStyleText.Enum_StyleText_AlignmentH.Right, text.StyleText.AlignmentH)
        Assert.Equal(clsStyleShape.Enum_StyleShape_BorderSize.Px5, rect.StyleShape.BorderSize)
    End Sub

    <Fact>
    Public Sub DoubleClick_EditsPropertiesAndText_EvenOfARotatedText()
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        Dim dialog = AnswerText("A long line of text")
        UI.Run(Sub()
                   m.tool_obj_wiring_coils_standard.PerformClick()
                   Click(prj, Pt(prj, 0, 0))
                   m.tool_obj_text.PerformClick()
                   Click(prj, Pt(prj, 40, 0))
               End Sub)
        dialog.Wait()
        Dim coil = UI.Run(Function() prj.Project.Objects(0))
        Dim text = UI.Run(Function() prj.Project.Objects(1))
        UI.Run(Sub()
                   Key(prj, Keys.Escape)
                   Key(prj, Keys.Escape)
                   ' Selects the text and rotates it a quarter turn clockwise before the coil is
                   ' edited.
                   Click(prj, Pt(prj, 40, 0))
                   m.tool_stylerotate_cw.PerformClick()
               End Sub)

        dialog = UI.Answer(Function(f) TypeOf f Is frm_obj_properties,
                           Sub(f)
                               CType(f, frm_obj_properties).txt_general_name.Text = "-K1"
                               CType(f, frm_obj_properties).btt_set.PerformClick()
                           End Sub)
        UI.Run(Sub()
                   Click(prj, Pt(prj, 0, 0))
                   ' The single click selects the coil first; the double click on the same point
                   ' then opens its properties dialog.
                   Raise(prj.glc, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, Pt(prj, 0, 0).X, Pt(prj, 0, 0).Y, 0))
               End Sub)
        dialog.Wait()
        Assert.Equal("-K1", coil.DrawID.Name)

        ' Turned upright, the text now covers 40, 4 mm: a click there selects it, where the
        ' unturned text never reached.
        dialog = AnswerText("Edited")
        UI.Run(Sub()
                   ' The title is rewritten first, so the trailing * checked at the end is set by
                   ' the text edit that follows.
                   prj.FormTitleUpdate(False)
                   Click(prj, Pt(prj, 40, 4))
                   Raise(prj.glc, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, Pt(prj, 40, 4).X, Pt(prj, 40, 4).Y, 0))
               End Sub)
        dialog.Wait()
        Assert.Equal("Edited", text.DrawInfo(0).GL_Text.Text)
        Assert.EndsWith("*", UI.Run(Function() prj.Text))
    End Sub

    <Fact>
    Public Sub PointEditAndOpacity_DragAndAS()
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        UI.Run(Sub()
                   m.tool_obj_shape_line_strip.PerformClick()
                   Click(prj, Pt(prj, 0, 0))
                   Click(prj, Pt(prj, 10, 0))
                   Click(prj, Pt(prj, 20, 10))
                   Key(prj, Keys.Space)
                   Key(prj, Keys.Escape)
                   Key(prj, Keys.Escape)
                   Click(prj, Pt(prj, 5, 0))
               End Sub)
        ' The point list is held by reference, so later counts and coordinates read the live list
        ' after each edit. The strip starts as (0, 0), (10, 0), (20, 10).
        Dim strip = UI.Run(Function() prj.Project.Objects(0).DrawInfo(0).XYWHR)
        ' Held on the middle point, A adds a point after it and S removes the held one.
        UI.Run(Sub()
                   Move(prj, Pt(prj, 10, 0))
                   Raise(prj.glc, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Pt(prj, 10, 0).X, Pt(prj, 10, 0).Y, 0))
                   Key(prj, Keys.A)
                   Raise(prj.glc, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, Pt(prj, 10, 0).X, Pt(prj, 10, 0).Y, 0))
               End Sub)
        ' A added one point, giving 4.
        Assert.Equal(4, strip.Count)
        UI.Run(Sub()
                   Move(prj, Pt(prj, 11, 1))
                   Raise(prj.glc, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Pt(prj, 11, 1).X, Pt(prj, 11, 1).Y, 0))
                   Key(prj, Keys.S)
                   ' The held point at (11, 1) is the one A added. The asserted coordinates keep
                   ' (10, 0), so S removed the new point and not the middle one. The drag then
                   ' moves the end point from (20, 10) to (25, 15).
                   Raise(prj.glc, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, Pt(prj, 11, 1).X, Pt(prj, 11, 1).Y, 0))
                   Drag(prj, Pt(prj, 20, 10), Pt(prj, 25, 15), MouseButtons.Left)
               End Sub)
        ' Compares all X values followed by all Y values: X = 0, 10, 25 and Y = 0, 0, 15.
        Assert.Equal({0F, 10.0F, 25.0F, 0F, 0F, 15.0F}, strip.Select(Function(p) p.X1).Concat(strip.Select(Function(p) p.Y1)).ToArray())

        Dim dialog = AnswerImage()
        UI.Run(Sub()
                   m.tool_obj_image.PerformClick()
                   Click(prj, Pt(prj, -30, 0))
               End Sub)
        dialog.Wait()
        Dim image = UI.Run(Function() prj.Project.Objects.Last)
        Dim img = image.DrawInfo(0).XYWHR(0)
        UI.Run(Sub()
                   ' The new image is still selected, so S, S and A step its opacity. The
                   ' assertion allows a tolerance of three decimal places.
                   prj.FormTitleUpdate(False)
                   Key(prj, Keys.S)
                   Key(prj, Keys.S)
                   Key(prj, Keys.A)
               End Sub)
        Assert.Equal(0.9F, img.Opacity, 3)
        Assert.EndsWith("*", UI.Run(Function() prj.Text))

        ' Rotated and flipped, the 4 x 2 mm image turns about its own corner at -30, 0.
        UI.Run(Sub()
                   Key(prj, Keys.Escape)
                   Key(prj, Keys.Escape)
                   ' The point (-28, 1) lies inside the 4 x 2 mm image spanning (-30, 0) to (-26,
                   ' 2), so the click selects it.
                   Click(prj, Pt(prj, -28, 1))
                   m.tool_stylerotate_ccw.PerformClick()
                   m.tool_styleflip_h.PerformClick()
               End Sub)
        ' The 9 mm square centred on (-30, 0) holds any quarter turn or flip of a 4 x 2 mm box
        ' that keeps its corner there, but not a box that moved away.
        Assert.True(New RectangleF(-34.5F, -4.5F, 9, 9).Contains(UI.Run(Function() image.GetArea(True, False, False))))
    End Sub

    <Fact>
    Public Sub Issue3_Mounting2DWithoutBitmap_DrawsItsRectangle_ModularContactorPolesFollowState()
        Dim prj = UI.NewProject()
        Dim m = UI.Main
        Dim meter = UI.Run(Function()
                               ' The meter is only picked from the toolbox and never clicked into
                               ' place, so it is read from NewObject and does not count among the
                               ' objects.
                               m.tool_obj2d_mounting_energymet_ln.PerformClick()
                               Return prj.Project.NewObject
                           End Function)
        ' No dres folder beside the tests: each state gets a 61 x 86 rectangle centred on XY.
        For Each info In meter.DrawInfo.Take(2)
            Assert.Equal(Enum_DrawInfoPrimitive.Rectangle, info.Primitive)
            Dim r = info.XYWHR(0)
            ' The values are half the size on each side: -61 / 2 = -30.5 and -86 / 2 = -43.
            Assert.Equal({-30.5F, -43.0F, 61.0F, 86.0F}, {r.X1, r.Y1, r.Width, r.Height})
        Next

        ' The wire connector's stand-in is an ellipse of radius 5 centred on XY.
        Dim conn = UI.Run(Function()
                              m.tool_obj2d_mounting_accwireconn.PerformClick()
                              Return prj.Project.NewObject.DrawInfo(0)
                          End Function)
        Assert.Equal(Enum_DrawInfoPrimitive.Ellipse, conn.Primitive)
        ' The connector is also only picked, not placed. Its ellipse is expected at the origin
        ' with radius 5 on both axes.
        Assert.Equal({0F, 0F, 5.0F, 5.0F}, {conn.XYWHR(0).X1, conn.XYWHR(0).Y1, conn.XYWHR(0).RadiusX, conn.XYWHR(0).RadiusY})

        For Each b In {m.tool_obj_mounting_dinraild_modcont_2p2nc, m.tool_obj_mounting_dinraild_modcont_4p4no, m.tool_obj_mounting_dinraild_modcont_4p3no1nc}
            Dim obj = UI.Run(Function()
                                 b.PerformClick()
                                 Click(prj, Pt(prj, 0, 0))
                                 Return prj.Project.NewObject
                             End Function)
            ' Builds one signature per state from each primitive, fill colour and point list, so
            ' any change in shape, colour or position between states makes the signatures differ.
            Dim drawn = Function(state As Enum_DrawInfoState) String.Join(";", obj.DrawInfo.Where(Function(i) i.State = state).Select(
                Function(i) i.Primitive.ToString & i.StyleColor.FillColor.ToArgb & String.Join(",", i.XYWHR.Select(Function(p) $"{p.X1} {p.Y1} {p.X2} {p.Y2}"))))
            Assert.NotEqual(drawn(Enum_DrawInfoState.State0), drawn(Enum_DrawInfoState.State1))
            Assert.Contains(Enum_DrawInfoPrimitive.Line, obj.DrawInfo.Where(Function(i) i.State = Enum_DrawInfoState.State0).Select(Function(i) i.Primitive))
        Next
        UI.Run(Sub()
                   ' Switches every placed object to its second state and repaints. Only the three
                   ' contactors were clicked into place, so the count below is 3.
                   prj.Project.Objects.ForEach(Sub(o) o.DrawInfoState = Enum_DrawInfoState.State1)
                   prj.glc.Refresh()
               End Sub)
        Assert.Equal(3, UI.Run(Function() prj.Project.Objects.Count))
        Assert.Empty(UI.Errors)
    End Sub

End Class
