<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main_project_new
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main_project_new))
        Me.btt_set = New System.Windows.Forms.Button()
        Me.btt_cancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.opt_a4portleft = New System.Windows.Forms.RadioButton()
        Me.opt_a4landtop = New System.Windows.Forms.RadioButton()
        Me.opt_a3landleft = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = Global.ValleTro.My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(184, 112)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 7
        Me.btt_set.Text = "      Set"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = Global.ValleTro.My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(80, 112)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 6
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Sheet format:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Sheet name:"
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(80, 16)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(200, 20)
        Me.txt_name.TabIndex = 1
        Me.txt_name.Text = "Unnamed"
        '
        'opt_a4portleft
        '
        Me.opt_a4portleft.AutoSize = True
        Me.opt_a4portleft.Location = New System.Drawing.Point(80, 48)
        Me.opt_a4portleft.Name = "opt_a4portleft"
        Me.opt_a4portleft.Size = New System.Drawing.Size(141, 17)
        Me.opt_a4portleft.TabIndex = 3
        Me.opt_a4portleft.Text = "A4 - Portrait - Binding left"
        Me.opt_a4portleft.UseVisualStyleBackColor = True
        '
        'opt_a4landtop
        '
        Me.opt_a4landtop.AutoSize = True
        Me.opt_a4landtop.Checked = True
        Me.opt_a4landtop.Location = New System.Drawing.Point(80, 64)
        Me.opt_a4landtop.Name = "opt_a4landtop"
        Me.opt_a4landtop.Size = New System.Drawing.Size(162, 17)
        Me.opt_a4landtop.TabIndex = 4
        Me.opt_a4landtop.TabStop = True
        Me.opt_a4landtop.Text = "A4 - Landscape - Binding top"
        Me.opt_a4landtop.UseVisualStyleBackColor = True
        '
        'opt_a3landleft
        '
        Me.opt_a3landleft.AutoSize = True
        Me.opt_a3landleft.Location = New System.Drawing.Point(80, 80)
        Me.opt_a3landleft.Name = "opt_a3landleft"
        Me.opt_a3landleft.Size = New System.Drawing.Size(161, 17)
        Me.opt_a3landleft.TabIndex = 5
        Me.opt_a3landleft.Text = "A3 - Landscape - Binding left"
        Me.opt_a3landleft.UseVisualStyleBackColor = True
        '
        'frm_main_project_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 153)
        Me.Controls.Add(Me.opt_a3landleft)
        Me.Controls.Add(Me.opt_a4landtop)
        Me.Controls.Add(Me.opt_a4portleft)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.btt_cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_main_project_new"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New project"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btt_set As Button
    Friend WithEvents btt_cancel As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_name As TextBox
    Friend WithEvents opt_a4portleft As RadioButton
    Friend WithEvents opt_a4landtop As RadioButton
    Friend WithEvents opt_a3landleft As RadioButton
End Class
