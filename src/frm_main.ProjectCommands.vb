' Routes the main window's menu and toolbar commands to the active project child window. Most
' handlers get that window through GetCurrentProject, do nothing when it is Nothing, change the
' project, then call glcRefresh to redraw. The toolbar (zoom text, terminal toggle, run buttons,
' log counts) mirrors the active project and is reloaded from it by
' ToolProject_LoadCurrentProject. The simulation log window is bound to the project, cleared and
' then filled, in that order. Dialogs open modally with this form as owner, and their default
' instances are disposed afterwards, so the next use builds a fresh one.
Imports System.Globalization

Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigns the custom toolbar renderer at load time, before the form is first painted.
    ''' </summary>
    Private Sub frm_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'CUSTOM RENDERER

        tool_obj.Renderer = New custom_renderer_tool_obj

    End Sub

    ''' <summary>
    ''' Runs once, when the window first appears. The about box is opened through PerformClick,
    ''' which runs mnu_info_about_Click and its modal ShowDialog, so this handler returns only after
    ''' the about box is closed.
    ''' </summary>
    Private Sub frm_main_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        'SET DECIMAL SYMBOL TO DOT

        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("en-US")
        CultureInfo.DefaultThreadCurrentUICulture = New CultureInfo("en-US")

        'TOOLSTYLE INIT

        ToolStyle_Init()

        'TOOLS OBJ CONFIG

        tool_obj_mounting.Visible = False

        'INITIAL WINDOWS OPEN

        mnu_info_about.PerformClick()

    End Sub


#Region "GET CURRENT PROJECT"

    ''' <summary>
    ''' Returns Nothing when no MDI child is active or the active child is not a frm_project, so
    ''' every caller either uses ?. or tests for Nothing.
    ''' </summary>
    Public Function GetCurrentProject() As frm_project

        Return TryCast(ActiveMdiChild, frm_project)

    End Function

#End Region

#Region "PROJECT NEW"

    ''' <summary>
    ''' The new-project toolbar button and menu item share this handler.
    ''' </summary>
    Private Sub mnu_file_project_new_Click(sender As Object, e As EventArgs) Handles tool_project_new.Click, mnu_file_project_new.Click

        frm_main_project_new.ShowDialog(Me)
        frm_main_project_new.Dispose()

    End Sub

    ''' <summary>
    ''' Creates the project as an MDI child of this window. Opening a file also comes through here.
    ''' </summary>
    Public Sub ProjectNew(name As String, format As clsSheet.Enum_SheetFormat, orientation As clsSheet.Enum_SheetOrientation, binding As clsSheet.Enum_SheetBinding, full_path As String)

        Dim frm As New frm_project(name, format, orientation, binding, full_path)
        frm.MdiParent = Me
        frm.Show()

    End Sub

#End Region

#Region "PROJECT OPEN"

    Private Sub mnu_file_project_open_Click(sender As Object, e As EventArgs) Handles tool_project_open.Click, mnu_file_project_open.Click

        Dim ofd As New OpenFileDialog
        ofd.Title = "ValleTro"
        ofd.Filter = "File ValleTro|*.KabCAD"
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Opening uses the same path as creating a project: the name is empty, the sheet
            ' settings are fixed at A4, landscape, left binding, and the chosen file goes in
            ' full_path.
            ProjectNew("", clsSheet.Enum_SheetFormat.A4, clsSheet.Enum_SheetOrientation.Landscape, clsSheet.Enum_SheetBinding.Left, ofd.FileName)
        End If
        ofd.Dispose()

    End Sub

#End Region

#Region "PROJECT SAVE"

    Private Sub mnu_file_project_save_Click(sender As Object, e As EventArgs) Handles tool_project_save.Click, mnu_file_project_save.Click

        ' With no active project, the ?. skips the call, so Save, Save As, Export PDF and Close do
        ' nothing.
        GetCurrentProject?.Project.Save()

    End Sub

#End Region

#Region "PROJECT SAVE AS"

    Private Sub mnu_file_project_saveas_Click(sender As Object, e As EventArgs) Handles mnu_file_project_saveas.Click

        GetCurrentProject?.Project.SaveAs()

    End Sub

#End Region

#Region "PROJECT EXPORT PDF"

    Private Sub mnu_file_project_exportpdf_Click(sender As Object, e As EventArgs) Handles mnu_file_project_exportpdf.Click

        GetCurrentProject?.Project.ExportPdf()

    End Sub

#End Region

#Region "PROJECT CLOSE"

    Private Sub mnu_file_project_close_Click(sender As Object, e As EventArgs) Handles mnu_file_project_close.Click

        GetCurrentProject?.Close()

    End Sub

#End Region

