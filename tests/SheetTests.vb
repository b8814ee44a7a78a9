Imports System.Reflection
Imports System.Threading.Tasks

Public Class SheetTests

    ''' <summary>Clicks a menu item and runs the action on the dialog of type T it opens; the action must close it.</summary>
    Private Shared Sub UseDialog(Of T As Form)(item As ToolStripMenuItem, action As Action(Of T))
        Dim answered = UI.Answer(Function(f) TypeOf f Is T,
                                 Sub(f)
                                     ' If the action throws, the dialog is closed before
                                     ' rethrowing. Otherwise the modal dialog would stay open and
                                     ' `answered.Wait()` would not return.
                                     Try
                                         action(CType(f, T))
                                     Catch
                                         f.Close()
                                         Throw
                                     End Try
                                 End Sub)
        UI.Run(Sub() item.PerformClick())
        answered.Wait()
    End Sub

    ''' <summary>Answers the next message box with OK and gives back its text.</summary>
    Private Shared Function AnswerMessage() As Task(Of String)
        Dim text As String = Nothing
        Return UI.Answer(Function(f) f.GetType().Name = "MessageBoxForm",
                         Sub(f)
                             ' Mono's `MessageBoxForm` keeps its text in the private field
                             ' `msgbox_text`, which is read by reflection before the box is
                             ' closed.
                             text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                             f.DialogResult = DialogResult.OK
                         End Sub).ContinueWith(Function(t)
                                                   ' `Wait` rethrows any failure of the answering task
                                                   ' before the captured text is returned.
                                                   t.Wait()
                                                   Return text
                                               End Function)
    End Function

    ''' <summary>Hands the control a key-up message, as the window system does when a key is released over it.</summary>
    Private Shared Sub KeyUp(c As Control, key As Keys)
        ' `&H101` is the `WM_KEYUP` message; its wParam carries the key code.
        Dim m = Message.Create(c.Handle, &H101, New IntPtr(key), IntPtr.Zero)
        ' `WndProc` is protected, so it is invoked through reflection to make the control handle
        ' the message as if the window system had sent it.
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {m})
    End Sub

    <Fact>
    Public Sub Sheets_AddRenameEditTitleBlockRemove_ThroughProjectMenu()
        Dim prj = UI.NewProject()
        Dim p = prj.Project
        Assert.Equal("Unsaved", UI.Run(Function() prj.Text))

        UseDialog(Of frm_main_project_sheet_add)(UI.Main.mnu_project_sheetadd,
            Sub(d)
                ' The padded name is trimmed, so the new sheet is named "Roof".
                d.txt_name.Text = " Roof "
                d.opt_a3landleft.Checked = True
                d.btt_set.PerformClick()
            End Sub)
        Assert.Equal(2, p.Sheets.Count)
        Assert.Equal("Roof", p.Sheets(1).Name)
        Assert.Equal(clsSheet.Enum_SheetFormat.A3, p.Sheets(1).Format)
        ' A new sheet is placed to the right of the previous one: its X is the first sheet's X
        ' plus that sheet's width.
        Assert.Equal(p.Sheets(0).XY.X + p.Sheets(0).GetWidth(), p.Sheets(1).XY.X)
        ' Any change marks the title with "*".
        Assert.Equal("Unsaved*", UI.Run(Function() prj.Text))

        UseDialog(Of frm_main_project_sheet_rename)(UI.Main.mnu_project_sheetrename,
            Sub(d)
                d.cmb_sheets.SelectedIndex = 1
                d.txt_name.Text = "Attic"
                d.btt_set.PerformClick()
            End Sub)
        Assert.Equal("Attic", p.Sheets(1).Name)

        UseDialog(Of frm_main_project_sheet_titleblock_edit)(UI.Main.mnu_project_titleblockedit,
            Sub(d)
                d.txt_title.Text = "House"
                d.txt_author.Text = "Me"
                d.btt_set.PerformClick()
            End Sub)
        Assert.Equal("House", p.Sheets(0).TitleBlock.Title)
        ' The title is stored in the title block and also copied into its drawn text.
        Assert.Equal("House", p.Sheets(0).TitleBlock.TitleGL.Text)
        Assert.Equal("Me", p.Sheets(0).TitleBlock.AuthorGL.Text)

        UseDialog(Of frm_main_project_sheet_remove)(UI.Main.mnu_project_sheetremove,
            Sub(d)
                d.cmb_sheets.SelectedIndex = 0
                d.btt_set.PerformClick()
            End Sub)
        Assert.Equal("Attic", p.Sheets.Single().Name)
        ' After removal, the remaining sheet is re-centred horizontally at minus half its width.
        Assert.Equal(-p.Sheets(0).GetWidth() / 2, p.Sheets(0).XY.X)

        ' Repainting after the edits lets any drawing error reach `UI.Errors`.
        UI.Run(Sub() prj.glc.Refresh())
        Assert.Empty(UI.Errors)
    End Sub

    <Fact>
    Public Sub SheetDialogs_RefuseTheOnlySheetAndNoSelection_NameBlankAsUnnamed()
        Dim prj = UI.NewProject()
        Dim p = prj.Project

        ' With a single sheet, Remove shows only this message and no dialog, so `AnswerMessage` is
        ' used here rather than `UseDialog`.
        Dim msg = AnswerMessage()
        UI.Run(Sub() UI.Main.mnu_project_sheetremove.PerformClick())
        Assert.Equal("The only sheet cannot be removed!", msg.Result)
        Assert.Single(p.Sheets)

        UseDialog(Of frm_main_project_sheet_add)(UI.Main.mnu_project_sheetadd,
            Sub(d)
                ' A name of only blanks becomes "Unnamed".
                d.txt_name.Text = "   "
                d.btt_set.PerformClick()
            End Sub)
        Assert.Equal("Unnamed", p.Sheets(1).Name)

        msg = AnswerMessage()
        UseDialog(Of frm_main_project_sheet_rename)(UI.Main.mnu_project_sheetrename,
            Sub(d)
                ' Set with no sheet chosen shows a message and leaves the dialog open, so Cancel
                ' has to close it for `UseDialog`.
                d.btt_set.PerformClick()
                d.btt_cancel.PerformClick()
            End Sub)
        Assert.Equal("Sheet not selected!", msg.Result)

        msg = AnswerMessage()
        UseDialog(Of frm_main_project_sheet_remove)(UI.Main.mnu_project_sheetremove,
            Sub(d)
                d.btt_set.PerformClick()
                d.btt_cancel.PerformClick()
            End Sub)
        Assert.Equal("Sheet not selected!", msg.Result)
        ' The refused removal leaves both sheets in place.
        Assert.Equal(2, p.Sheets.Count)
    End Sub

    <Fact>
    Public Sub TitleBlockEdit_KeepsEditsAcrossSheets_CancelAndEscapeDiscardThem()
        Dim prj = UI.NewProject()
        Dim p = prj.Project
        UseDialog(Of frm_main_project_sheet_add)(UI.Main.mnu_project_sheetadd, Sub(d) d.btt_set.PerformClick())
        ' Clears the modified mark, so the final title check shows that neither Cancel nor Escape
        ' marked the project as changed.
        UI.Run(Sub() prj.FormTitleUpdate(False))

        Dim shown As New List(Of String)
        UseDialog(Of frm_main_project_sheet_titleblock_edit)(UI.Main.mnu_project_titleblockedit,
            Sub(d)
                d.txt_title.Text = "One"
                d.cmb_sheets.SelectedIndex = 1
                ' Each sheet keeps its own unsaved edit while the combo switches: the second sheet
                ' shows "" and the first shows "One" again.
                shown.Add(d.txt_title.Text)
                d.txt_title.Text = "Two"
                d.cmb_sheets.SelectedIndex = 0
                shown.Add(d.txt_title.Text)
                d.btt_cancel.PerformClick()
            End Sub)
        Assert.Equal({"", "One"}, shown)
        ' After Cancel, no edit reaches either sheet.
        Assert.Equal({"", ""}, p.Sheets.Select(Function(s) s.TitleBlock.Title))

        Dim afterEscape As String = Nothing
        UseDialog(Of frm_main_project_sheet_titleblock_edit)(UI.Main.mnu_project_titleblockedit,
            Sub(d)
                d.txt_title.Text = "Three"
                d.cmb_sheets.SelectedIndex = 1
                KeyUp(d.txt_title, Keys.Escape)
                afterEscape = p.Sheets(0).TitleBlock.Title
                ' Cancel is pressed only if the edit was stored, so that the dialog still closes
                ' before the failing assert.
                If afterEscape <> "" Then d.btt_cancel.PerformClick()
            End Sub)
        Assert.Equal("", afterEscape)
        Assert.Equal("Unsaved", UI.Run(Function() prj.Text))
    End Sub

    <Fact>
    Public Sub Sheets_AddAndRemove_KeepObjectsOnTheirSheet_RemoveDropsThoseOnTheRemovedOne()
        Dim prj = UI.NewProject()
        Dim p = prj.Project
        Dim first = p.Sheets(0)
        ' The object sits 50,60 inside the first sheet; the position check that follows works in
        ' sheet coordinates.
        UI.Run(Sub() p.AddObject(New clsObject(p, Enum_ObjType.Plan_JunctionBox) With {.XY = New PointF(first.XY.X + 50, first.XY.Y + 60)}, False))

        UseDialog(Of frm_main_project_sheet_add)(UI.Main.mnu_project_sheetadd, Sub(d) d.btt_set.PerformClick())
        ' Adding a sheet leaves the object at the same place relative to its own sheet.
        Assert.Equal(New PointF(50, 60), p.GetPositionInSheet(p.Objects(0).XY, first))

        Dim second = p.Sheets(1)
        UI.Run(Sub() p.AddObject(New clsObject(p, Enum_ObjType.Plan_JunctionBox) With {.XY = New PointF(second.XY.X + 70, second.XY.Y + 80)}, False))
        UseDialog(Of frm_main_project_sheet_remove)(UI.Main.mnu_project_sheetremove,
            Sub(d)
                d.cmb_sheets.SelectedIndex = 0
                d.btt_set.PerformClick()
            End Sub)
        Assert.Same(second, p.Sheets.Single())
        ' Removing the first sheet drops its object. The object on the kept sheet stays at 70,80
        ' inside it, even though that sheet is re-centred.
        Assert.Equal(New PointF(70, 80), p.GetPositionInSheet(p.Objects.Single().XY, second))
    End Sub

End Class
