<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_obj_properties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_obj_properties))
        Me.tab = New System.Windows.Forms.TabControl
        Me.tab_general = New System.Windows.Forms.TabPage
        Me.txt_general_function = New System.Windows.Forms.TextBox
        Me.txt_general_name = New System.Windows.Forms.TextBox
        Me.lbl_general_function = New System.Windows.Forms.Label
        Me.lbl_general_name = New System.Windows.Forms.Label
        Me.tab_terminal = New System.Windows.Forms.TabPage
        Me.txt_terminal_12 = New System.Windows.Forms.TextBox
        Me.chk_terminal_12 = New System.Windows.Forms.CheckBox
        Me.txt_terminal_11 = New System.Windows.Forms.TextBox
        Me.chk_terminal_11 = New System.Windows.Forms.CheckBox
        Me.txt_terminal_10 = New System.Windows.Forms.TextBox
        Me.chk_terminal_10 = New System.Windows.Forms.CheckBox
        Me.txt_terminal_9 = New System.Windows.Forms.TextBox
        Me.chk_terminal_9 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_terminal_8 = New System.Windows.Forms.TextBox
        Me.txt_terminal_7 = New System.Windows.Forms.TextBox
        Me.chk_terminal_8 = New System.Windows.Forms.CheckBox
        Me.chk_terminal_7 = New System.Windows.Forms.CheckBox
        Me.txt_terminal_6 = New System.Windows.Forms.TextBox
        Me.txt_terminal_5 = New System.Windows.Forms.TextBox
        Me.chk_terminal_6 = New System.Windows.Forms.CheckBox
        Me.chk_terminal_5 = New System.Windows.Forms.CheckBox
        Me.txt_terminal_4 = New System.Windows.Forms.TextBox
        Me.txt_terminal_3 = New System.Windows.Forms.TextBox
        Me.chk_terminal_4 = New System.Windows.Forms.CheckBox
        Me.chk_terminal_3 = New System.Windows.Forms.CheckBox
        Me.txt_terminal_2 = New System.Windows.Forms.TextBox
        Me.txt_terminal_1 = New System.Windows.Forms.TextBox
        Me.chk_terminal_2 = New System.Windows.Forms.CheckBox
        Me.chk_terminal_1 = New System.Windows.Forms.CheckBox
        Me.tab_timing = New System.Windows.Forms.TabPage
        Me.txt_timer1 = New System.Windows.Forms.TextBox
        Me.txt_timer0 = New System.Windows.Forms.TextBox
        Me.lbl_timer1_ms = New System.Windows.Forms.Label
        Me.lbl_timer0_ms = New System.Windows.Forms.Label
        Me.lbl_timer1 = New System.Windows.Forms.Label
        Me.lbl_timer0 = New System.Windows.Forms.Label
        Me.btt_set = New System.Windows.Forms.Button
        Me.btt_cancel = New System.Windows.Forms.Button
        Me.tab.SuspendLayout()
        Me.tab_general.SuspendLayout()
        Me.tab_terminal.SuspendLayout()
        Me.tab_timing.SuspendLayout()
        Me.SuspendLayout()
        '
        'tab
        '
        Me.tab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab.Controls.Add(Me.tab_general)
        Me.tab.Controls.Add(Me.tab_terminal)
        Me.tab.Controls.Add(Me.tab_timing)
        Me.tab.Location = New System.Drawing.Point(8, 8)
        Me.tab.Name = "tab"
        Me.tab.SelectedIndex = 0
        Me.tab.Size = New System.Drawing.Size(323, 353)
        Me.tab.TabIndex = 0
        '
        'tab_general
        '
        Me.tab_general.Controls.Add(Me.txt_general_function)
        Me.tab_general.Controls.Add(Me.txt_general_name)
        Me.tab_general.Controls.Add(Me.lbl_general_function)
        Me.tab_general.Controls.Add(Me.lbl_general_name)
        Me.tab_general.Location = New System.Drawing.Point(4, 22)
        Me.tab_general.Name = "tab_general"
        Me.tab_general.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_general.Size = New System.Drawing.Size(315, 327)
        Me.tab_general.TabIndex = 0
        Me.tab_general.Text = "General"
        Me.tab_general.UseVisualStyleBackColor = True
        '
        'txt_general_function
        '
        Me.txt_general_function.Location = New System.Drawing.Point(64, 40)
        Me.txt_general_function.MaxLength = 32
        Me.txt_general_function.Name = "txt_general_function"
        Me.txt_general_function.Size = New System.Drawing.Size(240, 20)
        Me.txt_general_function.TabIndex = 3
        '
        'txt_general_name
        '
        Me.txt_general_name.Location = New System.Drawing.Point(64, 16)
        Me.txt_general_name.MaxLength = 8
        Me.txt_general_name.Name = "txt_general_name"
        Me.txt_general_name.Size = New System.Drawing.Size(64, 20)
        Me.txt_general_name.TabIndex = 1
        '
        'lbl_general_function
        '
        Me.lbl_general_function.AutoSize = True
        Me.lbl_general_function.Location = New System.Drawing.Point(8, 44)
        Me.lbl_general_function.Name = "lbl_general_function"
        Me.lbl_general_function.Size = New System.Drawing.Size(48, 13)
        Me.lbl_general_function.TabIndex = 2
        Me.lbl_general_function.Text = "Function"
        '
        'lbl_general_name
        '
        Me.lbl_general_name.AutoSize = True
        Me.lbl_general_name.Location = New System.Drawing.Point(8, 20)
        Me.lbl_general_name.Name = "lbl_general_name"
        Me.lbl_general_name.Size = New System.Drawing.Size(35, 13)
        Me.lbl_general_name.TabIndex = 0
        Me.lbl_general_name.Text = "Name"
        '
        'tab_terminal
        '
        Me.tab_terminal.Controls.Add(Me.txt_terminal_12)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_12)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_11)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_11)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_10)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_10)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_9)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_9)
        Me.tab_terminal.Controls.Add(Me.Label4)
        Me.tab_terminal.Controls.Add(Me.Label3)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_8)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_7)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_8)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_7)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_6)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_5)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_6)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_5)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_4)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_3)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_4)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_3)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_2)
        Me.tab_terminal.Controls.Add(Me.txt_terminal_1)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_2)
        Me.tab_terminal.Controls.Add(Me.chk_terminal_1)
        Me.tab_terminal.Location = New System.Drawing.Point(4, 22)
        Me.tab_terminal.Name = "tab_terminal"
        Me.tab_terminal.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_terminal.Size = New System.Drawing.Size(315, 327)
        Me.tab_terminal.TabIndex = 1
        Me.tab_terminal.Text = "Terminals"
        Me.tab_terminal.UseVisualStyleBackColor = True
        '
        'txt_terminal_12
        '
        Me.txt_terminal_12.Location = New System.Drawing.Point(56, 296)
        Me.txt_terminal_12.MaxLength = 5
        Me.txt_terminal_12.Name = "txt_terminal_12"
        Me.txt_terminal_12.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_12.TabIndex = 23
        Me.txt_terminal_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_12
        '
        Me.chk_terminal_12.AutoSize = True
        Me.chk_terminal_12.Location = New System.Drawing.Point(16, 299)
        Me.chk_terminal_12.Name = "chk_terminal_12"
        Me.chk_terminal_12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_12.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_12.TabIndex = 22
        Me.chk_terminal_12.UseVisualStyleBackColor = True
        '
        'txt_terminal_11
        '
        Me.txt_terminal_11.Location = New System.Drawing.Point(56, 272)
        Me.txt_terminal_11.MaxLength = 5
        Me.txt_terminal_11.Name = "txt_terminal_11"
        Me.txt_terminal_11.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_11.TabIndex = 21
        Me.txt_terminal_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_11
        '
        Me.chk_terminal_11.AutoSize = True
        Me.chk_terminal_11.Location = New System.Drawing.Point(16, 275)
        Me.chk_terminal_11.Name = "chk_terminal_11"
        Me.chk_terminal_11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_11.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_11.TabIndex = 20
        Me.chk_terminal_11.UseVisualStyleBackColor = True
        '
        'txt_terminal_10
        '
        Me.txt_terminal_10.Location = New System.Drawing.Point(56, 248)
        Me.txt_terminal_10.MaxLength = 5
        Me.txt_terminal_10.Name = "txt_terminal_10"
        Me.txt_terminal_10.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_10.TabIndex = 19
        Me.txt_terminal_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_10
        '
        Me.chk_terminal_10.AutoSize = True
        Me.chk_terminal_10.Location = New System.Drawing.Point(16, 251)
        Me.chk_terminal_10.Name = "chk_terminal_10"
        Me.chk_terminal_10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_10.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_10.TabIndex = 18
        Me.chk_terminal_10.UseVisualStyleBackColor = True
        '
        'txt_terminal_9
        '
        Me.txt_terminal_9.Location = New System.Drawing.Point(56, 224)
        Me.txt_terminal_9.MaxLength = 5
        Me.txt_terminal_9.Name = "txt_terminal_9"
        Me.txt_terminal_9.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_9.TabIndex = 17
        Me.txt_terminal_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_9
        '
        Me.chk_terminal_9.AutoSize = True
        Me.chk_terminal_9.Location = New System.Drawing.Point(16, 227)
        Me.chk_terminal_9.Name = "chk_terminal_9"
        Me.chk_terminal_9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_9.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_9.TabIndex = 16
        Me.chk_terminal_9.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(72, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Text"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Visible"
        '
        'txt_terminal_8
        '
        Me.txt_terminal_8.Location = New System.Drawing.Point(56, 200)
        Me.txt_terminal_8.MaxLength = 5
        Me.txt_terminal_8.Name = "txt_terminal_8"
        Me.txt_terminal_8.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_8.TabIndex = 15
        Me.txt_terminal_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_terminal_7
        '
        Me.txt_terminal_7.Location = New System.Drawing.Point(56, 176)
        Me.txt_terminal_7.MaxLength = 5
        Me.txt_terminal_7.Name = "txt_terminal_7"
        Me.txt_terminal_7.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_7.TabIndex = 13
        Me.txt_terminal_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_8
        '
        Me.chk_terminal_8.AutoSize = True
        Me.chk_terminal_8.Location = New System.Drawing.Point(16, 203)
        Me.chk_terminal_8.Name = "chk_terminal_8"
        Me.chk_terminal_8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_8.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_8.TabIndex = 14
        Me.chk_terminal_8.UseVisualStyleBackColor = True
        '
        'chk_terminal_7
        '
        Me.chk_terminal_7.AutoSize = True
        Me.chk_terminal_7.Location = New System.Drawing.Point(16, 179)
        Me.chk_terminal_7.Name = "chk_terminal_7"
        Me.chk_terminal_7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_7.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_7.TabIndex = 12
        Me.chk_terminal_7.UseVisualStyleBackColor = True
        '
        'txt_terminal_6
        '
        Me.txt_terminal_6.Location = New System.Drawing.Point(56, 152)
        Me.txt_terminal_6.MaxLength = 5
        Me.txt_terminal_6.Name = "txt_terminal_6"
        Me.txt_terminal_6.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_6.TabIndex = 11
        Me.txt_terminal_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_terminal_5
        '
        Me.txt_terminal_5.Location = New System.Drawing.Point(56, 128)
        Me.txt_terminal_5.MaxLength = 5
        Me.txt_terminal_5.Name = "txt_terminal_5"
        Me.txt_terminal_5.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_5.TabIndex = 9
        Me.txt_terminal_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_6
        '
        Me.chk_terminal_6.AutoSize = True
        Me.chk_terminal_6.Location = New System.Drawing.Point(16, 155)
        Me.chk_terminal_6.Name = "chk_terminal_6"
        Me.chk_terminal_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_6.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_6.TabIndex = 10
        Me.chk_terminal_6.UseVisualStyleBackColor = True
        '
        'chk_terminal_5
        '
        Me.chk_terminal_5.AutoSize = True
        Me.chk_terminal_5.Location = New System.Drawing.Point(16, 131)
        Me.chk_terminal_5.Name = "chk_terminal_5"
        Me.chk_terminal_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_5.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_5.TabIndex = 8
        Me.chk_terminal_5.UseVisualStyleBackColor = True
        '
        'txt_terminal_4
        '
        Me.txt_terminal_4.Location = New System.Drawing.Point(56, 104)
        Me.txt_terminal_4.MaxLength = 5
        Me.txt_terminal_4.Name = "txt_terminal_4"
        Me.txt_terminal_4.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_4.TabIndex = 7
        Me.txt_terminal_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_terminal_3
        '
        Me.txt_terminal_3.Location = New System.Drawing.Point(56, 80)
        Me.txt_terminal_3.MaxLength = 5
        Me.txt_terminal_3.Name = "txt_terminal_3"
        Me.txt_terminal_3.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_3.TabIndex = 5
        Me.txt_terminal_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_4
        '
        Me.chk_terminal_4.AutoSize = True
        Me.chk_terminal_4.Location = New System.Drawing.Point(16, 107)
        Me.chk_terminal_4.Name = "chk_terminal_4"
        Me.chk_terminal_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_4.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_4.TabIndex = 6
        Me.chk_terminal_4.UseVisualStyleBackColor = True
        '
        'chk_terminal_3
        '
        Me.chk_terminal_3.AutoSize = True
        Me.chk_terminal_3.Location = New System.Drawing.Point(16, 83)
        Me.chk_terminal_3.Name = "chk_terminal_3"
        Me.chk_terminal_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_3.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_3.TabIndex = 4
        Me.chk_terminal_3.UseVisualStyleBackColor = True
        '
        'txt_terminal_2
        '
        Me.txt_terminal_2.Location = New System.Drawing.Point(56, 56)
        Me.txt_terminal_2.MaxLength = 5
        Me.txt_terminal_2.Name = "txt_terminal_2"
        Me.txt_terminal_2.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_2.TabIndex = 3
        Me.txt_terminal_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_terminal_1
        '
        Me.txt_terminal_1.Location = New System.Drawing.Point(56, 32)
        Me.txt_terminal_1.MaxLength = 5
        Me.txt_terminal_1.Name = "txt_terminal_1"
        Me.txt_terminal_1.Size = New System.Drawing.Size(64, 20)
        Me.txt_terminal_1.TabIndex = 1
        Me.txt_terminal_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_terminal_2
        '
        Me.chk_terminal_2.AutoSize = True
        Me.chk_terminal_2.Location = New System.Drawing.Point(16, 59)
        Me.chk_terminal_2.Name = "chk_terminal_2"
        Me.chk_terminal_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_2.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_2.TabIndex = 2
        Me.chk_terminal_2.UseVisualStyleBackColor = True
        '
        'chk_terminal_1
        '
        Me.chk_terminal_1.AutoSize = True
        Me.chk_terminal_1.Location = New System.Drawing.Point(16, 35)
        Me.chk_terminal_1.Name = "chk_terminal_1"
        Me.chk_terminal_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chk_terminal_1.Size = New System.Drawing.Size(15, 14)
        Me.chk_terminal_1.TabIndex = 0
        Me.chk_terminal_1.UseVisualStyleBackColor = True
        '
        'tab_timing
        '
        Me.tab_timing.Controls.Add(Me.txt_timer1)
        Me.tab_timing.Controls.Add(Me.txt_timer0)
        Me.tab_timing.Controls.Add(Me.lbl_timer1_ms)
        Me.tab_timing.Controls.Add(Me.lbl_timer0_ms)
        Me.tab_timing.Controls.Add(Me.lbl_timer1)
        Me.tab_timing.Controls.Add(Me.lbl_timer0)
        Me.tab_timing.Location = New System.Drawing.Point(4, 22)
        Me.tab_timing.Name = "tab_timing"
        Me.tab_timing.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_timing.Size = New System.Drawing.Size(315, 327)
        Me.tab_timing.TabIndex = 2
        Me.tab_timing.Text = "Timing"
        Me.tab_timing.UseVisualStyleBackColor = True
        '
        'txt_timer1
        '
        Me.txt_timer1.Location = New System.Drawing.Point(96, 40)
        Me.txt_timer1.MaxLength = 5
        Me.txt_timer1.Name = "txt_timer1"
        Me.txt_timer1.Size = New System.Drawing.Size(64, 20)
        Me.txt_timer1.TabIndex = 4
        Me.txt_timer1.Text = "0"
        Me.txt_timer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_timer0
        '
        Me.txt_timer0.Location = New System.Drawing.Point(96, 16)
        Me.txt_timer0.MaxLength = 5
        Me.txt_timer0.Name = "txt_timer0"
        Me.txt_timer0.Size = New System.Drawing.Size(64, 20)
        Me.txt_timer0.TabIndex = 1
        Me.txt_timer0.Text = "0"
        Me.txt_timer0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_timer1_ms
        '
        Me.lbl_timer1_ms.AutoSize = True
        Me.lbl_timer1_ms.Location = New System.Drawing.Point(168, 44)
        Me.lbl_timer1_ms.Name = "lbl_timer1_ms"
        Me.lbl_timer1_ms.Size = New System.Drawing.Size(20, 13)
        Me.lbl_timer1_ms.TabIndex = 5
        Me.lbl_timer1_ms.Text = "ms"
        '
        'lbl_timer0_ms
        '
        Me.lbl_timer0_ms.AutoSize = True
        Me.lbl_timer0_ms.Location = New System.Drawing.Point(168, 20)
        Me.lbl_timer0_ms.Name = "lbl_timer0_ms"
        Me.lbl_timer0_ms.Size = New System.Drawing.Size(20, 13)
        Me.lbl_timer0_ms.TabIndex = 2
        Me.lbl_timer0_ms.Text = "ms"
        '
        'lbl_timer1
        '
        Me.lbl_timer1.AutoSize = True
        Me.lbl_timer1.Location = New System.Drawing.Point(8, 44)
        Me.lbl_timer1.Name = "lbl_timer1"
        Me.lbl_timer1.Size = New System.Drawing.Size(39, 13)
        Me.lbl_timer1.TabIndex = 3
        Me.lbl_timer1.Text = "Timer1"
        '
        'lbl_timer0
        '
        Me.lbl_timer0.AutoSize = True
        Me.lbl_timer0.Location = New System.Drawing.Point(8, 20)
        Me.lbl_timer0.Name = "lbl_timer0"
        Me.lbl_timer0.Size = New System.Drawing.Size(39, 13)
        Me.lbl_timer0.TabIndex = 0
        Me.lbl_timer0.Text = "Timer0"
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = Global.ValleTro.My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(234, 368)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 2
        Me.btt_set.Text = "      Set"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = Global.ValleTro.My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(130, 368)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 1
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
        '
        'frm_obj_properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 409)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.btt_cancel)
        Me.Controls.Add(Me.tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_obj_properties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Object properties"
        Me.tab.ResumeLayout(False)
        Me.tab_general.ResumeLayout(False)
        Me.tab_general.PerformLayout()
        Me.tab_terminal.ResumeLayout(False)
        Me.tab_terminal.PerformLayout()
        Me.tab_timing.ResumeLayout(False)
        Me.tab_timing.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tab As System.Windows.Forms.TabControl
    Friend WithEvents tab_general As System.Windows.Forms.TabPage
    Friend WithEvents txt_general_function As System.Windows.Forms.TextBox
    Friend WithEvents txt_general_name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_general_function As System.Windows.Forms.Label
    Friend WithEvents lbl_general_name As System.Windows.Forms.Label
    Friend WithEvents tab_terminal As System.Windows.Forms.TabPage
    Friend WithEvents txt_terminal_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_terminal_7 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_terminal_7 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_terminal_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_terminal_5 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_terminal_5 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_terminal_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_terminal_3 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_terminal_3 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_terminal_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_terminal_1 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_terminal_1 As System.Windows.Forms.CheckBox
    Friend WithEvents tab_timing As System.Windows.Forms.TabPage
    Friend WithEvents txt_timer1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_timer0 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_timer1_ms As System.Windows.Forms.Label
    Friend WithEvents lbl_timer0_ms As System.Windows.Forms.Label
    Friend WithEvents lbl_timer1 As System.Windows.Forms.Label
    Friend WithEvents lbl_timer0 As System.Windows.Forms.Label
    Friend WithEvents btt_set As System.Windows.Forms.Button
    Friend WithEvents btt_cancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_terminal_9 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_9 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_terminal_10 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_10 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_terminal_12 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_12 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_terminal_11 As System.Windows.Forms.TextBox
    Friend WithEvents chk_terminal_11 As System.Windows.Forms.CheckBox
End Class
