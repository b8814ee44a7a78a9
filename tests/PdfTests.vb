Imports System.IO

Public Class PdfTests

    ''' <summary>A left click on the drawing, dx/dy pixels from its centre.</summary>
    Private Shared Sub Click(prj As frm_project, dx As Integer, dy As Integer)
        UI.Click(prj, New Point(prj.glc.Width \ 2 + dx, prj.glc.Height \ 2 + dy))
    End Sub

    ''' <summary>pdftotext's text of the PDF, one string per page.</summary>
    Private Shared Function PdfPages(pdf As String) As String()
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text.TrimEnd(ControlChars.FormFeed).Split(ControlChars.FormFeed)
    End Function

    <Fact>
    Public Sub ExportPdf_PrintsOnePagePerSheet_WithDrawnObjectsAndTitleBlock()
        Dim prj = UI.NewProject()

        ' Fill colour None (the style toolbar's colour dialog), so the text prints as text, not as a bitmap.
        Dim colors = UI.Answer(Function(f) TypeOf f Is frm_colors,
                               Sub(f)
                                   CType(f, frm_colors).btt_none_fill.PerformClick()
                                   CType(f, frm_colors).btt_set.PerformClick()
                               End Sub)
        UI.Run(Sub() UI.Main.tool_stylecolor_fill.PerformClick())
        colors.Wait()

        ' A rectangle (two clicks), a text (dialog) and a relay coil from the toolbox.
        UI.Run(Sub()
                   UI.Main.tool_obj_shape_rectangle.PerformClick()
                   Click(prj, -300, -200)
                   Click(prj, -100, -50)
               End Sub)
        Dim textDialog = UI.Answer(Function(f) TypeOf f Is frm_obj_text,
                                   Sub(f)
                                       CType(f, frm_obj_text).txt_text.Text = "Pump room"
                                       CType(f, frm_obj_text).btt_set.PerformClick()
                                   End Sub)
        UI.Run(Sub()
                   UI.Main.tool_obj_text.PerformClick()
                   Click(prj, 0, 100)
               End Sub)
        textDialog.Wait()
        UI.Run(Sub()
                   UI.Main.tool_obj_wiring_coils_standard.PerformClick()
                   Click(prj, 300, 0)
               End Sub)

        ' Project > Edit title block fills the first sheet's fields.
        Dim titleDialog = UI.Answer(Function(f) TypeOf f Is frm_main_project_sheet_titleblock_edit,
                                    Sub(f)
                                        With CType(f, frm_main_project_sheet_titleblock_edit)
                                            .txt_title.Text = "Lift station"
                                            .txt_organization.Text = "Acme Works"
                                            .txt_client.Text = "City Water"
                                            .txt_author.Text = "J. Rossi"
                                            .txt_drawingno.Text = "DWG-42"
                                            .btt_set.PerformClick()
                                        End With
                                    End Sub)
        UI.Run(Sub() UI.Main.mnu_project_titleblockedit.PerformClick())
        titleDialog.Wait()

        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim file = Path.Combine(folder, "plant.KabCAD")
        IO.File.WriteAllText(file, "")
        UI.Run(Sub()
                   prj.Project.AddSheet("Plan B", clsSheet.Enum_SheetFormat.A4, clsSheet.Enum_SheetOrientation.Landscape, clsSheet.Enum_SheetBinding.Top)
                   prj.Project.FullPath = file
               End Sub)

        ' File > Export to PDF, and Yes to "Do you want to open the PDF file?": xdg-open takes it
        ' (with no viewer installed it fails in its own process) and the program goes on.
        Dim openBox = UI.AnswerMessageBox(DialogResult.Yes)
        UI.Run(Sub() UI.Main.mnu_file_project_exportpdf.PerformClick())
        openBox.Wait()

        Dim pages = PdfPages(file & ".pdf")
        Assert.Equal(2, pages.Length)
        For Each s In {"Pump room", "-K?", "A1", "Lift station", "Acme Works", "City Water", "J. Rossi", "DWG-42"}
            Assert.Contains(s, pages(0))
        Next
        Assert.DoesNotContain("Pump room", pages(1))
        Assert.Empty(UI.Errors)
    End Sub

    <Fact>
    Public Sub ExportPdf_OfUnsavedProject_WhenSaveIsCancelled_WarnsAndStops()
        Dim prj = UI.NewProject()
        Dim saveDialog = UI.Answer(Function(f) f.GetType().Name = "DialogForm", Sub(f) f.DialogResult = DialogResult.Cancel) ' Mono's form of the SaveFileDialog
        Dim buttons As String() = Nothing
        Dim warning = UI.Answer(Function(f) f.GetType().Name = "MessageBoxForm",
                                Sub(f)
                                    buttons = f.Controls.OfType(Of Button)().Select(Function(b) b.Text).ToArray()
                                    f.DialogResult = DialogResult.OK
                                End Sub)
        UI.Run(Sub() UI.Main.mnu_file_project_exportpdf.PerformClick())
        saveDialog.Wait()
        warning.Wait()
        ' "The project must be saved before exporting to PDF!" (OK only), not the export's Yes/No question.
        Assert.Equal({"OK"}, buttons)
        Assert.Empty(UI.Errors)
    End Sub

End Class
