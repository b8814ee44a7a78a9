<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_project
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_project))
        Me.glc = New OpenTK.GLControl()
        Me.SuspendLayout()
        '
        'glc
        '
        Me.glc.BackColor = System.Drawing.Color.Black
        Me.glc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.glc.Location = New System.Drawing.Point(0, 0)
        Me.glc.Name = "glc"
        Me.glc.Size = New System.Drawing.Size(793, 449)
        Me.glc.TabIndex = 0
        Me.glc.VSync = False
        '
        'frm_project
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 449)
        Me.Controls.Add(Me.glc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frm_project"
        Me.Text = "Project"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents glc As OpenTK.GLControl
End Class
