<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main_info_about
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main_info_about))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tab = New System.Windows.Forms.TabControl()
        Me.tab_en = New System.Windows.Forms.TabPage()
        Me.txt_en = New System.Windows.Forms.TextBox()
        Me.tab_it = New System.Windows.Forms.TabPage()
        Me.txt_it = New System.Windows.Forms.TextBox()
        Me.lbl_version = New System.Windows.Forms.Label()
        Me.btt_set = New System.Windows.Forms.Button()
        Me.lbl_test = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab.SuspendLayout()
        Me.tab_en.SuspendLayout()
        Me.tab_it.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 38)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ValleTro"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(208, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Author: Paolo Bianchi"
        '
        'tab
        '
        Me.tab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab.Controls.Add(Me.tab_en)
        Me.tab.Controls.Add(Me.tab_it)
        Me.tab.Location = New System.Drawing.Point(8, 152)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(480, 384)
        Me.tab.TabIndex = 3
        '
        'tab_en
        '
        Me.tab_en.Controls.Add(Me.txt_en)
        Me.tab_en.Location = New System.Drawing.Point(4, 22)
        Me.tab_en.Name = "tab_en"
        Me.tab_en.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_en.Size = New System.Drawing.Size(472, 358)
        Me.tab_en.TabIndex = 0
        Me.tab_en.Text = "English"
        Me.tab_en.UseVisualStyleBackColor = True
        '
        'txt_en
        '
        Me.txt_en.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_en.Location = New System.Drawing.Point(8, 8)
        Me.txt_en.Multiline = True
        Me.txt_en.Name = "txt_en"
        Me.txt_en.ReadOnly = True
        Me.txt_en.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_en.Size = New System.Drawing.Size(456, 344)
        Me.txt_en.TabIndex = 1
        Me.txt_en.Text = resources.GetString("txt_en.Text")
        '
        'tab_it
        '
        Me.tab_it.Controls.Add(Me.txt_it)
        Me.tab_it.Location = New System.Drawing.Point(4, 22)
        Me.tab_it.Name = "tab_it"
        Me.tab_it.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_it.Size = New System.Drawing.Size(472, 358)
        Me.tab_it.TabIndex = 1
        Me.tab_it.Text = "Italiano"
        Me.tab_it.UseVisualStyleBackColor = True
        '
        'txt_it
        '
        Me.txt_it.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_it.Location = New System.Drawing.Point(8, 7)
        Me.txt_it.Multiline = True
        Me.txt_it.Name = "txt_it"
        Me.txt_it.ReadOnly = True
        Me.txt_it.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_it.Size = New System.Drawing.Size(456, 344)
        Me.txt_it.TabIndex = 2
        Me.txt_it.Text = resources.GetString("txt_it.Text")
        '
        'lbl_version
        '
        Me.lbl_version.AutoSize = True
        Me.lbl_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_version.Location = New System.Drawing.Point(208, 72)
        Me.lbl_version.Name = "lbl_version"
        Me.lbl_version.Size = New System.Drawing.Size(88, 16)
        Me.lbl_version.TabIndex = 4
        Me.lbl_version.Text = "Version: ?.?"
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(392, 544)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 5
        Me.btt_set.Text = "     Accept"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'lbl_test
        '
        Me.lbl_test.AutoSize = True
        Me.lbl_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_test.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_test.Location = New System.Drawing.Point(368, 72)
        Me.lbl_test.Name = "lbl_test"
        Me.lbl_test.Size = New System.Drawing.Size(95, 16)
        Me.lbl_test.TabIndex = 6
        Me.lbl_test.Text = "Test Version"
        '
        'frm_main_info_about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 585)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_test)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.lbl_version)
        Me.Controls.Add(Me.tab)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_main_info_about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab.ResumeLayout(False)
        Me.tab_en.ResumeLayout(False)
        Me.tab_en.PerformLayout()
        Me.tab_it.ResumeLayout(False)
        Me.tab_it.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents tab_en As System.Windows.Forms.TabPage
    Friend WithEvents tab_it As System.Windows.Forms.TabPage
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents btt_set As System.Windows.Forms.Button
    Friend WithEvents txt_en As System.Windows.Forms.TextBox
    Friend WithEvents txt_it As System.Windows.Forms.TextBox
    Friend WithEvents lbl_test As System.Windows.Forms.Label
End Class
