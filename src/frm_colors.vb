''' <summary>
''' Dialog for choosing the base and fill colours of two toolbar buttons that the caller hands in
''' through tsb_base and tsb_fill. Two preview labels hold the pending choices, and a colour with
''' alpha 0 is shown as "None". Set copies both choices back to the buttons, while Cancel or Escape
''' closes without changing them.
''' </summary>
Public Class frm_colors

    'Public vars
    Public tsb_base As ToolStripButton
    ''' <summary>
    ''' Both buttons must be assigned before the form is shown, because the Shown handler reads
    ''' their colours.
    ''' </summary>
    Public tsb_fill As ToolStripButton

    Private Sub frm_colors_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        lbl_color_base.Text = ""
        lbl_color_base.BackColor = tsb_base.BackColor
        ' Alpha 0 means transparent, which the dialog labels "None".
        If lbl_color_base.BackColor.A = 0 Then lbl_color_base.Text = "None"

        lbl_color_fill.Text = ""
        lbl_color_fill.BackColor = tsb_fill.BackColor
        If lbl_color_fill.BackColor.A = 0 Then lbl_color_fill.Text = "None"

    End Sub

    Private Sub frm_colors_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' Escape closes the dialog without applying anything, the same as Cancel.
        If e.KeyCode = Keys.Escape Then Me.Close()

    End Sub

    Private Sub pic_base_MouseClick(sender As Object, e As MouseEventArgs) Handles pic_base.MouseClick

        lbl_color_base.Text = ""
        ' The click position is used directly as the bitmap pixel coordinate, so a transparent
        ' pixel in the palette image also results in "None".
        lbl_color_base.BackColor = DirectCast(pic_base.Image, Bitmap).GetPixel(e.X, e.Y)
        If lbl_color_base.BackColor.A = 0 Then lbl_color_base.Text = "None"

    End Sub

    Private Sub pic_fill_MouseClick(sender As Object, e As MouseEventArgs) Handles pic_fill.MouseClick

        lbl_color_fill.Text = ""
        lbl_color_fill.BackColor = DirectCast(pic_fill.Image, Bitmap).GetPixel(e.X, e.Y)
        If lbl_color_fill.BackColor.A = 0 Then lbl_color_fill.Text = "None"

    End Sub

    Private Sub btt_none_base_Click(sender As Object, e As EventArgs) Handles btt_none_base.Click

        lbl_color_base.Text = "None"
        ' Fully transparent black is the value the rest of the form treats as "None".
        lbl_color_base.BackColor = Color.FromArgb(0, 0, 0, 0)

    End Sub

    Private Sub btt_none_fill_Click(sender As Object, e As EventArgs) Handles btt_none_fill.Click

        lbl_color_fill.Text = "None"
        lbl_color_fill.BackColor = Color.FromArgb(0, 0, 0, 0)

    End Sub

    Private Sub btt_set_Click(sender As Object, e As EventArgs) Handles btt_set.Click

        tsb_base.BackColor = lbl_color_base.BackColor
        ' A transparent choice shows the transparency icon on the button. Any other choice clears
        ' the image so the button's BackColor is visible.
        If lbl_color_base.BackColor.A = 0 Then tsb_base.Image = My.Resources.tool_stylecolor_transparent Else tsb_base.Image = Nothing

        tsb_fill.BackColor = lbl_color_fill.BackColor
        If lbl_color_fill.BackColor.A = 0 Then tsb_fill.Image = My.Resources.tool_stylecolor_transparent Else tsb_fill.Image = Nothing

        Me.Close()

    End Sub

    Private Sub btt_cancel_Click(sender As Object, e As EventArgs) Handles btt_cancel.Click

        Me.Close()

    End Sub

End Class
