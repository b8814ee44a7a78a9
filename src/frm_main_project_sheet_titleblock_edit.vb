''' <summary>
''' Edits the title block fields of each sheet in the owner form's current project. Shown lists the
''' sheets, and each change of selection saves the text boxes into the previously shown sheet before
''' loading the new one, with sheet_index tracking which sheet the boxes hold. Set saves the shown
''' sheet, reloads the title blocks and updates the form title; Cancel and Escape call
''' TitleBlock_Restore instead.
''' </summary>
Public Class frm_main_project_sheet_titleblock_edit

    Private MainForm As frm_main
    ''' <summary>
    ''' Stays -1 until the first sheet is loaded, so the first selection change has nothing to save.
    ''' </summary>
    Private sheet_index As Integer = -1

    Private Sub frm_main_project_sheet_titleblock_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MainForm = TryCast(Me.Owner, frm_main)

    End Sub

    Private Sub frm_main_project_sheet_titleblock_edit_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        cmb_sheets.Items.Clear()
        For i As Integer = 0 To MainForm.GetCurrentProject.Project.Sheets.Count - 1
            cmb_sheets.Items.Add((i + 1).ToString & " - " & MainForm.GetCurrentProject.Project.Sheets(i).Name)
        Next
        ' Throws if the project has no sheets, since Items(0) is then out of range.
        cmb_sheets.Text = CStr(cmb_sheets.Items(0))

    End Sub

    Private Sub frm_main_project_sheet_titleblock_edit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then

            MainForm.GetCurrentProject.Project.TitleBlock_Restore()
            Me.Close()

        End If

    End Sub

    Private Sub cmb_sheets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_sheets.SelectedIndexChanged

        Dim new_index As Integer

        If Not sheet_index = -1 Then
            MainForm.GetCurrentProject.Project.Sheets(sheet_index).TitleBlock.SetValues(txt_title.Text, txt_organization.Text, txt_client.Text, txt_author.Text, txt_date.Text, txt_drawingno.Text, txt_rev.Text, txt_sheet.Text)
        End If

        ' Reads the number before the first " - ", so "3 - Plan A - B" gives index 2.
        new_index = CInt(cmb_sheets.Text.Substring(0, cmb_sheets.Text.IndexOf(" - "))) - 1

        With MainForm.GetCurrentProject.Project.Sheets(new_index).TitleBlock

            txt_title.Text = .Title
            txt_organization.Text = .Organization
            txt_client.Text = .Client
            txt_author.Text = .Author
            txt_date.Text = .Date
            txt_drawingno.Text = .DrawingNo
            txt_rev.Text = .Rev
            txt_sheet.Text = .Sheet

        End With

        sheet_index = new_index

    End Sub

    Private Sub btt_set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_set.Click

        ' Earlier sheets were already saved on switching; this stores the sheet still shown.
        MainForm.GetCurrentProject.Project.Sheets(sheet_index).TitleBlock.SetValues(txt_title.Text, txt_organization.Text, txt_client.Text, txt_author.Text, txt_date.Text, txt_drawingno.Text, txt_rev.Text, txt_sheet.Text)
        MainForm.GetCurrentProject.Project.TitleBlock_ReloadGL()

        MainForm.GetCurrentProject.FormTitleUpdate(True)

        Me.Close()

    End Sub

    Private Sub btt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_cancel.Click

        ' Edits already written into sheets during switching are undone only through this restore.
        MainForm.GetCurrentProject.Project.TitleBlock_Restore()
        Me.Close()

    End Sub

End Class
