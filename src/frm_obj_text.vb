''' <summary>
''' A modal dialog that takes one line of text and either creates a new text drawing or changes the
''' text of the selected object, depending on Editing, which the caller sets along with PrjForm
''' before showing it. On Shown the box is either cleared or filled from the selected object's first
''' DrawInfo. Set rejects empty text; Escape and Cancel close without a result.
''' </summary>
Public Class frm_obj_text
    Public Property PrjForm As frm_project
    ''' <summary>
    ''' When True, SelectedSingleObject must have a DrawInfo(0) with a GL_Text.
    ''' </summary>
    Public Property Editing As Boolean = False

    Private Sub frm_obj_text_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Not Editing Then
            txt_text.Text = ""
        Else
            txt_text.Text = PrjForm.Project.SelectedSingleObject.DrawInfo(0).GL_Text.Text
        End If

    End Sub

    Private Sub frm_obj_text_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btt_set_Click(sender As Object, e As EventArgs) Handles btt_set.Click
        Call ToolText_ClearSpaces(txt_text)

        ' The check sees the text as ToolText_ClearSpaces leaves it.
        If txt_text.Text <> "" Then
            If Not Editing Then
                With PrjForm.Project.NewObject.DrawInfo
                    Dim MyDrawInfo As New clsDrawInfo
                    MyDrawInfo.State = Enum_DrawInfoState.Always
                    MyDrawInfo.Primitive = Enum_DrawInfoPrimitive.Text
                    MyDrawInfo.XYWHR = New List(Of clsDrawInfoXYWHR)
                    ' Only X1 and Y1 are set, from the current mouse position in GL millimetres.
                    MyDrawInfo.XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = PrjForm.Project.MouseInfo_Move.C_GLmm.X, .Y1 = PrjForm.Project.MouseInfo_Move.C_GLmm.Y})
                    MyDrawInfo.StyleColor = PrjForm.Project.StyleColor
                    MyDrawInfo.StyleText = PrjForm.Project.StyleText
                    MyDrawInfo.GL_Text = New clsGLText(txt_text.Text, MyDrawInfo.StyleColor, MyDrawInfo.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
                    .Add(MyDrawInfo)
                End With
            Else
                PrjForm.Project.SelectedSingleObject.DrawInfo(0).GL_Text.Text = txt_text.Text
                ' The texture is rebuilt from the object's own stored styles, not the project's
                ' current ones.
                PrjForm.Project.SelectedSingleObject.DrawInfo(0).GL_Text.ReLoadTexture(PrjForm.Project.SelectedSingleObject.DrawInfo(0).StyleColor, PrjForm.Project.SelectedSingleObject.DrawInfo(0).StyleText)
                PrjForm.FormTitleUpdate(True)
            End If

            ' On a modal form this closes it with OK; empty text keeps the dialog open.
            Me.DialogResult = DialogResult.OK

        Else
            MessageBox.Show("Text cannot be empty.", "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If
    End Sub

    Private Sub btt_cancel_Click(sender As Object, e As EventArgs) Handles btt_cancel.Click
        Me.Close()
    End Sub
End Class
