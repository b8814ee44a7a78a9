''' <summary>
''' Selected menu items get a blue fill and border, and all item text is black.
''' </summary>
Public Class custom_renderer_tool_obj
    Inherits ToolStripSystemRenderer

    ' Override the OnRenderMenuItemBackground method to change the item appearance.
    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As ToolStripItemRenderEventArgs)
        Dim item = e.Item
        Dim g = e.Graphics

        ' Base is not called, so unselected items get no background from this renderer.
        If item.Selected Then
            ' Change the background color (light blue).
            Using fillBrush As New SolidBrush(Color.FromArgb(192, 220, 243))
                g.FillRectangle(fillBrush, _
                                2, 1, item.Width - 4, item.Height - 2)
            End Using

            ' Add a border to the selected item.
            Using borderPen As New Pen(Color.FromArgb(0, 120, 215))
                g.DrawRectangle(borderPen, _
                                2, 1, item.Width - 4, item.Height - 2)
            End Using
        End If
    End Sub

    ' Override the OnRenderItemText method to change the text color.
    Protected Overrides Sub OnRenderItemText(ByVal e As ToolStripItemTextRenderEventArgs)
        e.TextColor = Color.Black
        MyBase.OnRenderItemText(e)
    End Sub

End Class
