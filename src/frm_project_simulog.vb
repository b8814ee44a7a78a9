''' <summary>
''' Shows the project's simulation log messages in a list view, filtered by three level checkboxes
''' whose captions carry per-level counts. LogUpdate treats the sum of its stored counts as the
''' number of messages already handled and adds only the rest, so it can be called again as the log
''' grows. LogClear zeroes those counts and empties the list, so the next LogUpdate rebuilds from
''' the first message. Each checkbox change runs both in that order, re-filtering the whole log.
''' Nothing is shown until PrjForm is set.
''' </summary>
Public Class frm_project_simulog

    Public Property PrjForm As frm_project

    ''' <summary>
    ''' The sum of these three counters marks how many log messages the list has already handled.
    ''' </summary>
    Dim i_count As Integer = 0
    Dim w_count As Integer = 0
    Dim e_count As Integer = 0

    Private Sub chk_info_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_info.CheckedChanged
        LogClear() : LogUpdate()
    End Sub

    Private Sub chk_warning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_warning.CheckedChanged
        LogClear() : LogUpdate()
    End Sub

    Private Sub chk_error_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_error.CheckedChanged
        LogClear() : LogUpdate()
    End Sub

    Private Sub btt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt_cancel.Click
        Me.Close()
    End Sub

    Public Sub LogClear()
        i_count = 0
        w_count = 0
        e_count = 0
        lst_log.Items.Clear()
        chk_info.Text = "Info (0)"
        chk_warning.Text = "Warning (0)"
        chk_error.Text = "Error (0)"
    End Sub

    Public Sub LogUpdate()
        If PrjForm Is Nothing Then Exit Sub
        With PrjForm.Project.SimuLog_Messages
            ' Example: 10 messages with stored counts 3+2+1 gives count 4, so indices 6 to 9 are
            ' read; zero or less leaves everything unchanged.
            Dim count As Integer = .Count - (i_count + w_count + e_count)
            If count > 0 Then
                ' The counters are copied from the project's totals rather than incremented, so
                ' the next call's sum follows the project.
                i_count = PrjForm.Project.SimuLog_InfoCount
                w_count = PrjForm.Project.SimuLog_WarningCount
                e_count = PrjForm.Project.SimuLog_ErrorCount
                chk_info.Text = "Info (" & i_count.ToString & ")"
                chk_warning.Text = "Warning (" & w_count.ToString & ")"
                chk_error.Text = "Error (" & e_count.ToString & ")"
                lst_log.BeginUpdate()
                For i As Integer = .Count - count To .Count - 1
                    If ((.Item(i).Level = clsProject.Enum_SimuLog_Level.Info AndAlso chk_info.Checked = True) _
                                        OrElse (.Item(i).Level = clsProject.Enum_SimuLog_Level.Warning AndAlso chk_warning.Checked = True) _
                                        OrElse (.Item(i).Level = clsProject.Enum_SimuLog_Level.Error AndAlso chk_error.Checked = True)) Then
                        Dim li As New ListViewItem(.Item(i).Time.ToString("MM/dd/yyyy HH:mm:ss.fff"))
                        li.SubItems.Add(.Item(i).Level.ToString)
                        li.SubItems.Add(.Item(i).Text)
                        lst_log.Items.Add(li)
                    End If
                Next
                lst_log.EndUpdate()
                ' Scrolls so the newest added row is visible.
                If lst_log.Items.Count > 0 Then lst_log.Items(lst_log.Items.Count - 1).EnsureVisible()
                lst_log.View = View.Details
                lst_log.FullRowSelect = True
                lst_log.GridLines = True
                LogResizeColumns()
            End If
        End With
    End Sub

    Private Sub LogResizeColumns()
        lst_log.BeginUpdate()
        ' Each column ends at the wider of its content fit and its header fit.
        For i As Integer = 0 To lst_log.Columns.Count - 1
            lst_log.AutoResizeColumn(i, System.Windows.Forms.ColumnHeaderAutoResizeStyle.ColumnContent)
            Dim c_width As Integer = lst_log.Columns.Item(i).Width
            lst_log.AutoResizeColumn(i, System.Windows.Forms.ColumnHeaderAutoResizeStyle.HeaderSize)
            Dim h_width As Integer = lst_log.Columns.Item(i).Width
            If c_width > h_width Then lst_log.Columns.Item(i).Width = c_width
        Next
        lst_log.EndUpdate()
    End Sub

End Class
