<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main_project_sheet_rename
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main_project_sheet_rename))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_name = New System.Windows.Forms.TextBox
        Me.cmb_sheets = New System.Windows.Forms.ComboBox
        Me.btt_cancel = New System.Windows.Forms.Button
        Me.btt_set = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sheet:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "New name:"
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(72, 40)
        Me.txt_name.MaxLength = 256
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(208, 20)
        Me.txt_name.TabIndex = 3
        Me.txt_name.Text = "Unnamed"
        '
        'cmb_sheets
        '
        Me.cmb_sheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sheets.FormattingEnabled = True
        Me.cmb_sheets.Location = New System.Drawing.Point(72, 16)
        Me.cmb_sheets.Name = "cmb_sheets"
        Me.cmb_sheets.Size = New System.Drawing.Size(208, 21)
        Me.cmb_sheets.TabIndex = 1
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(80, 72)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 4
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(184, 72)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 5
        Me.btt_set.Text = "      Set"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'frm_main_project_sheet_rename
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 113)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.btt_cancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.cmb_sheets)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_main_project_sheet_rename"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rename sheet"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_name As System.Windows.Forms.TextBox
    Friend WithEvents cmb_sheets As System.Windows.Forms.ComboBox
    Friend WithEvents btt_cancel As System.Windows.Forms.Button
    Friend WithEvents btt_set As System.Windows.Forms.Button
End Class
