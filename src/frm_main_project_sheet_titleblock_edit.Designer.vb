<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_main_project_sheet_titleblock_edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main_project_sheet_titleblock_edit))
        Me.btt_set = New System.Windows.Forms.Button
        Me.btt_cancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_title = New System.Windows.Forms.TextBox
        Me.cmb_sheets = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_organization = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_client = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_author = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_date = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_drawingno = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_rev = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_sheet = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btt_set
        '
        Me.btt_set.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_set.Image = Global.ValleTro.My.Resources.Resources.btt_set
        Me.btt_set.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_set.Location = New System.Drawing.Point(536, 184)
        Me.btt_set.Name = "btt_set"
        Me.btt_set.Size = New System.Drawing.Size(96, 32)
        Me.btt_set.TabIndex = 19
        Me.btt_set.Text = "      Set"
        Me.btt_set.UseVisualStyleBackColor = True
        '
        'btt_cancel
        '
        Me.btt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btt_cancel.Image = Global.ValleTro.My.Resources.Resources.btt_cancel
        Me.btt_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btt_cancel.Location = New System.Drawing.Point(432, 184)
        Me.btt_cancel.Name = "btt_cancel"
        Me.btt_cancel.Size = New System.Drawing.Size(96, 32)
        Me.btt_cancel.TabIndex = 18
        Me.btt_cancel.Text = "      Cancel"
        Me.btt_cancel.UseVisualStyleBackColor = True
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
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Title"
        '
        'txt_title
        '
        Me.txt_title.Location = New System.Drawing.Point(8, 72)
        Me.txt_title.MaxLength = 256
        Me.txt_title.Name = "txt_title"
        Me.txt_title.Size = New System.Drawing.Size(624, 20)
        Me.txt_title.TabIndex = 3
        '
        'cmb_sheets
        '
        Me.cmb_sheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sheets.FormattingEnabled = True
        Me.cmb_sheets.Location = New System.Drawing.Point(88, 16)
        Me.cmb_sheets.Name = "cmb_sheets"
        Me.cmb_sheets.Size = New System.Drawing.Size(208, 21)
        Me.cmb_sheets.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Organization"
        '
        'txt_organization
        '
        Me.txt_organization.Location = New System.Drawing.Point(8, 112)
        Me.txt_organization.MaxLength = 256
        Me.txt_organization.Name = "txt_organization"
        Me.txt_organization.Size = New System.Drawing.Size(312, 20)
        Me.txt_organization.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(320, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Client"
        '
        'txt_client
        '
        Me.txt_client.Location = New System.Drawing.Point(320, 112)
        Me.txt_client.MaxLength = 256
        Me.txt_client.Name = "txt_client"
        Me.txt_client.Size = New System.Drawing.Size(312, 20)
        Me.txt_client.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Author"
        '
        'txt_author
        '
        Me.txt_author.Location = New System.Drawing.Point(8, 152)
        Me.txt_author.MaxLength = 256
        Me.txt_author.Name = "txt_author"
        Me.txt_author.Size = New System.Drawing.Size(208, 20)
        Me.txt_author.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(216, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Date"
        '
        'txt_date
        '
        Me.txt_date.Location = New System.Drawing.Point(216, 152)
        Me.txt_date.MaxLength = 256
        Me.txt_date.Name = "txt_date"
        Me.txt_date.Size = New System.Drawing.Size(104, 20)
        Me.txt_date.TabIndex = 11
        Me.txt_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(320, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Drawing No."
        '
        'txt_drawingno
        '
        Me.txt_drawingno.Location = New System.Drawing.Point(320, 152)
        Me.txt_drawingno.MaxLength = 256
        Me.txt_drawingno.Name = "txt_drawingno"
        Me.txt_drawingno.Size = New System.Drawing.Size(104, 20)
        Me.txt_drawingno.TabIndex = 13
        Me.txt_drawingno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(424, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Rev."
        '
        'txt_rev
        '
        Me.txt_rev.Location = New System.Drawing.Point(424, 152)
        Me.txt_rev.MaxLength = 256
        Me.txt_rev.Name = "txt_rev"
        Me.txt_rev.Size = New System.Drawing.Size(104, 20)
        Me.txt_rev.TabIndex = 15
        Me.txt_rev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(528, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Sheet"
        '
        'txt_sheet
        '
        Me.txt_sheet.Location = New System.Drawing.Point(528, 152)
        Me.txt_sheet.MaxLength = 256
        Me.txt_sheet.Name = "txt_sheet"
        Me.txt_sheet.Size = New System.Drawing.Size(104, 20)
        Me.txt_sheet.TabIndex = 17
        Me.txt_sheet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_main_project_sheet_titleblock_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 225)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_sheet)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_rev)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_drawingno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_date)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_author)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_client)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_organization)
        Me.Controls.Add(Me.btt_set)
        Me.Controls.Add(Me.btt_cancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_title)
        Me.Controls.Add(Me.cmb_sheets)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_main_project_sheet_titleblock_edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit title block"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btt_set As System.Windows.Forms.Button
    Friend WithEvents btt_cancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_title As System.Windows.Forms.TextBox
    Friend WithEvents cmb_sheets As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_organization As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_client As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_author As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_date As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_drawingno As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_rev As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_sheet As System.Windows.Forms.TextBox
End Class
