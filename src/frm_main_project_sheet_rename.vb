''' <summary>
''' Dialog that renames one sheet of the main form's current project, using the owner frm_main taken
''' at Load. Shown lists every sheet as "number - name" and pre-fills the new name with "Unnamed".
''' Confirming trims the entered name, falls back to "Unnamed" when nothing is left, and renames the
''' sheet at the parsed zero-based index. It then refreshes the main form's title and status.
''' </summary>
Public Class frm_main_project_sheet_rename

    Dim MainForm As frm_main

    Private Sub frm_main_project_sheet_rename_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainForm = TryCast(Me.Owner, frm_main)
    End Sub

    Private Sub frm_main_project_sheet_rename_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        cmb_sheets.Items.Clear()
        For i = 0 To MainForm.GetCurrentProject.Project.Sheets.Count() - 1
            cmb_sheets.Items.Add((i + 1).ToString() + " - " + MainForm.GetCurrentProject.Project.Sheets(i).Name)
        Next
        txt_name.Text = "Unnamed"
    End Sub

    Private Sub frm_main_project_sheet_rename_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btt_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_set.Click
        If cmb_sheets.Text = "" Then
            MessageBox.Show("Sheet not selected!", "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Spaces are cleared by the shared helper before the empty check, so a name of only spaces
        ' counts as empty.
        ToolText_ClearSpaces(txt_name)

        If txt_name.Text = "" Then txt_name.Text = "Unnamed"

        ' "2 - Data" yields index 1, the second sheet in the list.
        MainForm.GetCurrentProject.Project.RenameSheet(CInt(cmb_sheets.Text.Substring(0, cmb_sheets.Text.IndexOf(" - "))) - 1, txt_name.Text)
        MainForm.GetCurrentProject.FormTitleUpdate(True)
        MainForm.StatusUpdate()
        ' Closing only after the update means Escape or Cancel leave every sheet name unchanged.
        Me.Close()
    End Sub

    Private Sub btt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_cancel.Click
        Me.Close()
    End Sub

End Class
