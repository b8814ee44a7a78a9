''' <summary>
''' An about window that shows the assembly's major.minor version, such as "Version: 1.4", once
''' displayed, and closes itself when btt_set is clicked.
''' </summary>
Public Class frm_main_info_about
    Private Sub frm_main_info_about_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lbl_version.Text = "Version: " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString
    End Sub

    Private Sub btt_set_Click(sender As Object, e As EventArgs) Handles btt_set.Click
        Me.Close()
    End Sub
End Class