#Region "EXIT"

    Private Sub mnu_file_exit_Click(sender As Object, e As EventArgs) Handles mnu_file_exit.Click

        ' Each project window is closed before the main window. MdiChildren returns an array, so
        ' closing children inside the loop does not change what is being iterated.
        For Each form As frm_project In Me.MdiChildren.OfType(Of frm_project)()
            form.Close()
        Next
        Me.Close()

    End Sub

#End Region

#Region "SHEET"

#Region "SHEET ADD"

    Private Sub mnu_project_sheetadd_Click(sender As Object, e As EventArgs) Handles mnu_project_sheetadd.Click

        ' With no active project the ?. yields Nothing, and Nothing = False is not True, so the
        ' dialog opens only when a project is active and its simulation is not running. The three
        ' sheet handlers below use the same guard.
        If GetCurrentProject?.Project.Running = False Then
            frm_main_project_sheet_add.ShowDialog(Me)
            frm_main_project_sheet_add.Dispose()
        End If

    End Sub

#End Region

#Region "SHEET REMOVE"

    Private Sub mnu_project_sheetremove_Click(sender As Object, e As EventArgs) Handles mnu_project_sheetremove.Click

        If GetCurrentProject?.Project.Running = False Then
            frm_main_project_sheet_remove.ShowDialog(Me)
            frm_main_project_sheet_remove.Dispose()
        End If

    End Sub

#End Region

#Region "SHEET RENAME"

    Private Sub mnu_project_sheetrename_Click(sender As Object, e As EventArgs) Handles mnu_project_sheetrename.Click

        If GetCurrentProject?.Project.Running = False Then
            frm_main_project_sheet_rename.ShowDialog(Me)
            frm_main_project_sheet_rename.Dispose()
        End If

    End Sub

#End Region

#Region "SHEET TITLEBLOCK"

    Private Sub mnu_project_titleblockedit_Click(sender As Object, e As EventArgs) Handles mnu_project_titleblockedit.Click

        If GetCurrentProject?.Project.Running = False Then
            frm_main_project_sheet_titleblock_edit.ShowDialog(Me)
            frm_main_project_sheet_titleblock_edit.Dispose()
        End If

    End Sub

#End Region

#End Region

#Region "PROJECT CENTER VIEW"

    Private Sub mnu_project_centerview_Click(sender As Object, e As EventArgs) Handles mnu_project_centerview.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ' Centering resets the view shift to the origin; the zoom is left as it is.
            prj.ShiftGL = New PointF(0, 0)
            prj.glcRefresh()
        End If

    End Sub

#End Region

#Region "INFO ABOUT"

    Private Sub mnu_info_about_Click(sender As Object, e As EventArgs) Handles mnu_info_about.Click

        frm_main_info_about.ShowDialog(Me)
        frm_main_info_about.Dispose()

    End Sub

#End Region

#Region "PROJECT TOOL ZOOM"

