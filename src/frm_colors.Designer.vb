<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_colors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_colors))
        Me.pic_base = New System.Windows.Forms.PictureBox()
        Me.btt_none_base = New System.Windows.Forms.Button()
        Me.lbl_color_base = New System.Windows.Forms.Label()
        Me.btt_cancel = New System.Windows.Forms.Button()
        Me.btt_set = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pic_fill = New System.Windows.Forms.PictureBox()
        Me.lbl_color_fill = New System.Windows.Forms.Label()
        Me.btt_none_fill = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.pic_base, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pic_fill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pic_base
        '
        Me.pic_base.Image = CType(resources.GetObject("pic_base.Image"), System.Drawing.Image)
        Me.pic_base.Location = New System.Drawing.Point(8, 24)
        Me.pic_base.Name = "pic_base"
        Me.pic_base.Size = New System.Drawing.Size(200, 208)
        Me.pic_base.TabIndex = 0
        Me.pic_base.TabStop = False
        '
        'btt_none_base
        '
        Me.btt_none_base.Location = New System.Drawing.Point(144, 240)
        Me.btt_none_base.Name = "btt_none_base"
        Me.btt_none_base.Size = New System.Drawing.Size(56, 32)
        Me.btt_none_base.TabIndex = 1
        Me.btt_none_base.Text = "None"
        Me.btt_none_base.UseVisualStyleBackColor = True
        '
        'lbl_color_base
        '
        Me.lbl_color_base.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_color_base.Location = New System.Drawing.Point(16, 240)
        Me.lbl_color_base.Name = "lbl_color_base"
        Me.lbl_color_base.Size = New System.Drawing.Size(120, 32)
        Me.lbl_color_base.TabIndex = 0
        Me.lbl_color_base.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(248, 304)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 2
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(352, 304)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 3
        Me.btt_set.Text = "      Set"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pic_fill)
        Me.GroupBox1.Controls.Add(Me.lbl_color_fill)
        Me.GroupBox1.Controls.Add(Me.btt_none_fill)
        Me.GroupBox1.Location = New System.Drawing.Point(232, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 288)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fill Color"
        '
        'pic_fill
        '
        Me.pic_fill.Image = CType(resources.GetObject("pic_fill.Image"), System.Drawing.Image)
        Me.pic_fill.Location = New System.Drawing.Point(8, 24)
        Me.pic_fill.Name = "pic_fill"
        Me.pic_fill.Size = New System.Drawing.Size(200, 208)
        Me.pic_fill.TabIndex = 2
        Me.pic_fill.TabStop = False
        '
        'lbl_color_fill
        '
        Me.lbl_color_fill.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_color_fill.Location = New System.Drawing.Point(16, 240)
        Me.lbl_color_fill.Name = "lbl_color_fill"
        Me.lbl_color_fill.Size = New System.Drawing.Size(120, 32)
        Me.lbl_color_fill.TabIndex = 0
        Me.lbl_color_fill.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btt_none_fill
        '
        Me.btt_none_fill.Location = New System.Drawing.Point(144, 240)
        Me.btt_none_fill.Name = "btt_none_fill"
        Me.btt_none_fill.Size = New System.Drawing.Size(56, 32)
        Me.btt_none_fill.TabIndex = 1
        Me.btt_none_fill.Text = "None"
        Me.btt_none_fill.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pic_base)
        Me.GroupBox2.Controls.Add(Me.lbl_color_base)
        Me.GroupBox2.Controls.Add(Me.btt_none_base)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 288)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Border Color"
        '
        'frm_colors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 345)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.btt_cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_colors"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color picker"
        CType(Me.pic_base, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.pic_fill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pic_base As PictureBox
    Friend WithEvents btt_none_base As Button
    Friend WithEvents lbl_color_base As Label
    Friend WithEvents btt_cancel As Button
    Friend WithEvents btt_set As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents pic_fill As PictureBox
    Friend WithEvents lbl_color_fill As Label
    Friend WithEvents btt_none_fill As Button
End Class
