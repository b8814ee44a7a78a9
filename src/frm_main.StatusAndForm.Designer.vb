Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.tool_obj2d_mounting_dinraild_access_rail3.Name = "tool_obj2d_mounting_dinraild_access_rail3"
        Me.tool_obj2d_mounting_dinraild_access_rail3.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_dinraild_access_rail3.Text = "DIN Rail (3×)"
        '
        'tool_obj2d_mounting_dinraild_access_neutrallink
        '
        Me.tool_obj2d_mounting_dinraild_access_neutrallink.Image = My.Resources.Resources.tool_obj_mounting_din1pass
        Me.tool_obj2d_mounting_dinraild_access_neutrallink.Name = "tool_obj2d_mounting_dinraild_access_neutrallink"
        Me.tool_obj2d_mounting_dinraild_access_neutrallink.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_dinraild_access_neutrallink.Text = "Neutral Link"
        '
        'tool_obj2d_mounting_paneld
        '
        Me.tool_obj2d_mounting_paneld.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_paneld_pushbtt, Me.tool_obj2d_mounting_paneld_signaling})
        Me.tool_obj2d_mounting_paneld.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_paneld.Name = "tool_obj2d_mounting_paneld"
        Me.tool_obj2d_mounting_paneld.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_paneld.Text = "Panel Devices"
        '
        'tool_obj2d_mounting_paneld_pushbtt
        '
        Me.tool_obj2d_mounting_paneld_pushbtt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_paneld_pushbred, Me.tool_obj2d_mounting_paneld_pushbyellow, Me.tool_obj2d_mounting_paneld_pushbgreen, Me.tool_obj2d_mounting_paneld_pushbblue, Me.tool_obj2d_mounting_paneld_pushbwhite, Me.tool_obj2d_mounting_paneld_pushbgrey, Me.tool_obj2d_mounting_paneld_pushbblack, Me.ToolStripMenuItem31, Me.tool_obj2d_mounting_paneld_pushbemergency})
        Me.tool_obj2d_mounting_paneld_pushbtt.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_paneld_pushbtt.Name = "tool_obj2d_mounting_paneld_pushbtt"
        Me.tool_obj2d_mounting_paneld_pushbtt.Size = New System.Drawing.Size(144, 22)
        Me.tool_obj2d_mounting_paneld_pushbtt.Text = "Push Buttons"
        '
        'tool_obj2d_mounting_paneld_pushbred
        '
        Me.tool_obj2d_mounting_paneld_pushbred.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbred.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbred.Name = "tool_obj2d_mounting_paneld_pushbred"
        Me.tool_obj2d_mounting_paneld_pushbred.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbred.Text = "Red Push Button"
        '
        'tool_obj2d_mounting_paneld_pushbyellow
        '
        Me.tool_obj2d_mounting_paneld_pushbyellow.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbyellow.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbyellow.Name = "tool_obj2d_mounting_paneld_pushbyellow"
        Me.tool_obj2d_mounting_paneld_pushbyellow.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbyellow.Text = "Yellow Push Button"
        '
        'tool_obj2d_mounting_paneld_pushbgreen
        '
        Me.tool_obj2d_mounting_paneld_pushbgreen.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbgreen.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbgreen.Name = "tool_obj2d_mounting_paneld_pushbgreen"
        Me.tool_obj2d_mounting_paneld_pushbgreen.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbgreen.Text = "Green Push Button"
        '
        'tool_obj2d_mounting_paneld_pushbblue
        '
        Me.tool_obj2d_mounting_paneld_pushbblue.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbblue.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbblue.Name = "tool_obj2d_mounting_paneld_pushbblue"
        Me.tool_obj2d_mounting_paneld_pushbblue.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbblue.Text = "Blue Push Button"
        '
        'tool_obj2d_mounting_paneld_pushbwhite
        '
        Me.tool_obj2d_mounting_paneld_pushbwhite.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbwhite.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbwhite.Name = "tool_obj2d_mounting_paneld_pushbwhite"
        Me.tool_obj2d_mounting_paneld_pushbwhite.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbwhite.Text = "White Push Button"
        '
        'tool_obj2d_mounting_paneld_pushbgrey
        '
        Me.tool_obj2d_mounting_paneld_pushbgrey.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbgrey.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbgrey.Name = "tool_obj2d_mounting_paneld_pushbgrey"
        Me.tool_obj2d_mounting_paneld_pushbgrey.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbgrey.Text = "Grey Push Button"
        '
        'tool_obj2d_mounting_paneld_pushbblack
        '
        Me.tool_obj2d_mounting_paneld_pushbblack.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_pushbblack.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_pushbblack.Name = "tool_obj2d_mounting_paneld_pushbblack"
        Me.tool_obj2d_mounting_paneld_pushbblack.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbblack.Text = "Black Push Button"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(290, 6)
        '
        'tool_obj2d_mounting_paneld_pushbemergency
        '
        Me.tool_obj2d_mounting_paneld_pushbemergency.Image = My.Resources.Resources.tool_obj_mounting_paneld_emergency
        Me.tool_obj2d_mounting_paneld_pushbemergency.Name = "tool_obj2d_mounting_paneld_pushbemergency"
        Me.tool_obj2d_mounting_paneld_pushbemergency.Size = New System.Drawing.Size(293, 22)
        Me.tool_obj2d_mounting_paneld_pushbemergency.Text = "Mushroom Head Twist Latch Push Button"
        '
        'tool_obj2d_mounting_paneld_signaling
        '
        Me.tool_obj2d_mounting_paneld_signaling.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_paneld_lampred, Me.tool_obj2d_mounting_paneld_lampyellow, Me.tool_obj2d_mounting_paneld_lampgreen, Me.tool_obj2d_mounting_paneld_lampblue, Me.tool_obj2d_mounting_paneld_lampwhite})
        Me.tool_obj2d_mounting_paneld_signaling.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_paneld_signaling.Name = "tool_obj2d_mounting_paneld_signaling"
        Me.tool_obj2d_mounting_paneld_signaling.Size = New System.Drawing.Size(144, 22)
        Me.tool_obj2d_mounting_paneld_signaling.Text = "Signaling"
        '
        'tool_obj2d_mounting_paneld_lampred
        '
        Me.tool_obj2d_mounting_paneld_lampred.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_lampred.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_lampred.Name = "tool_obj2d_mounting_paneld_lampred"
        Me.tool_obj2d_mounting_paneld_lampred.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_paneld_lampred.Text = "Red Lamp"
        '
        'tool_obj2d_mounting_paneld_lampyellow
        '
        Me.tool_obj2d_mounting_paneld_lampyellow.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_lampyellow.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_lampyellow.Name = "tool_obj2d_mounting_paneld_lampyellow"
        Me.tool_obj2d_mounting_paneld_lampyellow.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_paneld_lampyellow.Text = "Yellow Lamp"
        '
        'tool_obj2d_mounting_paneld_lampgreen
        '
        Me.tool_obj2d_mounting_paneld_lampgreen.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_lampgreen.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_lampgreen.Name = "tool_obj2d_mounting_paneld_lampgreen"
        Me.tool_obj2d_mounting_paneld_lampgreen.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_paneld_lampgreen.Text = "Green Lamp"
        '
        'tool_obj2d_mounting_paneld_lampblue
        '
        Me.tool_obj2d_mounting_paneld_lampblue.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_lampblue.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_lampblue.Name = "tool_obj2d_mounting_paneld_lampblue"
        Me.tool_obj2d_mounting_paneld_lampblue.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_paneld_lampblue.Text = "Blue Lamp"
        '
        'tool_obj2d_mounting_paneld_lampwhite
        '
        Me.tool_obj2d_mounting_paneld_lampwhite.Image = CType(resources.GetObject("tool_obj2d_mounting_paneld_lampwhite.Image"), System.Drawing.Image)
        Me.tool_obj2d_mounting_paneld_lampwhite.Name = "tool_obj2d_mounting_paneld_lampwhite"
        Me.tool_obj2d_mounting_paneld_lampwhite.Size = New System.Drawing.Size(141, 22)
        Me.tool_obj2d_mounting_paneld_lampwhite.Text = "White Lamp"
        '
        'tool_obj2d_mounting_fieldd
        '
        Me.tool_obj2d_mounting_fieldd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_fieldd_switchlimitspdt})
        Me.tool_obj2d_mounting_fieldd.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_fieldd.Name = "tool_obj2d_mounting_fieldd"
        Me.tool_obj2d_mounting_fieldd.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_fieldd.Text = "Field Devices"
        '
        'tool_obj2d_mounting_fieldd_switchlimitspdt
        '
        Me.tool_obj2d_mounting_fieldd_switchlimitspdt.Image = My.Resources.Resources.tool_obj_mounting_fieldd_limitswspdt
        Me.tool_obj2d_mounting_fieldd_switchlimitspdt.Name = "tool_obj2d_mounting_fieldd_switchlimitspdt"
        Me.tool_obj2d_mounting_fieldd_switchlimitspdt.Size = New System.Drawing.Size(238, 22)
        Me.tool_obj2d_mounting_fieldd_switchlimitspdt.Text = "SPDT Limit Switch, Changeover"
        '
        'tool_obj2d_mounting_actuators
        '
        Me.tool_obj2d_mounting_actuators.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_actuators_mat6t, Me.tool_obj2d_mounting_actuators_matj})
        Me.tool_obj2d_mounting_actuators.Image = My.Resources.Resources.tool_obj_folder
        Me.tool_obj2d_mounting_actuators.Name = "tool_obj2d_mounting_actuators"
        Me.tool_obj2d_mounting_actuators.Size = New System.Drawing.Size(188, 30)
        Me.tool_obj2d_mounting_actuators.Text = "Actuators"
        '
        'tool_obj2d_mounting_actuators_mat6t
        '
        Me.tool_obj2d_mounting_actuators_mat6t.Image = My.Resources.Resources.tool_obj_mounting_actuators_mat6t
        Me.tool_obj2d_mounting_actuators_mat6t.Name = "tool_obj2d_mounting_actuators_mat6t"
        Me.tool_obj2d_mounting_actuators_mat6t.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj2d_mounting_actuators_mat6t.Text = "Three-Phase Motor (6-Terminal)"
        '
        'tool_obj2d_mounting_actuators_matj
        '
        Me.tool_obj2d_mounting_actuators_matj.Image = My.Resources.Resources.tool_obj_mounting_actuators_mat_tlink
        Me.tool_obj2d_mounting_actuators_matj.Name = "tool_obj2d_mounting_actuators_matj"
        Me.tool_obj2d_mounting_actuators_matj.Size = New System.Drawing.Size(242, 22)
        Me.tool_obj2d_mounting_actuators_matj.Text = "Terminal Link"
        '
        'AaToolStripMenuItem
        '
        Me.AaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_obj2d_mounting_accwireconn})
        Me.AaToolStripMenuItem.Image = My.Resources.Resources.tool_obj_folder
        Me.AaToolStripMenuItem.Name = "AaToolStripMenuItem"
        Me.AaToolStripMenuItem.Size = New System.Drawing.Size(188, 30)
        Me.AaToolStripMenuItem.Text = "Accessories"
        '
        'tool_obj2d_mounting_accwireconn
        '
        Me.tool_obj2d_mounting_accwireconn.Image = My.Resources.Resources.tool_obj_mounting_accwirenut
        Me.tool_obj2d_mounting_accwireconn.Name = "tool_obj2d_mounting_accwireconn"
        Me.tool_obj2d_mounting_accwireconn.Size = New System.Drawing.Size(157, 22)
        Me.tool_obj2d_mounting_accwireconn.Text = "Wire Connector"
        '
        'status
        '
        Me.status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.status_sheet, Me.ToolStripStatusLabel2, Me.status_xy, Me.ToolStripStatusLabel3, Me.status_sz})
        Me.status.Location = New System.Drawing.Point(0, 428)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(1166, 22)
        Me.status.TabIndex = 5
        Me.status.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources.status_sheet
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 17)
        '
        'status_sheet
        '
        Me.status_sheet.AutoSize = False
        Me.status_sheet.Name = "status_sheet"
        Me.status_sheet.Size = New System.Drawing.Size(150, 17)
        Me.status_sheet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Image = My.Resources.Resources.status_xy
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 17)
        '
        'status_xy
        '
        Me.status_xy.AutoSize = False
        Me.status_xy.Name = "status_xy"
        Me.status_xy.Size = New System.Drawing.Size(150, 17)
        Me.status_xy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Image = My.Resources.Resources.status_sz
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(16, 17)
        '
        'status_sz
        '
        Me.status_sz.AutoSize = False
        Me.status_sz.Name = "status_sz"
        Me.status_sz.Size = New System.Drawing.Size(150, 17)
        Me.status_sz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1166, 450)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.tool_obj)
        Me.Controls.Add(Me.tool_style)
        Me.Controls.Add(Me.tool_mnu)
        Me.Controls.Add(Me.mnu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mnu
        Me.Name = "frm_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValleTro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnu.ResumeLayout(False)
        Me.mnu.PerformLayout()
        Me.tool_mnu.ResumeLayout(False)
        Me.tool_mnu.PerformLayout()
        Me.tool_style.ResumeLayout(False)
        Me.tool_style.PerformLayout()
        Me.tool_obj.ResumeLayout(False)
        Me.tool_obj.PerformLayout()
        Me.status.ResumeLayout(False)
        Me.status.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