#Region "ZOOM OUT"

    ''' <summary>
    ''' Zoom steps down by 10 from 100 to a floor of 10; above 100 it halves, 400 to 200 to 100. A
    ''' value not in the list, such as 10 itself, is left unchanged, but the text and redraw still
    ''' run.
    ''' </summary>
    Public Sub tool_project_zoomout_Click(sender As Object, e As EventArgs) Handles tool_project_zoomout.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            Select Case prj.Zoom
                Case 20
                    prj.Zoom = 10
                Case 30
                    prj.Zoom = 20
                Case 40
                    prj.Zoom = 30
                Case 50
                    prj.Zoom = 40
                Case 60
                    prj.Zoom = 50
                Case 70
                    prj.Zoom = 60
                Case 80
                    prj.Zoom = 70
                Case 90
                    prj.Zoom = 80
                Case 100
                    prj.Zoom = 90
                Case 200
                    prj.Zoom = 100
                Case 400
                    prj.Zoom = 200
            End Select
            tool_project_zoomtext.Text = prj.Zoom.ToString & "%"
            prj.glcRefresh()
        End If

    End Sub

#End Region

#Region "ZOOM IN"

    ''' <summary>
    ''' Mirrors zoom out: 10 through 90 step up by 10, then 100 to 200 to 400. 400 is the ceiling
    ''' because it has no case, so for example 200 becomes 400 and a further click keeps 400.
    ''' </summary>
    Public Sub tool_project_zoomin_Click(sender As Object, e As EventArgs) Handles tool_project_zoomin.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            Select Case prj.Zoom
                Case 10
                    prj.Zoom = 20
                Case 20
                    prj.Zoom = 30
                Case 30
                    prj.Zoom = 40
                Case 40
                    prj.Zoom = 50
                Case 50
                    prj.Zoom = 60
                Case 60
                    prj.Zoom = 70
                Case 70
                    prj.Zoom = 80
                Case 80
                    prj.Zoom = 90
                Case 90
                    prj.Zoom = 100
                Case 100
                    prj.Zoom = 200
                Case 200
                    prj.Zoom = 400
            End Select
            tool_project_zoomtext.Text = prj.Zoom.ToString & "%"
            prj.glcRefresh()
        End If

    End Sub

#End Region

#End Region

#Region "PROJECT TOOL SHOW TERMINAL"

    Private Sub tool_project_showterminals_Click(sender As Object, e As EventArgs) Handles tool_project_showterminals.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ' The button is toggled first and its new state copied to the project, so the button
            ' and the project flag stay equal. With no project the button does not change.
            tool_project_showterminals.Checked = Not tool_project_showterminals.Checked
            prj.ShowTerminals = tool_project_showterminals.Checked
            prj.glcRefresh()
        End If

    End Sub

#End Region

#Region "PROJECT TOOL SIMULATION"

#Region "START"

    Private Sub tool_project_runstart_Click(sender As Object, e As EventArgs) Handles tool_project_runstart.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ' SimuStart returns whether the simulation started; the run buttons swap only on
            ' success, but the view is redrawn in either case.
            If prj.Project.SimuStart Then
                tool_project_runstart.Enabled = False
                tool_project_runstop.Enabled = True
            End If
            prj.glcRefresh()
        End If

    End Sub

#End Region

#Region "STOP"

    Private Sub tool_project_runstop_Click(sender As Object, e As EventArgs) Handles tool_project_runstop.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ToolProject_StopSimulation(prj)
        End If

    End Sub

    ''' <summary>
    ''' Public and given the window explicitly, so it can stop a project other than the active one.
    ''' The IsDisposed test lets it run while that window is being torn down without redrawing a
    ''' disposed control.
    ''' </summary>
    Public Sub ToolProject_StopSimulation(frm As frm_project)
        If frm IsNot Nothing Then
            frm.Project.SimuStop()
            tool_project_runstart.Enabled = True
            tool_project_runstop.Enabled = False
            If Not frm.IsDisposed Then
                frm.glcRefresh()
            End If
        End If
    End Sub

#End Region

#End Region

#Region "PROJECT TOOL SIMULATION LOG"

    Private Sub tool_project_runlog_Click(sender As Object, e As EventArgs) Handles tool_project_runlog.Click

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ' The log window is first bound to the active project and emptied, then shown
            ' (restored from minimized if needed) and brought to front, and only then filled, so
            ' it never shows entries from another project.
            ToolProject_SimuLog_FormSet()
            ToolProject_SimuLog_FormClear()
            frm_project_simulog.Owner = Me
            frm_project_simulog.WindowState = FormWindowState.Normal
            frm_project_simulog.Show()
            frm_project_simulog.Activate()
            ToolProject_SimuLog_FormUpdate()
        End If

    End Sub

#End Region

#Region "PROJECT TOOL - LOAD CURRENT PROJECT"

    ''' <summary>
    ''' Sets the zoom text and terminal toggle to their defaults without reading any project; the
    ''' run buttons are left as they are.
    ''' </summary>
    Public Sub ToolProject_Reset()

        tool_project_zoomtext.Text = "100%"
        tool_project_showterminals.Checked = False

    End Sub

    ''' <summary>
    ''' Needs an active frm_project, because prj is used without a Nothing check. It always enables
    ''' Start and disables Stop, whatever the project's simulation state.
    ''' </summary>
    Public Sub ToolProject_LoadCurrentProject()

        Dim prj = GetCurrentProject
        tool_project_zoomtext.Text = prj.Zoom.ToString & "%"
        tool_project_showterminals.Checked = prj.ShowTerminals
        tool_project_runstart.Enabled = True
        tool_project_runstop.Enabled = False

        ToolProject_SimuLog_FormSet()
        ToolProject_SimuLog_FormClear()
        ToolProject_SimuLog_FormUpdate()

    End Sub

#End Region

