<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_project_simulog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_project_simulog))
        Me.btt_cancel = New System.Windows.Forms.Button()
        Me.lst_log = New System.Windows.Forms.ListView()
        Me.cln_time = New System.Windows.Forms.ColumnHeader()
        Me.cln_level = New System.Windows.Forms.ColumnHeader()
        Me.cln_message = New System.Windows.Forms.ColumnHeader()
        Me.chk_info = New System.Windows.Forms.CheckBox()
        Me.chk_warning = New System.Windows.Forms.CheckBox()
        Me.chk_error = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = Global.ValleTro.My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(504, 200)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 5
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
        '
        'lst_log
        '
        Me.lst_log.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lst_log.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cln_time, Me.cln_level, Me.cln_message})
        Me.lst_log.HideSelection = False
        Me.lst_log.Location = New System.Drawing.Point(8, 40)
        Me.lst_log.MultiSelect = False
        Me.lst_log.Name = "lst_log"
        Me.lst_log.Size = New System.Drawing.Size(592, 152)
        Me.lst_log.TabIndex = 4
        Me.lst_log.UseCompatibleStateImageBehavior = False
        Me.lst_log.View = System.Windows.Forms.View.List
        '
        'cln_time
        '
        Me.cln_time.Text = "Time"
        '
        'cln_level
        '
        Me.cln_level.Text = "Level"
        '
        'cln_message
        '
        Me.cln_message.Text = "Message"
        '
        'chk_info
        '
        Me.chk_info.AutoSize = True
        Me.chk_info.Checked = True
        Me.chk_info.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_info.Location = New System.Drawing.Point(48, 16)
        Me.chk_info.Name = "chk_info"
        Me.chk_info.Size = New System.Drawing.Size(59, 17)
        Me.chk_info.TabIndex = 1
        Me.chk_info.Text = "Info (0)"
        Me.chk_info.UseVisualStyleBackColor = True
        '
        'chk_warning
        '
        Me.chk_warning.AutoSize = True
        Me.chk_warning.Checked = True
        Me.chk_warning.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_warning.Location = New System.Drawing.Point(120, 16)
        Me.chk_warning.Name = "chk_warning"
        Me.chk_warning.Size = New System.Drawing.Size(81, 17)
        Me.chk_warning.TabIndex = 2
        Me.chk_warning.Text = "Warning (0)"
        Me.chk_warning.UseVisualStyleBackColor = True
        '
        'chk_error
        '
        Me.chk_error.AutoSize = True
        Me.chk_error.Checked = True
        Me.chk_error.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_error.Location = New System.Drawing.Point(216, 16)
        Me.chk_error.Name = "chk_error"
        Me.chk_error.Size = New System.Drawing.Size(63, 17)
        Me.chk_error.TabIndex = 3
        Me.chk_error.Text = "Error (0)"
        Me.chk_error.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Show:"
        '
        'frm_project_simulog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 241)
        Me.Controls.Add(Me.lst_log)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chk_error)
        Me.Controls.Add(Me.chk_warning)
        Me.Controls.Add(Me.chk_info)
        Me.Controls.Add(Me.btt_cancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_project_simulog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Simulation Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btt_cancel As System.Windows.Forms.Button
    Friend WithEvents lst_log As System.Windows.Forms.ListView
    Friend WithEvents cln_time As System.Windows.Forms.ColumnHeader
    Friend WithEvents cln_level As System.Windows.Forms.ColumnHeader
    Friend WithEvents cln_message As System.Windows.Forms.ColumnHeader
    Friend WithEvents chk_info As System.Windows.Forms.CheckBox
    Friend WithEvents chk_warning As System.Windows.Forms.CheckBox
    Friend WithEvents chk_error As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
