<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main_project_sheet_remove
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main_project_sheet_remove))
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmb_sheets = New System.Windows.Forms.ComboBox
        Me.btt_set = New System.Windows.Forms.Button
        Me.btt_cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(8, 20)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(38, 13)
        Label4.TabIndex = 0
        Label4.Text = "Sheet:"
        '
        'cmb_sheets
        '
        Me.cmb_sheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sheets.FormattingEnabled = True
        Me.cmb_sheets.Location = New System.Drawing.Point(48, 16)
        Me.cmb_sheets.Name = "cmb_sheets"
        Me.cmb_sheets.Size = New System.Drawing.Size(232, 21)
        Me.cmb_sheets.TabIndex = 1
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(184, 56)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 3
        Me.btt_set.Text = "      Set"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(80, 56)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 2
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
        '
        'frm_main_project_sheet_remove
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 97)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.btt_cancel)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.cmb_sheets)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_main_project_sheet_remove"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remove sheet"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmb_sheets As System.Windows.Forms.ComboBox
    Friend WithEvents btt_set As System.Windows.Forms.Button
    Friend WithEvents btt_cancel As System.Windows.Forms.Button
End Class