#Region "PROJECT TOOL - UPDATE SIMULATION LOG FORM"

    ''' <summary>
    ''' PrjForm becomes Nothing when no project window is active.
    ''' </summary>
    Public Sub ToolProject_SimuLog_FormSet()

        Dim prj = GetCurrentProject
        frm_project_simulog.PrjForm = prj

    End Sub

    Public Sub ToolProject_SimuLog_FormClear()

        frm_project_simulog.LogClear()

    End Sub

    ''' <summary>
    ''' Does nothing when no project window is active, as when a queued update runs after the last
    ''' one closed. The counts fill the menu text, for example "Simulation Log (I:3 - W:1 - E:0)".
    ''' </summary>
    Public Sub ToolProject_SimuLog_FormUpdate()

        ' The simulation loop calls this from its own thread: BeginInvoke queues the update of the
        ' toolbar and the log window on the form's thread and returns before it runs.
        If InvokeRequired Then BeginInvoke(Sub() ToolProject_SimuLog_FormUpdate()) : Return
        Dim prj = GetCurrentProject
        If prj Is Nothing Then Return
        tool_project_runlog.Text = "Simulation Log (I:" & prj.Project.SimuLog_InfoCount.ToString & " - W:" & prj.Project.SimuLog_WarningCount.ToString & " - E:" & prj.Project.SimuLog_ErrorCount.ToString & ")"

        ' Finding the log window through Application.OpenForms, rather than through its default
        ' instance, updates it only when it is already open and never creates it just to refresh
        ' it.
        Dim LogForm As frm_project_simulog = TryCast(Application.OpenForms("frm_project_simulog"), frm_project_simulog)
        If LogForm IsNot Nothing Then
            LogForm.LogUpdate()
        End If

    End Sub

#End Region

#Region "PROJECT TOOL STYLE"

#Region "COLOR"

    ''' <summary>
    ''' The border and fill buttons share this handler. The colors dialog gets both buttons, and
    ''' afterwards their BackColor values are read as the project's new style colors. The dialog
    ''' runs even when no project is open.
    ''' </summary>
    Private Sub tool_stylecolor_Click(sender As Object, e As EventArgs) Handles tool_stylecolor_border.Click, tool_stylecolor_fill.Click

        frm_colors.tsb_base = tool_stylecolor_border
        frm_colors.tsb_fill = tool_stylecolor_fill
        frm_colors.ShowDialog()
        frm_colors.Dispose()

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            prj.Project.StyleColor.BorderColor = tool_stylecolor_border.BackColor
            prj.Project.StyleColor.FillColor = tool_stylecolor_fill.BackColor
            Dim selobj = prj.Project.SelectedSingleObject
            ' With no selection, selobj?.IsShape yields Nothing, and both branches are skipped.
            If selobj?.IsShape Then
                prj.FormTitleUpdate(True)
            ElseIf selobj?.IsText Then
                ' The selected text's texture is rebuilt from the color and text style of its
                ' first draw item, so a text object shows a style change only after this reload.
                selobj.DrawInfo.Item(0).GL_Text.ReLoadTexture(selobj.DrawInfo.Item(0).StyleColor, selobj.DrawInfo.Item(0).StyleText)
                prj.FormTitleUpdate(True)
            End If
            prj.glcRefresh()
        End If

    End Sub

#End Region

#Region "SHAPE"

#Region "SHAPE BORDER SIZE"

    Private Sub tool_styleshape_bordersize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tool_styleshape_bordersize.SelectedIndexChanged

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ' The combo box text is passed as a string; turning it into a size is left to
            ' StyleShape. Only a selected shape leads to a title update.
            prj.Project.StyleShape.SetBorderSize(tool_styleshape_bordersize.Text)
            Dim selobj = prj.Project.SelectedSingleObject
            If selobj?.IsShape Then prj.FormTitleUpdate(True)
            prj.glcRefresh()
        End If

    End Sub

#End Region

#Region "SHAPE BORDER STYLE"

    Private Sub tool_styleshape_borderstyle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tool_styleshape_borderstyle.SelectedIndexChanged

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            ' Same flow as border size, using the border style text.
            prj.Project.StyleShape.SetBorderStyle(tool_styleshape_borderstyle.Text)
            Dim selobj = prj.Project.SelectedSingleObject
            If selobj?.IsShape Then prj.FormTitleUpdate(True)
            prj.glcRefresh()
        End If

    End Sub

#End Region

#End Region

#Region "TEXT"

#Region "FONT NAME"

    Private Sub tool_styletext_fontname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tool_styletext_fontname.SelectedIndexChanged

        Dim prj = GetCurrentProject
        If prj IsNot Nothing Then
            prj.Project.StyleText.SetFontName(tool_styletext_fontname.Text)
            Dim selobj = prj.Project.SelectedSingleObject
            ' A font change affects only text, so only a selected text object has its texture
            ' rebuilt and its title updated.
            If selobj?.IsText Then
                selobj.DrawInfo.Item(0).GL_Text.ReLoadTexture(selobj.DrawInfo.Item(0).StyleColor, selobj.DrawInfo.Item(0).StyleText)
                prj.FormTitleUpdate(True)
            End If
            prj.glcRefresh()
        End If

    End Sub

#End Region

#End Region

#End Region

End Class
