''' <summary>
''' Dialog that removes one sheet from the main form's current project. Load takes the owning
''' frm_main, so the dialog must be shown with that form as its owner before Shown runs. Shown
''' either stops at once when only one sheet is left or lists every sheet as "number - name".
''' Confirming parses the chosen number back into a zero-based index, removes that sheet and
''' refreshes the main form's title and status.
''' </summary>
Public Class frm_main_project_sheet_remove

    Dim MainForm As frm_main

    Private Sub frm_main_project_sheet_remove_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainForm = TryCast(Me.Owner, frm_main)
    End Sub

    Private Sub frm_main_project_sheet_remove_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' A project is never left without sheets: with a single sheet the dialog warns and closes
        ' before any list is built.
        If MainForm.GetCurrentProject.Project.Sheets.Count() = 1 Then
            MessageBox.Show("The only sheet cannot be removed!", "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Exit Sub
        End If

        cmb_sheets.Items.Clear()
        For i = 0 To MainForm.GetCurrentProject.Project.Sheets.Count() - 1
            ' Numbers are shown one-based; btt_set_Click depends on the " - " separator to read
            ' them back.
            cmb_sheets.Items.Add((i + 1).ToString() + " - " + MainForm.GetCurrentProject.Project.Sheets(i).Name)
        Next
    End Sub

    Private Sub frm_main_project_sheet_remove_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btt_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_set.Click
        If cmb_sheets.Text = "" Then
            MessageBox.Show("Sheet not selected!", "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Parses the digits before " - " and subtracts one, e.g. "3 - Intro" gives IndexOf 1,
        ' Substring "3", index 2.
        MainForm.GetCurrentProject.Project.RemoveSheet(CInt(cmb_sheets.Text.Substring(0, cmb_sheets.Text.IndexOf(" - "))) - 1)
        ' Title and status are refreshed only after the removal, so they show the changed project.
        MainForm.GetCurrentProject.FormTitleUpdate(True)
        MainForm.StatusUpdate()
        Me.Close()
    End Sub

    Private Sub btt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_cancel.Click
        Me.Close()
    End Sub

End Class
