Imports System.IO

''' <summary>
''' Builds a project through the main window's menus and toolbox, saves it to a temp file, reopens
''' it in a new window and compares the two by a flat text dump. The dialogs that each step opens
''' are answered through `UI.Answer` tasks that are registered before the click that opens them and
''' awaited afterwards. The file load is checked by polling on the UI thread, because the reopened
''' window fills its project some time after `ProjectNew` returns. A second test uses the
''' Yes/No/Cancel question on closing a modified window to check which file each answer writes.
''' </summary>
Public Class ProjectFileTests

    ''' <summary>A fresh temp folder with an empty file in it, so Save writes there without its dialog.</summary>
    Private Shared Function NewFile(name As String) As String
        ' A GUID in "N" form (32 hex digits, no hyphens) gives each call its own folder, so tests
        ' never share or overwrite each other's files.
        Dim folder = Path.Combine(Path.GetTempPath(), "vt_files_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, name)
        IO.File.WriteAllText(file, "")
        Return file
    End Function

    ''' <summary>A left click on the drawing control at a window point, through its own mouse events.</summary>
    Private Shared Sub Click(prj As frm_project, x As Integer, y As Integer)
        UI.Run(Sub() UI.Click(prj, New Point(x, y)))
    End Sub

    ''' <summary>Clicks a toolbox item, then places its object with the clicks given (x, y pairs).</summary>
    Private Shared Sub Place(prj As frm_project, tool As ToolStripItem, ParamArray xy As Integer())
        UI.Run(Sub() tool.PerformClick())
        ' `xy` must hold an even count, and each pair is one click; for example 100, 100, 180, 150
        ' clicks (100,100) and then (180,150).
        For i = 0 To xy.Length - 1 Step 2
            Click(prj, xy(i), xy(i + 1))
        Next
    End Sub

    ''' <summary>Answers Mono's own file dialog with a path.</summary>
    Private Shared Function AnswerFileDialog(file As String) As Task
        Return UI.Answer(Function(f) f.GetType().FullName.EndsWith("DialogForm"),
                         Sub(f)
                             ' The first ComboBox with empty text is taken as the file-name entry,
                             ' and the path typed there is then confirmed with the "Open" button.
                             f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = file
                             f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                         End Sub)
    End Function

    ''' <summary>
    ''' Flattens the project into pipe-joined lines: one per sheet, then one per object followed by
    ''' one per drawing primitive of that object. The two projects can then be compared with a
    ''' single `Assert.Equal`. It runs inside `UI.Run` so all reads happen on the UI thread.
    ''' </summary>
    Private Shared Function Describe(prj As frm_project) As List(Of String)
        Return UI.Run(Function()
                          Dim lines As New List(Of String)
                          For Each s In prj.Project.Sheets
                              lines.Add(String.Join("|", s.Name, s.Format, s.Orientation, s.Binding, s.XY))
                          Next
                          For Each o In prj.Project.Objects
                              ' The `?.` operators give empty fields for objects without a
                              ' `DrawID`, instead of throwing.
                              lines.Add(String.Join("|", o.Type, o.XY, o.Rotation, o.DrawID?.Name, o.DrawID?.UserFunction, o.DrawInfo.Count))
                              For Each d In o.DrawInfo
                                  ' Colours go through `ToArgb` so they compare as integers.
                                  ' Geometry entries are joined with "," inside each entry and ";"
                                  ' between entries. Opacity counts only for image primitives;
                                  ' every other primitive writes 0 there.
                                  lines.Add(String.Join("|", d.Primitive, d.State, d.StyleColor.BorderColor.ToArgb, d.StyleColor.FillColor.ToArgb,
                                                        d.StyleShape.BorderSize, d.StyleShape.BorderStyle, d.StyleText.FontSize, d.StyleText.Bold,
                                                        d.GL_Text?.Text, d.GL_Image?.Img.Size,
                                                        String.Join(";", d.XYWHR.Select(Function(g) String.Join(",", g.X1, g.Y1, g.X2, g.Y2, g.Width, g.Height, g.RadiusX, g.RadiusY, If(d.GL_Image Is Nothing, 0, g.Opacity))))))
                              Next
                          Next
                          Return lines
                      End Function)
    End Function

    <Fact>
    Public Sub SaveThenOpen_GivesTheSameSheetsAndObjects()
        Dim file = NewFile("plan.KabCAD")
        Dim png = Path.Combine(Path.GetDirectoryName(file), "logo.png")
        ' A 40×20 PNG with one red pixel, saved beside the project file, is the source for the
        ' image object placed below.
        Using bmp As New Bitmap(40, 20)
            bmp.SetPixel(3, 3, Color.Red)
            bmp.Save(png, Imaging.ImageFormat.Png)
        End Using

        Dim prj = UI.NewProject("opt_a3landleft")
        Dim sheet = UI.Answer(Function(f) TypeOf f Is frm_main_project_sheet_add,
                              Sub(f)
                                  Dim dlg = CType(f, frm_main_project_sheet_add)
                                  dlg.txt_name.Text = "Wiring"
                                  dlg.opt_a4portleft.Checked = True
                                  dlg.btt_set.PerformClick()
                              End Sub)
        UI.Run(Sub() UI.Main.mnu_project_sheetadd.PerformClick())
        sheet.Wait()
        ' Zooming out moves the zoom off its starting value, so the equality check after reopening
        ' shows that the zoom itself was saved and loaded.
        UI.Run(Sub() UI.Main.tool_project_zoomout.PerformClick())

        UI.Run(Sub()
                   ' These border settings are chosen before any shape is placed, so the shapes
                   ' carry non-default style values into `Describe`.
                   UI.Main.tool_styleshape_bordersize.SelectedIndex = 2
                   UI.Main.tool_styleshape_borderstyle.SelectedIndex = 1
               End Sub)
        Place(prj, UI.Main.tool_obj_shape_rectangle, 100, 100, 180, 150)
        Place(prj, UI.Main.tool_obj_shape_circle, 300, 120, 330, 120)
        Place(prj, UI.Main.tool_obj_shape_line_strip, 100, 300, 150, 320)
        UI.Run(Sub() prj.Project.KeyBoard_KeyUp(New KeyEventArgs(Keys.Space)))
        Dim text = UI.Answer(Function(f) TypeOf f Is frm_obj_text,
                             Sub(f)
                                 CType(f, frm_obj_text).txt_text.Text = "Kitchen"
                                 CType(f, frm_obj_text).btt_set.PerformClick()
                             End Sub)
        Place(prj, UI.Main.tool_obj_text, 400, 300)
        text.Wait()
        Dim image = AnswerFileDialog(png)
        Place(prj, UI.Main.tool_obj_image, 450, 100)
        image.Wait()
        Place(prj, UI.Main.tool_obj_plan_sockets_10a, 200, 250)
        Place(prj, UI.Main.tool_obj_wiring_coils_standard, 250, 250)
        Place(prj, UI.Main.tool_obj_mounting_paneld_pushbgreen, 300, 250)
        Place(prj, UI.Main.tool_obj2d_mounting_energymet_ln, 350, 250)
        ' Gives the last object, the energy meter, a name and user function, so the `DrawID`
        ' fields in `Describe` hold real values.
        UI.Run(Sub() prj.Project.Objects.Last.DrawID.Update("W1", "meter"))

        Dim saved = Describe(prj)
        Assert.Equal(2, UI.Run(Function() prj.Project.Sheets.Count))
        ' Nine objects: the rectangle, circle, line strip, text, image and the four toolbox
        ' objects.
        Assert.Equal(9, UI.Run(Function() prj.Project.Objects.Count))

        ' With `FullPath` pointing to an existing file, Save writes there without asking. The
        ' window title then shows that path.
        UI.Run(Sub() prj.Project.FullPath = file)
        UI.Run(Sub() UI.Main.mnu_file_project_save.PerformClick())
        Assert.Equal(file, UI.Run(Function() prj.Text))

        ' Passing the file as the last argument opens it in a new MDI child, which is taken as the
        ' last `frm_project`.
        UI.Run(Sub() UI.Main.ProjectNew("", clsSheet.Enum_SheetFormat.A4, clsSheet.Enum_SheetOrientation.Landscape, clsSheet.Enum_SheetBinding.Left, file))
        Dim opened = UI.Run(Function() UI.Main.MdiChildren.OfType(Of frm_project)().Last())
        ' Polls for up to 100 × 50 ms, about 5 s, until the loaded project has sheets.
        For i = 1 To 100
            If UI.Run(Function() opened.Project?.Sheets.Count > 0) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Assert.NotSame(prj, opened)
        Assert.Equal(saved, Describe(opened))
        Assert.Equal(UI.Run(Function() prj.Zoom), UI.Run(Function() opened.Zoom))
        Assert.Equal(file, UI.Run(Function() opened.Text))
        Assert.Empty(UI.Errors)

        ' A file of another format version is refused, and its window keeps no path that Save would overwrite.
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("DocVersion=""1.0""", "DocVersion=""9.9"""))
        ' Answers with OK the message box that refuses the changed `DocVersion`.
        Dim refused = UI.AnswerMessageBox(DialogResult.OK)
        UI.Run(Sub() UI.Main.ProjectNew("", clsSheet.Enum_SheetFormat.A4, clsSheet.Enum_SheetOrientation.Landscape, clsSheet.Enum_SheetBinding.Left, file))
        refused.Wait()
        Dim other = UI.Run(Function() UI.Main.MdiChildren.OfType(Of frm_project)().Last())
        ' Waits in the same way until the refused window's path reads empty.
        For i = 1 To 100
            If UI.Run(Function() other.Project.FullPath) = "" Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Assert.Equal("", UI.Run(Function() other.Project.FullPath))
        UI.Run(Sub()
                   other.Close()
                   opened.Close()
                   prj.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingUnsavedProject_YesSavesThatWindow_NoDiscards_CancelKeepsItOpen()
        Dim files = {NewFile("yes.KabCAD"), NewFile("no.KabCAD"), NewFile("cancel.KabCAD")}
        ' `FormTitleUpdate(True)` marks each window as modified, so closing it asks whether to
        ' save.
        Dim windows = files.Select(Function(f)
                                       Dim prj = UI.NewProject()
                                       UI.Run(Sub()
                                                  prj.Project.FullPath = f
                                                  prj.FormTitleUpdate(True)
                                              End Sub)
                                       Return prj
                                   End Function).ToList()

        ' The first window is not the active one, as when File > Exit closes the windows one by one.
        Dim answer = UI.AnswerMessageBox(DialogResult.Yes)
        UI.Run(Sub() windows(0).Close())
        answer.Wait()
        Assert.True(UI.Run(Function() windows(0).IsDisposed))
        ' The file now holds saved content starting with that root tag. The empty third file shows
        ' that Yes saved the closed window, not the active one.
        Assert.StartsWith("<ValleTro", IO.File.ReadAllText(files(0)))
        Assert.Equal("", IO.File.ReadAllText(files(2)))

        answer = UI.AnswerMessageBox(DialogResult.No)
        UI.Run(Sub() windows(1).Close())
        answer.Wait()
        Assert.True(UI.Run(Function() windows(1).IsDisposed))
        Assert.Equal("", IO.File.ReadAllText(files(1)))

        answer = UI.AnswerMessageBox(DialogResult.Cancel)
        UI.Run(Sub() windows(2).Close())
        answer.Wait()
        ' Cancel leaves the window open and its file untouched.
        Assert.False(UI.Run(Function() windows(2).IsDisposed))
        Assert.Equal("", IO.File.ReadAllText(files(2)))

        UI.Run(Sub()
                   ' Clears the modified mark so the last `Close` asks nothing, since no answer is
                   ' registered for it.
                   windows(2).FormTitleUpdate(False)
                   windows(2).Close()
               End Sub)
    End Sub

End Class
