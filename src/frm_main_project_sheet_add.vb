Imports System.Windows

Public Class frm_main_project_sheet_add

    ''' <summary>
    ''' Set from Owner on Load, so the dialog needs a frm_main owner that has a current project
    ''' before the set button is used.
    ''' </summary>
    Private MainForm As frm_main

    Private Sub frm_main_project_sheet_add_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MainForm = TryCast(Owner, frm_main)

    End Sub

    ''' <summary>
    ''' The name and layout are reset each time the form is shown, so a reused instance does not
    ''' keep earlier input.
    ''' </summary>
    Private Sub frm_main_project_sheet_add_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txt_name.Text = "Unnamed"
        opt_a4landtop.Checked = True
        txt_name.Focus()

    End Sub

    Private Sub frm_main_project_sheet_add_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Forms.Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub btt_set_Click(sender As Object, e As EventArgs) Handles btt_set.Click

        ToolText_ClearSpaces(txt_name)
        ' An empty name after ToolText_ClearSpaces becomes "Unnamed", so AddSheet always gets a
        ' non-empty name.
        If txt_name.Text = "" Then txt_name.Text = "Unnamed"

        ' The same three layouts as the new-project dialog are used, but the sheet is added to the
        ' current project, and unlike ProjectNew there is no trailing string argument.
        If opt_a4portleft.Checked = True Then
            MainForm.GetCurrentProject.Project.AddSheet(txt_name.Text, clsSheet.Enum_SheetFormat.A4, clsSheet.Enum_SheetOrientation.Portrait, clsSheet.Enum_SheetBinding.Left)
        ElseIf opt_a4landtop.Checked = True Then
            MainForm.GetCurrentProject.Project.AddSheet(txt_name.Text, clsSheet.Enum_SheetFormat.A4, clsSheet.Enum_SheetOrientation.Landscape, clsSheet.Enum_SheetBinding.Top)
        ElseIf opt_a3landleft.Checked = True Then
            MainForm.GetCurrentProject.Project.AddSheet(txt_name.Text, clsSheet.Enum_SheetFormat.A3, clsSheet.Enum_SheetOrientation.Landscape, clsSheet.Enum_SheetBinding.Left)
        End If
        ' These calls run after any AddSheet call, so the title and status reflect the new sheet;
        ' they also run when no option was checked.
        MainForm.GetCurrentProject.FormTitleUpdate(True)
        MainForm.StatusUpdate()
        Me.Close()

    End Sub

    Private Sub btt_cancel_Click(sender As Object, e As EventArgs) Handles btt_cancel.Click
        Me.Close()

    End Sub

End Class
