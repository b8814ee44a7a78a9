Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        ToolStripMenuItem8.Size = New System.Drawing.Size(146, 6)
        mnu_project_centerview.Image = My.Resources.Resources.mnu_project_center
        mnu_project_centerview.Name = "mnu_project_centerview"
        mnu_project_centerview.Size = New System.Drawing.Size(149, 22)
        mnu_project_centerview.Text = "Center view"
        '
        'mnu_info
        '
        mnu_info.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {mnu_info_about})
        mnu_info.Name = "mnu_info"
        mnu_info.Size = New System.Drawing.Size(24, 20)
        mnu_info.Text = "&?"
        '
        'mnu_info_about
        '
        mnu_info_about.Image = My.Resources.Resources.mnu_info_about
        mnu_info_about.Name = "mnu_info_about"
        mnu_info_about.Size = New System.Drawing.Size(107, 22)
        mnu_info_about.Text = "About"
        '
        'tool_mnu
        '
        tool_mnu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        tool_mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {tool_project_new, tool_project_open, tool_project_save, ToolStripSeparator3, tool_project_zoomout, tool_project_zoomtext, tool_project_zoomin, tool_project_showterminals, ToolStripSeparator6, tool_project_runstart, tool_project_runstop, tool_project_runlog})
        tool_mnu.Location = New System.Drawing.Point(0, 24)
        tool_mnu.Name = "tool_mnu"
        tool_mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        tool_mnu.Size = New System.Drawing.Size(1166, 25)
        tool_mnu.TabIndex = 1
        tool_mnu.Text = "ToolStrip1"
        '
        'tool_project_new
        '
        tool_project_new.AutoToolTip = False
        tool_project_new.Image = My.Resources.Resources.mnu_file_project_new
        tool_project_new.ImageTransparentColor = Color.Magenta
        tool_project_new.Name = "tool_project_new"
        tool_project_new.Size = New System.Drawing.Size(91, 22)
        tool_project_new.Text = "New project"
        '
        'tool_project_open
        '
        tool_project_open.Image = My.Resources.Resources.mnu_file_project_open
        tool_project_open.ImageTransparentColor = Color.Magenta
        tool_project_open.Name = "tool_project_open"
        tool_project_open.Size = New System.Drawing.Size(56, 22)
        tool_project_open.Text = "Open"
        '
        'tool_project_save
        '
        tool_project_save.Image = My.Resources.Resources.mnu_file_project_save
        tool_project_save.ImageTransparentColor = Color.Magenta
        tool_project_save.Name = "tool_project_save"
        tool_project_save.Size = New System.Drawing.Size(51, 22)
        tool_project_save.Text = "Save"
        '
        'ToolStripSeparator3
        '
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tool_project_zoomout
        '
        tool_project_zoomout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_project_zoomout.Image = My.Resources.Resources.tool_project_zoomout
        tool_project_zoomout.ImageTransparentColor = Color.Magenta
        tool_project_zoomout.Name = "tool_project_zoomout"
        tool_project_zoomout.Size = New System.Drawing.Size(23, 22)
        tool_project_zoomout.Text = "Zoom out"
        '
        'tool_project_zoomtext
        '
        tool_project_zoomtext.Name = "tool_project_zoomtext"
        tool_project_zoomtext.Size = New System.Drawing.Size(35, 22)
        tool_project_zoomtext.Text = "100%"
        '
        'tool_project_zoomin
        '
        tool_project_zoomin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_project_zoomin.Image = My.Resources.Resources.tool_project_zoomin
        tool_project_zoomin.ImageTransparentColor = Color.Magenta
        tool_project_zoomin.Name = "tool_project_zoomin"
        tool_project_zoomin.Size = New System.Drawing.Size(23, 22)
        tool_project_zoomin.Text = "Zoom in"
        '
        'tool_project_showterminals
        '
        tool_project_showterminals.Image = My.Resources.Resources.tool_project_shownodes
        tool_project_showterminals.ImageTransparentColor = Color.Magenta
        tool_project_showterminals.Name = "tool_project_showterminals"
        tool_project_showterminals.Size = New System.Drawing.Size(108, 22)
        tool_project_showterminals.Text = "Show terminals"
        '
        'ToolStripSeparator6
        '
        ToolStripSeparator6.Name = "ToolStripSeparator6"
        ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tool_project_runstart
        '
        tool_project_runstart.AutoToolTip = False
        tool_project_runstart.Image = My.Resources.Resources.tool_project_runstart
        tool_project_runstart.ImageTransparentColor = Color.Magenta
        tool_project_runstart.Name = "tool_project_runstart"
        tool_project_runstart.Size = New System.Drawing.Size(48, 22)
        tool_project_runstart.Text = "Run"
        '
        'tool_project_runstop
        '
        tool_project_runstop.AutoToolTip = False
        tool_project_runstop.Enabled = False
        tool_project_runstop.Image = My.Resources.Resources.tool_project_runstop
        tool_project_runstop.ImageTransparentColor = Color.Magenta
        tool_project_runstop.Name = "tool_project_runstop"
        tool_project_runstop.Size = New System.Drawing.Size(51, 22)
        tool_project_runstop.Text = "Stop"
        '
        'tool_project_runlog
        '
        tool_project_runlog.Image = My.Resources.Resources.tool_project_runlog
        tool_project_runlog.ImageTransparentColor = Color.Magenta
        tool_project_runlog.Name = "tool_project_runlog"
        tool_project_runlog.Size = New System.Drawing.Size(187, 22)
        tool_project_runlog.Text = "Simulation Log (I:0 - W:0 - E:0)"
        '
        'tool_style
        '
        tool_style.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        tool_style.Items.AddRange(New System.Windows.Forms.ToolStripItem() {tool_stylecolor_border, tool_stylecolor_fill, ToolStripSeparator1, ToolStripLabel1, tool_styleshape_bordersize, tool_styleshape_borderstyle, ToolStripSeparator2, ToolStripLabel2, tool_styletext_fontname, tool_styletext_fontsize, tool_styletext_fontbold, tool_styletext_fontitalic, tool_styletext_fontunderline, tool_styletext_alignhleft, tool_styletext_alignhcenter, tool_styletext_alignhright, ToolStripSeparator5, tool_stylerotate_ccw, tool_stylerotate_cw, tool_styleflip_h, tool_styleflip_v, ToolStripSeparator7, tool_styleorder_front, tool_styleorder_forward, tool_styleorder_backward, tool_styleorder_back})
        tool_style.Location = New System.Drawing.Point(0, 49)
        tool_style.Name = "tool_style"
        tool_style.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        tool_style.Size = New System.Drawing.Size(1166, 25)
        tool_style.TabIndex = 2
        tool_style.Text = "ToolStrip1"
        '
        'tool_stylecolor_border
        '
        tool_stylecolor_border.AutoSize = False
        tool_stylecolor_border.BackColor = Color.Black
        tool_stylecolor_border.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_stylecolor_border.ImageTransparentColor = Color.Magenta
        tool_stylecolor_border.Name = "tool_stylecolor_border"
        tool_stylecolor_border.Size = New System.Drawing.Size(18, 18)
        tool_stylecolor_border.Text = "Border color"
        '
        'tool_stylecolor_fill
        '
        tool_stylecolor_fill.AutoSize = False
        tool_stylecolor_fill.BackColor = Color.White
        tool_stylecolor_fill.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_stylecolor_fill.ImageTransparentColor = Color.Magenta
        tool_stylecolor_fill.Name = "tool_stylecolor_fill"
        tool_stylecolor_fill.Size = New System.Drawing.Size(18, 18)
        tool_stylecolor_fill.Text = "Fill color"
        '
        'ToolStripSeparator1
        '
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        ToolStripLabel1.Name = "ToolStripLabel1"
        ToolStripLabel1.Size = New System.Drawing.Size(69, 22)
        ToolStripLabel1.Text = "Shape style:"
        '
        'tool_styleshape_bordersize
        '
        tool_styleshape_bordersize.AutoSize = False
        tool_styleshape_bordersize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        tool_styleshape_bordersize.Name = "tool_styleshape_bordersize"
        tool_styleshape_bordersize.Size = New System.Drawing.Size(60, 23)
        tool_styleshape_bordersize.ToolTipText = "Border size"
        '
        'tool_styleshape_borderstyle
        '
        tool_styleshape_borderstyle.AutoSize = False
        tool_styleshape_borderstyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        tool_styleshape_borderstyle.Name = "tool_styleshape_borderstyle"
        tool_styleshape_borderstyle.Size = New System.Drawing.Size(70, 23)
        tool_styleshape_borderstyle.ToolTipText = "Border style"
        '
        'ToolStripSeparator2
        '
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        ToolStripLabel2.Name = "ToolStripLabel2"
        ToolStripLabel2.Size = New System.Drawing.Size(58, 22)
        ToolStripLabel2.Text = "Text style:"
        '
        'tool_styletext_fontname
        '
        tool_styletext_fontname.AutoSize = False
        tool_styletext_fontname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        tool_styletext_fontname.Name = "tool_styletext_fontname"
        tool_styletext_fontname.Size = New System.Drawing.Size(100, 23)
        tool_styletext_fontname.ToolTipText = "Font name"
        '
        'tool_styletext_fontsize
        '
        tool_styletext_fontsize.AutoSize = False
        tool_styletext_fontsize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        tool_styletext_fontsize.Name = "tool_styletext_fontsize"
        tool_styletext_fontsize.Size = New System.Drawing.Size(40, 23)
        tool_styletext_fontsize.ToolTipText = "Font size"
        '
        'tool_styletext_fontbold
        '
        tool_styletext_fontbold.CheckOnClick = True
        tool_styletext_fontbold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styletext_fontbold.Image = My.Resources.Resources.tool_styletext_fontbold
        tool_styletext_fontbold.ImageTransparentColor = Color.Magenta
        tool_styletext_fontbold.Name = "tool_styletext_fontbold"
        tool_styletext_fontbold.Size = New System.Drawing.Size(23, 22)
        tool_styletext_fontbold.Text = "Bold"
        '
        'tool_styletext_fontitalic
        '
        tool_styletext_fontitalic.CheckOnClick = True
        tool_styletext_fontitalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styletext_fontitalic.Image = My.Resources.Resources.tool_styletext_fontitalic
        tool_styletext_fontitalic.ImageTransparentColor = Color.Magenta
        tool_styletext_fontitalic.Name = "tool_styletext_fontitalic"
        tool_styletext_fontitalic.Size = New System.Drawing.Size(23, 22)
        tool_styletext_fontitalic.Text = "Italic"
        '
        'tool_styletext_fontunderline
        '
        tool_styletext_fontunderline.CheckOnClick = True
        tool_styletext_fontunderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styletext_fontunderline.Image = My.Resources.Resources.tool_styletext_fontunderline
        tool_styletext_fontunderline.ImageTransparentColor = Color.Magenta
        tool_styletext_fontunderline.Name = "tool_styletext_fontunderline"
        tool_styletext_fontunderline.Size = New System.Drawing.Size(23, 22)
        tool_styletext_fontunderline.Text = "Underline"
        '
        'tool_styletext_alignhleft
        '
        tool_styletext_alignhleft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styletext_alignhleft.Image = My.Resources.Resources.tool_styletext_alignleft
        tool_styletext_alignhleft.ImageTransparentColor = Color.Magenta
        tool_styletext_alignhleft.Name = "tool_styletext_alignhleft"
        tool_styletext_alignhleft.Size = New System.Drawing.Size(23, 22)
        tool_styletext_alignhleft.Text = "Multiline left alignment"
        '
        'tool_styletext_alignhcenter
        '
        tool_styletext_alignhcenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styletext_alignhcenter.Image = My.Resources.Resources.tool_styletext_aligncenter
        tool_styletext_alignhcenter.ImageTransparentColor = Color.Magenta
        tool_styletext_alignhcenter.Name = "tool_styletext_alignhcenter"
        tool_styletext_alignhcenter.Size = New System.Drawing.Size(23, 22)
        tool_styletext_alignhcenter.Text = "Multiline center alignment"
        '
        'tool_styletext_alignhright
        '
        tool_styletext_alignhright.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styletext_alignhright.Image = My.Resources.Resources.tool_styletext_alignright
        tool_styletext_alignhright.ImageTransparentColor = Color.Magenta
        tool_styletext_alignhright.Name = "tool_styletext_alignhright"
        tool_styletext_alignhright.Size = New System.Drawing.Size(23, 22)
        tool_styletext_alignhright.Text = "Multiline right alignment"
        '
        'ToolStripSeparator5
        '
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'tool_stylerotate_ccw
        '
        tool_stylerotate_ccw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_stylerotate_ccw.Image = My.Resources.Resources.tool_stylerotate_ccw
        tool_stylerotate_ccw.ImageTransparentColor = Color.Magenta
        tool_stylerotate_ccw.Name = "tool_stylerotate_ccw"
        tool_stylerotate_ccw.Size = New System.Drawing.Size(23, 22)
        tool_stylerotate_ccw.Text = "Rotate counterclockwise"
        '
        'tool_stylerotate_cw
        '
        tool_stylerotate_cw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_stylerotate_cw.Image = My.Resources.Resources.tool_stylerotate_cw
        tool_stylerotate_cw.ImageTransparentColor = Color.Magenta
        tool_stylerotate_cw.Name = "tool_stylerotate_cw"
        tool_stylerotate_cw.Size = New System.Drawing.Size(23, 22)
        tool_stylerotate_cw.Text = "Rotate clockwise"
        '
        'tool_styleflip_h
        '
        tool_styleflip_h.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styleflip_h.Image = My.Resources.Resources.tool_styleflip_h
        tool_styleflip_h.ImageTransparentColor = Color.Magenta
        tool_styleflip_h.Name = "tool_styleflip_h"
        tool_styleflip_h.Size = New System.Drawing.Size(23, 22)
        tool_styleflip_h.Text = "Flip horizontally"
        '
        'tool_styleflip_v
        '
        tool_styleflip_v.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styleflip_v.Image = My.Resources.Resources.tool_styleflip_v
        tool_styleflip_v.ImageTransparentColor = Color.Magenta
        tool_styleflip_v.Name = "tool_styleflip_v"
        tool_styleflip_v.Size = New System.Drawing.Size(23, 22)
        tool_styleflip_v.Text = "Flip vertically"
        '
        'ToolStripSeparator7
        '
        ToolStripSeparator7.Name = "ToolStripSeparator7"
        ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tool_styleorder_front
        '
        tool_styleorder_front.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styleorder_front.Image = My.Resources.Resources.tool_styleorder_frontall
        tool_styleorder_front.ImageTransparentColor = Color.Magenta
        tool_styleorder_front.Name = "tool_styleorder_front"
        tool_styleorder_front.Size = New System.Drawing.Size(23, 22)
        tool_styleorder_front.Text = "Bring to front"
        '
        'tool_styleorder_forward
        '
        tool_styleorder_forward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styleorder_forward.Image = My.Resources.Resources.tool_styleorder_front
        tool_styleorder_forward.ImageTransparentColor = Color.Magenta
        tool_styleorder_forward.Name = "tool_styleorder_forward"
        tool_styleorder_forward.Size = New System.Drawing.Size(23, 22)
        tool_styleorder_forward.Text = "Bring forward"
        '
        'tool_styleorder_backward
        '
        tool_styleorder_backward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styleorder_backward.Image = My.Resources.Resources.tool_styleorder_back
        tool_styleorder_backward.ImageTransparentColor = Color.Magenta
        tool_styleorder_backward.Name = "tool_styleorder_backward"
        tool_styleorder_backward.Size = New System.Drawing.Size(23, 22)
        tool_styleorder_backward.Text = "Send backward"
        '
        'tool_styleorder_back
        '
        tool_styleorder_back.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_styleorder_back.Image = My.Resources.Resources.tool_styleorder_backall
        tool_styleorder_back.ImageTransparentColor = Color.Magenta
        tool_styleorder_back.Name = "tool_styleorder_back"
        tool_styleorder_back.Size = New System.Drawing.Size(23, 22)
        tool_styleorder_back.Text = "Send to back"
        '
        'tool_obj
        '
        tool_obj.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        tool_obj.ImageScalingSize = New System.Drawing.Size(24, 24)
        tool_obj.Items.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_shape_line, tool_obj_shape_line_strip, tool_obj_shape_line_loop, tool_obj_shape_square, tool_obj_shape_square_rounded, tool_obj_shape_rectangle, tool_obj_shape_rectangle_rounded, tool_obj_shape_circle, tool_obj_shape_ellipse, tool_obj_text, tool_obj_image, ToolStripSeparator4, tool_obj_plan, tool_obj_wiring, tool_obj_mounting, tool_obj2d_mounting})
        tool_obj.Location = New System.Drawing.Point(0, 74)
        tool_obj.Name = "tool_obj"
        tool_obj.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        tool_obj.Size = New System.Drawing.Size(1166, 31)
        tool_obj.TabIndex = 3
        tool_obj.Text = "ToolStrip1"
        '
        'tool_obj_shape_line
        '
        tool_obj_shape_line.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_line.Image = My.Resources.Resources.tool_obj_shape_line
        tool_obj_shape_line.ImageTransparentColor = Color.Magenta
        tool_obj_shape_line.Name = "tool_obj_shape_line"
        tool_obj_shape_line.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_line.Text = "Line"
        '
        'tool_obj_shape_line_strip
        '
        tool_obj_shape_line_strip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_line_strip.Image = My.Resources.Resources.tool_obj_shape_line_strip
        tool_obj_shape_line_strip.ImageTransparentColor = Color.Magenta
        tool_obj_shape_line_strip.Name = "tool_obj_shape_line_strip"
        tool_obj_shape_line_strip.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_line_strip.Text = "Line strip"
        '
        'tool_obj_shape_line_loop
        '
        tool_obj_shape_line_loop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_line_loop.Image = My.Resources.Resources.tool_obj_shape_line_loop
        tool_obj_shape_line_loop.ImageTransparentColor = Color.Magenta
        tool_obj_shape_line_loop.Name = "tool_obj_shape_line_loop"
        tool_obj_shape_line_loop.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_line_loop.Text = "Line loop"
        '
        'tool_obj_shape_square
        '
        tool_obj_shape_square.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_square.Image = My.Resources.Resources.tool_obj_shape_square
        tool_obj_shape_square.ImageTransparentColor = Color.Magenta
        tool_obj_shape_square.Name = "tool_obj_shape_square"
        tool_obj_shape_square.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_square.Text = "Square"
        '
        'tool_obj_shape_square_rounded
        '
        tool_obj_shape_square_rounded.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_square_rounded.Image = My.Resources.Resources.tool_obj_shape_square_rounded
        tool_obj_shape_square_rounded.ImageTransparentColor = Color.Magenta
        tool_obj_shape_square_rounded.Name = "tool_obj_shape_square_rounded"
        tool_obj_shape_square_rounded.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_square_rounded.Text = "Rounded square"
        '
        'tool_obj_shape_rectangle
        '
        tool_obj_shape_rectangle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_rectangle.Image = My.Resources.Resources.tool_obj_shape_rectangle
        tool_obj_shape_rectangle.ImageTransparentColor = Color.Magenta
        tool_obj_shape_rectangle.Name = "tool_obj_shape_rectangle"
        tool_obj_shape_rectangle.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_rectangle.Text = "Rectangle"
        '
        'tool_obj_shape_rectangle_rounded
        '
        tool_obj_shape_rectangle_rounded.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_rectangle_rounded.Image = My.Resources.Resources.tool_obj_shape_rectangle_rounded
        tool_obj_shape_rectangle_rounded.ImageTransparentColor = Color.Magenta
        tool_obj_shape_rectangle_rounded.Name = "tool_obj_shape_rectangle_rounded"
        tool_obj_shape_rectangle_rounded.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_rectangle_rounded.Text = "Rounded rectangle"
        '
        'tool_obj_shape_circle
        '
        tool_obj_shape_circle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_circle.Image = My.Resources.Resources.tool_obj_shape_circle
        tool_obj_shape_circle.ImageTransparentColor = Color.Magenta
        tool_obj_shape_circle.Name = "tool_obj_shape_circle"
        tool_obj_shape_circle.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_circle.Text = "Circle"
        '
        'tool_obj_shape_ellipse
        '
        tool_obj_shape_ellipse.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_shape_ellipse.Image = My.Resources.Resources.tool_obj_shape_ellipse
        tool_obj_shape_ellipse.ImageTransparentColor = Color.Magenta
        tool_obj_shape_ellipse.Name = "tool_obj_shape_ellipse"
        tool_obj_shape_ellipse.Size = New System.Drawing.Size(28, 28)
        tool_obj_shape_ellipse.Text = "Ellipse"
        '
        'tool_obj_text
        '
        tool_obj_text.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_text.Image = My.Resources.Resources.tool_obj_text
        tool_obj_text.ImageTransparentColor = Color.Magenta
        tool_obj_text.Name = "tool_obj_text"
        tool_obj_text.Size = New System.Drawing.Size(28, 28)
        tool_obj_text.Text = "Text"
        '
        'tool_obj_image
        '
        tool_obj_image.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        tool_obj_image.Image = My.Resources.Resources.tool_obj_image
        tool_obj_image.ImageTransparentColor = Color.Magenta
        tool_obj_image.Name = "tool_obj_image"
        tool_obj_image.Size = New System.Drawing.Size(28, 28)
        tool_obj_image.Text = "Image"
        '
        'ToolStripSeparator4
        '
        ToolStripSeparator4.Name = "ToolStripSeparator4"
        ToolStripSeparator4.Size = New System.Drawing.Size(6, 31)
        '
        'tool_obj_plan
        '
        tool_obj_plan.AutoToolTip = False
        tool_obj_plan.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_power, tool_obj_plan_conduits, tool_obj_plan_cableid, tool_obj_plan_switches, tool_obj_plan_pushbuttons, tool_obj_plan_relays, tool_obj_plan_sockets, tool_obj_plan_lighting})
        tool_obj_plan.Image = My.Resources.Resources.tool_obj_plan_switch_sp
        tool_obj_plan.ImageTransparentColor = Color.Magenta
        tool_obj_plan.Name = "tool_obj_plan"
        tool_obj_plan.Size = New System.Drawing.Size(80, 28)
        tool_obj_plan.Text = "Layout"
        '
        'tool_obj_plan_power
        '
        tool_obj_plan_power.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_power_wh, tool_obj_plan_power_panel, tool_obj_plan_power_ground})
        tool_obj_plan_power.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_power.Name = "tool_obj_plan_power"
        tool_obj_plan_power.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_power.Text = "Power Distribution"
        '
        'tool_obj_plan_power_wh
        '
        tool_obj_plan_power_wh.Image = My.Resources.Resources.tool_obj_plan_power_wh
        tool_obj_plan_power_wh.Name = "tool_obj_plan_power_wh"
        tool_obj_plan_power_wh.Size = New System.Drawing.Size(153, 22)
        tool_obj_plan_power_wh.Text = "Energy Meter"
        '
        'tool_obj_plan_power_panel
        '
        tool_obj_plan_power_panel.Image = My.Resources.Resources.tool_obj_plan_power_panel
        tool_obj_plan_power_panel.Name = "tool_obj_plan_power_panel"
        tool_obj_plan_power_panel.Size = New System.Drawing.Size(153, 22)
        tool_obj_plan_power_panel.Text = "Electrical Panel"
        '
        'tool_obj_plan_power_ground
        '
        tool_obj_plan_power_ground.Image = My.Resources.Resources.tool_obj_plan_power_ground
        tool_obj_plan_power_ground.Name = "tool_obj_plan_power_ground"
        tool_obj_plan_power_ground.Size = New System.Drawing.Size(153, 22)
        tool_obj_plan_power_ground.Text = "Ground"
        '
        'tool_obj_plan_conduits
        '
        tool_obj_plan_conduits.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_junction_box})
        tool_obj_plan_conduits.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_conduits.Name = "tool_obj_plan_conduits"
        tool_obj_plan_conduits.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_conduits.Text = "Conduits"
        '
        'tool_obj_plan_junction_box
        '
        tool_obj_plan_junction_box.Image = My.Resources.Resources.tool_obj_plan_junction_box
        tool_obj_plan_junction_box.Name = "tool_obj_plan_junction_box"
        tool_obj_plan_junction_box.Size = New System.Drawing.Size(142, 22)
        tool_obj_plan_junction_box.Text = "Junction Box"
        '
        'tool_obj_plan_cableid
        '
        tool_obj_plan_cableid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_cableid_l, tool_obj_plan_cableid_n, tool_obj_plan_cableid_pe, tool_obj_plan_cableid_lnpe, ToolStripMenuItem4, tool_obj_plan_cableid_node})
        tool_obj_plan_cableid.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_cableid.Name = "tool_obj_plan_cableid"
        tool_obj_plan_cableid.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_cableid.Text = "Cable Identifiers"
        '
        'tool_obj_plan_cableid_l
        '
        tool_obj_plan_cableid_l.Image = My.Resources.Resources.tool_obj_plan_cableid_line
        tool_obj_plan_cableid_l.Name = "tool_obj_plan_cableid_l"
        tool_obj_plan_cableid_l.Size = New System.Drawing.Size(168, 22)
        tool_obj_plan_cableid_l.Text = "Line"
        '
        'tool_obj_plan_cableid_n
        '
        tool_obj_plan_cableid_n.Image = My.Resources.Resources.tool_obj_plan_cableid_neutral
        tool_obj_plan_cableid_n.Name = "tool_obj_plan_cableid_n"
        tool_obj_plan_cableid_n.Size = New System.Drawing.Size(168, 22)
        tool_obj_plan_cableid_n.Text = "Neutral"
        '
        'tool_obj_plan_cableid_pe
        '
        tool_obj_plan_cableid_pe.Image = My.Resources.Resources.tool_obj_plan_cableid_protection
        tool_obj_plan_cableid_pe.Name = "tool_obj_plan_cableid_pe"
        tool_obj_plan_cableid_pe.Size = New System.Drawing.Size(168, 22)
        tool_obj_plan_cableid_pe.Text = "Protective Earth"
        '
        'tool_obj_plan_cableid_lnpe
        '
        tool_obj_plan_cableid_lnpe.Image = My.Resources.Resources.tool_obj_plan_cableid_all
        tool_obj_plan_cableid_lnpe.Name = "tool_obj_plan_cableid_lnpe"
        tool_obj_plan_cableid_lnpe.Size = New System.Drawing.Size(168, 22)
        tool_obj_plan_cableid_lnpe.Text = "L-N-PE"
        '
        'ToolStripMenuItem4
        '
        ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        ToolStripMenuItem4.Size = New System.Drawing.Size(165, 6)
        '
        'tool_obj_plan_cableid_node
        '
        tool_obj_plan_cableid_node.Image = My.Resources.Resources.tool_obj_plan_cableid_node
        tool_obj_plan_cableid_node.Name = "tool_obj_plan_cableid_node"
        tool_obj_plan_cableid_node.Size = New System.Drawing.Size(168, 22)
        tool_obj_plan_cableid_node.Text = "Connection Node"
        '
        'tool_obj_plan_switches
        '
        tool_obj_plan_switches.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_switches_generic, tool_obj_plan_switches_onepole, tool_obj_plan_switches_doublepole, tool_obj_plan_switches_changeover, tool_obj_plan_switches_intermediate})
        tool_obj_plan_switches.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_switches.Name = "tool_obj_plan_switches"
        tool_obj_plan_switches.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_switches.Text = "Switches"
        '
        'tool_obj_plan_switches_generic
        '
        tool_obj_plan_switches_generic.Image = My.Resources.Resources.tool_obj_plan_switch_generic
        tool_obj_plan_switches_generic.Name = "tool_obj_plan_switches_generic"
        tool_obj_plan_switches_generic.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_switches_generic.Text = "Switch (Generic)"
        '
        'tool_obj_plan_switches_onepole
        '
        tool_obj_plan_switches_onepole.Image = My.Resources.Resources.tool_obj_plan_switch_sp
        tool_obj_plan_switches_onepole.Name = "tool_obj_plan_switches_onepole"
        tool_obj_plan_switches_onepole.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_switches_onepole.Text = "One-Pole Switch"
        '
        'tool_obj_plan_switches_doublepole
        '
        tool_obj_plan_switches_doublepole.Image = My.Resources.Resources.tool_obj_plan_switch_dp
        tool_obj_plan_switches_doublepole.Name = "tool_obj_plan_switches_doublepole"
        tool_obj_plan_switches_doublepole.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_switches_doublepole.Text = "Double-Pole Switch"
        '
        'tool_obj_plan_switches_changeover
        '
        tool_obj_plan_switches_changeover.Image = My.Resources.Resources.tool_obj_plan_switch_spdt
        tool_obj_plan_switches_changeover.Name = "tool_obj_plan_switches_changeover"
        tool_obj_plan_switches_changeover.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_switches_changeover.Text = "Changeover Switch"
        '
        'tool_obj_plan_switches_intermediate
        '
        tool_obj_plan_switches_intermediate.Image = My.Resources.Resources.tool_obj_plan_switch_dpdt
        tool_obj_plan_switches_intermediate.Name = "tool_obj_plan_switches_intermediate"
        tool_obj_plan_switches_intermediate.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_switches_intermediate.Text = "Intermediate (Crossover) Switch"
        '
        'tool_obj_plan_pushbuttons
        '
        tool_obj_plan_pushbuttons.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_pushbuttons_generic, tool_obj_plan_pushbuttons_illuminated, tool_obj_plan_pushbuttons_interlocked})
        tool_obj_plan_pushbuttons.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_pushbuttons.Name = "tool_obj_plan_pushbuttons"
        tool_obj_plan_pushbuttons.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_pushbuttons.Text = "Push Buttons"
        '
        'tool_obj_plan_pushbuttons_generic
        '
        tool_obj_plan_pushbuttons_generic.Image = My.Resources.Resources.tool_obj_plan_push_button
        tool_obj_plan_pushbuttons_generic.Name = "tool_obj_plan_pushbuttons_generic"
        tool_obj_plan_pushbuttons_generic.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_pushbuttons_generic.Text = "Push Button (Generic)"
        '
        'tool_obj_plan_pushbuttons_illuminated
        '
        tool_obj_plan_pushbuttons_illuminated.Image = My.Resources.Resources.tool_obj_plan_push_button_illuminated
        tool_obj_plan_pushbuttons_illuminated.Name = "tool_obj_plan_pushbuttons_illuminated"
        tool_obj_plan_pushbuttons_illuminated.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_pushbuttons_illuminated.Text = "Illuminated Push Button"
        '
        'tool_obj_plan_pushbuttons_interlocked
        '
        tool_obj_plan_pushbuttons_interlocked.Image = My.Resources.Resources.tool_obj_plan_push_button_interlocked
        tool_obj_plan_pushbuttons_interlocked.Name = "tool_obj_plan_pushbuttons_interlocked"
        tool_obj_plan_pushbuttons_interlocked.Size = New System.Drawing.Size(242, 22)
        tool_obj_plan_pushbuttons_interlocked.Text = "Interlocked Double Push Button"
        '
        'tool_obj_plan_relays
        '
        tool_obj_plan_relays.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_relays_sp, tool_obj_plan_relays_spdt, tool_obj_plan_relays_time})
        tool_obj_plan_relays.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_relays.Name = "tool_obj_plan_relays"
        tool_obj_plan_relays.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_relays.Text = "Relays"
        '
        'tool_obj_plan_relays_sp
        '
        tool_obj_plan_relays_sp.Image = My.Resources.Resources.tool_obj_plan_relay_switch_sp
        tool_obj_plan_relays_sp.Name = "tool_obj_plan_relays_sp"
        tool_obj_plan_relays_sp.Size = New System.Drawing.Size(169, 22)
        tool_obj_plan_relays_sp.Text = "Impulse Relay"
        '
        'tool_obj_plan_relays_spdt
        '
        tool_obj_plan_relays_spdt.Image = My.Resources.Resources.tool_obj_plan_relay_switch_spdt
        tool_obj_plan_relays_spdt.Name = "tool_obj_plan_relays_spdt"
        tool_obj_plan_relays_spdt.Size = New System.Drawing.Size(169, 22)
        tool_obj_plan_relays_spdt.Text = "Changeover Relay"
        '
        'tool_obj_plan_relays_time
        '
        tool_obj_plan_relays_time.Image = My.Resources.Resources.tool_obj_plan_relay_timer
        tool_obj_plan_relays_time.Name = "tool_obj_plan_relays_time"
        tool_obj_plan_relays_time.Size = New System.Drawing.Size(169, 22)
        tool_obj_plan_relays_time.Text = "Time Relay"
        '
        'tool_obj_plan_sockets
        '
        tool_obj_plan_sockets.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_sockets_generic, tool_obj_plan_sockets_10a, tool_obj_plan_sockets_16a, tool_obj_plan_sockets_1016a, tool_obj_plan_sockets_schuko, ToolStripMenuItem5, tool_obj_plan_sockets_tv, tool_obj_plan_sockets_phone})
        tool_obj_plan_sockets.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_sockets.Name = "tool_obj_plan_sockets"
        tool_obj_plan_sockets.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_sockets.Text = "Sockets"
        '
        'tool_obj_plan_sockets_generic
        '
        tool_obj_plan_sockets_generic.Image = My.Resources.Resources.tool_obj_plan_socket_generic
        tool_obj_plan_sockets_generic.Name = "tool_obj_plan_sockets_generic"
        tool_obj_plan_sockets_generic.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_generic.Text = "Socket (Generic)"
        '
        'tool_obj_plan_sockets_10a
        '
        tool_obj_plan_sockets_10a.Image = My.Resources.Resources.tool_obj_plan_socket_10
        tool_obj_plan_sockets_10a.Name = "tool_obj_plan_sockets_10a"
        tool_obj_plan_sockets_10a.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_10a.Text = "Socket 2P+PE 10 A"
        '
        'tool_obj_plan_sockets_16a
        '
        tool_obj_plan_sockets_16a.Image = My.Resources.Resources.tool_obj_plan_socket_16
        tool_obj_plan_sockets_16a.Name = "tool_obj_plan_sockets_16a"
        tool_obj_plan_sockets_16a.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_16a.Text = "Socket 2P+PE 16 A"
        '
        'tool_obj_plan_sockets_1016a
        '
        tool_obj_plan_sockets_1016a.Image = My.Resources.Resources.tool_obj_plan_socket_10_16
        tool_obj_plan_sockets_1016a.Name = "tool_obj_plan_sockets_1016a"
        tool_obj_plan_sockets_1016a.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_1016a.Text = "Socket 2P+PE 10–16 A"
        '
        'tool_obj_plan_sockets_schuko
        '
        tool_obj_plan_sockets_schuko.Image = My.Resources.Resources.tool_obj_plan_socket_schuko
        tool_obj_plan_sockets_schuko.Name = "tool_obj_plan_sockets_schuko"
        tool_obj_plan_sockets_schuko.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_schuko.Text = "Schuko Socket"
        '
        'ToolStripMenuItem5
        '
        ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        ToolStripMenuItem5.Size = New System.Drawing.Size(187, 6)
        '
        'tool_obj_plan_sockets_tv
        '
        tool_obj_plan_sockets_tv.Image = My.Resources.Resources.tool_obj_plan_socket_tv
        tool_obj_plan_sockets_tv.Name = "tool_obj_plan_sockets_tv"
        tool_obj_plan_sockets_tv.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_tv.Text = "Socket TV"
        '
        'tool_obj_plan_sockets_phone
        '
        tool_obj_plan_sockets_phone.Image = My.Resources.Resources.tool_obj_plan_socket_phone
        tool_obj_plan_sockets_phone.Name = "tool_obj_plan_sockets_phone"
        tool_obj_plan_sockets_phone.Size = New System.Drawing.Size(190, 22)
        tool_obj_plan_sockets_phone.Text = "Socket Telephone"
        '
        'tool_obj_plan_lighting
        '
        tool_obj_plan_lighting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_plan_lighting_generic, tool_obj_plan_lighting_wall})
        tool_obj_plan_lighting.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_plan_lighting.Name = "tool_obj_plan_lighting"
        tool_obj_plan_lighting.Size = New System.Drawing.Size(172, 22)
        tool_obj_plan_lighting.Text = "Lighting"
        '
        'tool_obj_plan_lighting_generic
        '
        tool_obj_plan_lighting_generic.Image = My.Resources.Resources.tool_obj_plan_light
        tool_obj_plan_lighting_generic.Name = "tool_obj_plan_lighting_generic"
        tool_obj_plan_lighting_generic.Size = New System.Drawing.Size(175, 22)
        tool_obj_plan_lighting_generic.Text = "Lighting Point"
        '
        'tool_obj_plan_lighting_wall
        '
        tool_obj_plan_lighting_wall.Image = My.Resources.Resources.tool_obj_plan_light_wall
        tool_obj_plan_lighting_wall.Name = "tool_obj_plan_lighting_wall"
        tool_obj_plan_lighting_wall.Size = New System.Drawing.Size(175, 22)
        tool_obj_plan_lighting_wall.Text = "Wall Lighting Point"
        '
        'tool_obj_wiring
        '
        tool_obj_wiring.AutoToolTip = False
        tool_obj_wiring.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_wiring_supplysystems, tool_obj_wiring_energyconv, tool_obj_wiring_powerlines, tool_obj_wiring_connection, tool_obj_wiring_switches, tool_obj_wiring_selectors, tool_obj_wiring_push_buttons, tool_obj_wiring_coils, tool_obj_wiring_auxcontacts, tool_obj_wiring_powercontacts, tool_obj_wiring_manualswitches, tool_obj_wiring_circuitb, tool_obj_wiring_protections, tool_obj_wiring_actuators, tool_obj_wiring_signaling, tool_obj_wiring_accessories})
        tool_obj_wiring.Image = My.Resources.Resources.tool_obj_wiring_push_button_no
        tool_obj_wiring.ImageTransparentColor = Color.Magenta
        tool_obj_wiring.Name = "tool_obj_wiring"
        tool_obj_wiring.Size = New System.Drawing.Size(99, 28)
        tool_obj_wiring.Text = "Schematic"
        '
        'tool_obj_wiring_supplysystems
        '
        tool_obj_wiring_supplysystems.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_wiring_supplysystems_l, tool_obj_wiring_supplysystems_n, tool_obj_wiring_supplysystems_pe, ToolStripMenuItem2, tool_obj_wiring_supplysystems_ln, tool_obj_wiring_supplysystems_lnpe, ToolStripMenuItem3, tool_obj_wiring_supplysystems_lll, tool_obj_wiring_supplysystems_llln, tool_obj_wiring_supplysystems_lllpe, tool_obj_wiring_supplysystems_lllnpe})
        tool_obj_wiring_supplysystems.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_wiring_supplysystems.Name = "tool_obj_wiring_supplysystems"
        tool_obj_wiring_supplysystems.Size = New System.Drawing.Size(214, 22)
        tool_obj_wiring_supplysystems.Text = "Supply Systems"
        '
        'tool_obj_wiring_supplysystems_l
        '
        tool_obj_wiring_supplysystems_l.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_l.Image"), Image)
        tool_obj_wiring_supplysystems_l.Name = "tool_obj_wiring_supplysystems_l"
        tool_obj_wiring_supplysystems_l.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_l.Text = "Line"
        '
        'tool_obj_wiring_supplysystems_n
        '
        tool_obj_wiring_supplysystems_n.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_n.Image"), Image)
        tool_obj_wiring_supplysystems_n.Name = "tool_obj_wiring_supplysystems_n"
        tool_obj_wiring_supplysystems_n.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_n.Text = "Neutral"
        '
        'tool_obj_wiring_supplysystems_pe
        '
        tool_obj_wiring_supplysystems_pe.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_pe.Image"), Image)
        tool_obj_wiring_supplysystems_pe.Name = "tool_obj_wiring_supplysystems_pe"
        tool_obj_wiring_supplysystems_pe.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_pe.Text = "Protective Earth"
        '
        'ToolStripMenuItem2
        '
        ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        ToolStripMenuItem2.Size = New System.Drawing.Size(154, 6)
        '
        'tool_obj_wiring_supplysystems_ln
        '
        tool_obj_wiring_supplysystems_ln.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_ln.Image"), Image)
        tool_obj_wiring_supplysystems_ln.Name = "tool_obj_wiring_supplysystems_ln"
        tool_obj_wiring_supplysystems_ln.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_ln.Text = "L-N"
        '
        'tool_obj_wiring_supplysystems_lnpe
        '
        tool_obj_wiring_supplysystems_lnpe.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_lnpe.Image"), Image)
        tool_obj_wiring_supplysystems_lnpe.Name = "tool_obj_wiring_supplysystems_lnpe"
        tool_obj_wiring_supplysystems_lnpe.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_lnpe.Text = "L-N-PE"
        '
        'ToolStripMenuItem3
        '
        ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        ToolStripMenuItem3.Size = New System.Drawing.Size(154, 6)
        '
        'tool_obj_wiring_supplysystems_lll
        '
        tool_obj_wiring_supplysystems_lll.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_lll.Image"), Image)
        tool_obj_wiring_supplysystems_lll.Name = "tool_obj_wiring_supplysystems_lll"
        tool_obj_wiring_supplysystems_lll.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_lll.Text = "L1-L2-L3"
        '
        'tool_obj_wiring_supplysystems_llln
        '
        tool_obj_wiring_supplysystems_llln.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_llln.Image"), Image)
        tool_obj_wiring_supplysystems_llln.Name = "tool_obj_wiring_supplysystems_llln"
        tool_obj_wiring_supplysystems_llln.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_llln.Text = "L1-L2-L3-N"
        '
        'tool_obj_wiring_supplysystems_lllpe
        '
        tool_obj_wiring_supplysystems_lllpe.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_lllpe.Image"), Image)
        tool_obj_wiring_supplysystems_lllpe.Name = "tool_obj_wiring_supplysystems_lllpe"
        tool_obj_wiring_supplysystems_lllpe.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_lllpe.Text = "L1-L2-L3-PE"
        '
        'tool_obj_wiring_supplysystems_lllnpe
        '
        tool_obj_wiring_supplysystems_lllnpe.Image = CType(resources.GetObject("tool_obj_wiring_supplysystems_lllnpe.Image"), Image)
        tool_obj_wiring_supplysystems_lllnpe.Name = "tool_obj_wiring_supplysystems_lllnpe"
        tool_obj_wiring_supplysystems_lllnpe.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_supplysystems_lllnpe.Text = "L1-L2-L3-N-PE"
        '
        'tool_obj_wiring_energyconv
        '
        tool_obj_wiring_energyconv.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_wiring_energyconv_trafomono})
        tool_obj_wiring_energyconv.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_wiring_energyconv.Name = "tool_obj_wiring_energyconv"
        tool_obj_wiring_energyconv.Size = New System.Drawing.Size(214, 22)
        tool_obj_wiring_energyconv.Text = "Transformers"
        '
        'tool_obj_wiring_energyconv_trafomono
        '
        tool_obj_wiring_energyconv_trafomono.Image = My.Resources.Resources.tool_obj_wiring_econversion_tmono
        tool_obj_wiring_energyconv_trafomono.Name = "tool_obj_wiring_energyconv_trafomono"
        tool_obj_wiring_energyconv_trafomono.Size = New System.Drawing.Size(208, 22)
        tool_obj_wiring_energyconv_trafomono.Text = "Single-Phase Transformer"
        '
        'tool_obj_wiring_powerlines
        '
        tool_obj_wiring_powerlines.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_wiring_powerlines_g, tool_obj_wiring_powerlines_l, tool_obj_wiring_powerlines_n, tool_obj_wiring_powerlines_pe, ToolStripMenuItem6, tool_obj_wiring_powerlines_outgoing1t, tool_obj_wiring_powerlines_outgoing2t, tool_obj_wiring_powerlines_outgoing3t, tool_obj_wiring_powerlines_outgoing4t, tool_obj_wiring_powerlines_outgoing5t, ToolStripMenuItem37, tool_obj_wiring_powerlines_incoming1t, tool_obj_wiring_powerlines_incoming2t, tool_obj_wiring_powerlines_incoming3t, tool_obj_wiring_powerlines_incoming4t, tool_obj_wiring_powerlines_incoming5t})
        tool_obj_wiring_powerlines.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_wiring_powerlines.Name = "tool_obj_wiring_powerlines"
        tool_obj_wiring_powerlines.Size = New System.Drawing.Size(214, 22)
        tool_obj_wiring_powerlines.Text = "Power Lines"
        '
        'tool_obj_wiring_powerlines_g
        '
        tool_obj_wiring_powerlines_g.Image = CType(resources.GetObject("tool_obj_wiring_powerlines_g.Image"), Image)
        tool_obj_wiring_powerlines_g.Name = "tool_obj_wiring_powerlines_g"
        tool_obj_wiring_powerlines_g.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_g.Text = "Generic (black)"
        '
        'tool_obj_wiring_powerlines_l
        '
        tool_obj_wiring_powerlines_l.Image = CType(resources.GetObject("tool_obj_wiring_powerlines_l.Image"), Image)
        tool_obj_wiring_powerlines_l.Name = "tool_obj_wiring_powerlines_l"
        tool_obj_wiring_powerlines_l.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_l.Text = "Line (brown)"
        '
        'tool_obj_wiring_powerlines_n
        '
        tool_obj_wiring_powerlines_n.Image = CType(resources.GetObject("tool_obj_wiring_powerlines_n.Image"), Image)
        tool_obj_wiring_powerlines_n.Name = "tool_obj_wiring_powerlines_n"
        tool_obj_wiring_powerlines_n.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_n.Text = "Neutral (blue)"
        '
        'tool_obj_wiring_powerlines_pe
        '
        tool_obj_wiring_powerlines_pe.Image = CType(resources.GetObject("tool_obj_wiring_powerlines_pe.Image"), Image)
        tool_obj_wiring_powerlines_pe.Name = "tool_obj_wiring_powerlines_pe"
        tool_obj_wiring_powerlines_pe.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_pe.Text = "Protective Earth (green)"
        '
        'ToolStripMenuItem6
        '
        ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        ToolStripMenuItem6.Size = New System.Drawing.Size(271, 6)
        '
        'tool_obj_wiring_powerlines_outgoing1t
        '
        tool_obj_wiring_powerlines_outgoing1t.Image = My.Resources.Resources.tool_obj_wiring_line_outgoing1t
        tool_obj_wiring_powerlines_outgoing1t.Name = "tool_obj_wiring_powerlines_outgoing1t"
        tool_obj_wiring_powerlines_outgoing1t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_outgoing1t.Text = "Outgoing Cross-Reference, 1 Terminal"
        '
        'tool_obj_wiring_powerlines_outgoing2t
        '
        tool_obj_wiring_powerlines_outgoing2t.Image = My.Resources.Resources.tool_obj_wiring_line_outgoing2t
        tool_obj_wiring_powerlines_outgoing2t.Name = "tool_obj_wiring_powerlines_outgoing2t"
        tool_obj_wiring_powerlines_outgoing2t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_outgoing2t.Text = "Outgoing Cross-Reference, 2 Terminal"
        '
        'tool_obj_wiring_powerlines_outgoing3t
        '
        tool_obj_wiring_powerlines_outgoing3t.Image = My.Resources.Resources.tool_obj_wiring_line_outgoing3t
        tool_obj_wiring_powerlines_outgoing3t.Name = "tool_obj_wiring_powerlines_outgoing3t"
        tool_obj_wiring_powerlines_outgoing3t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_outgoing3t.Text = "Outgoing Cross-Reference, 3 Terminal"
        '
        'tool_obj_wiring_powerlines_outgoing4t
        '
        tool_obj_wiring_powerlines_outgoing4t.Image = My.Resources.Resources.tool_obj_wiring_line_outgoing4t
        tool_obj_wiring_powerlines_outgoing4t.Name = "tool_obj_wiring_powerlines_outgoing4t"
        tool_obj_wiring_powerlines_outgoing4t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_outgoing4t.Text = "Outgoing Cross-Reference, 4 Terminal"
        '
        'tool_obj_wiring_powerlines_outgoing5t
        '
        tool_obj_wiring_powerlines_outgoing5t.Image = My.Resources.Resources.tool_obj_wiring_line_outgoing5t
        tool_obj_wiring_powerlines_outgoing5t.Name = "tool_obj_wiring_powerlines_outgoing5t"
        tool_obj_wiring_powerlines_outgoing5t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_outgoing5t.Text = "Outgoing Cross-Reference, 5 Terminal"
        '
        'ToolStripMenuItem37
        '
        ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        ToolStripMenuItem37.Size = New System.Drawing.Size(271, 6)
        '
        'tool_obj_wiring_powerlines_incoming1t
        '
        tool_obj_wiring_powerlines_incoming1t.Image = My.Resources.Resources.tool_obj_wiring_line_incoming1t
        tool_obj_wiring_powerlines_incoming1t.Name = "tool_obj_wiring_powerlines_incoming1t"
        tool_obj_wiring_powerlines_incoming1t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_incoming1t.Text = "Incoming Cross-Reference, 1 Terminal"
        '
        'tool_obj_wiring_powerlines_incoming2t
        '
        tool_obj_wiring_powerlines_incoming2t.Image = My.Resources.Resources.tool_obj_wiring_line_incoming2t
        tool_obj_wiring_powerlines_incoming2t.Name = "tool_obj_wiring_powerlines_incoming2t"
        tool_obj_wiring_powerlines_incoming2t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_incoming2t.Text = "Incoming Cross-Reference, 2 Terminal"
        '
        'tool_obj_wiring_powerlines_incoming3t
        '
        tool_obj_wiring_powerlines_incoming3t.Image = My.Resources.Resources.tool_obj_wiring_line_incoming3t
        tool_obj_wiring_powerlines_incoming3t.Name = "tool_obj_wiring_powerlines_incoming3t"
        tool_obj_wiring_powerlines_incoming3t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_incoming3t.Text = "Incoming Cross-Reference, 3 Terminal"
        '
        'tool_obj_wiring_powerlines_incoming4t
        '
        tool_obj_wiring_powerlines_incoming4t.Image = My.Resources.Resources.tool_obj_wiring_line_incoming4t
        tool_obj_wiring_powerlines_incoming4t.Name = "tool_obj_wiring_powerlines_incoming4t"
        tool_obj_wiring_powerlines_incoming4t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_incoming4t.Text = "Incoming Cross-Reference, 4 Terminal"
        '
        'tool_obj_wiring_powerlines_incoming5t
        '
        tool_obj_wiring_powerlines_incoming5t.Image = My.Resources.Resources.tool_obj_wiring_line_incoming5t
        tool_obj_wiring_powerlines_incoming5t.Name = "tool_obj_wiring_powerlines_incoming5t"
        tool_obj_wiring_powerlines_incoming5t.Size = New System.Drawing.Size(274, 22)
        tool_obj_wiring_powerlines_incoming5t.Text = "Incoming Cross-Reference, 5 Terminal"
        '
        'tool_obj_wiring_connection
        '
        tool_obj_wiring_connection.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_wiring_connection_eleoutlet})
        tool_obj_wiring_connection.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_wiring_connection.Name = "tool_obj_wiring_connection"
        tool_obj_wiring_connection.Size = New System.Drawing.Size(214, 22)
        tool_obj_wiring_connection.Text = "Connections"
        '
        'tool_obj_wiring_connection_eleoutlet
        '
        tool_obj_wiring_connection_eleoutlet.Image = My.Resources.Resources.tool_obj_wiring_connection_eleoutlet
        tool_obj_wiring_connection_eleoutlet.Name = "tool_obj_wiring_connection_eleoutlet"
        tool_obj_wiring_connection_eleoutlet.Size = New System.Drawing.Size(157, 22)
        tool_obj_wiring_connection_eleoutlet.Text = "Electrical Outlet"
        '
        'tool_obj_wiring_switches
        '
        tool_obj_wiring_switches.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {tool_obj_wiring_switches_spst, tool_obj_wiring_switches_dpst, tool_obj_wiring_switches_spdt, tool_obj_wiring_switches_dpdt, ToolStripMenuItem19, tool_obj_wiring_switches_limitspst_no, tool_obj_wiring_switches_limitspst_nc, tool_obj_wiring_switches_limitdpst})
        tool_obj_wiring_switches.Image = My.Resources.Resources.tool_obj_folder
        tool_obj_wiring_switches.Name = "tool_obj_wiring_switches"
        tool_obj_wiring_switches.Size = New System.Drawing.Size(214, 22)
        tool_obj_wiring_switches.Text = "Switches"
        '
        'tool_obj_wiring_switches_spst
        '
        tool_obj_wiring_switches_spst.Image = My.Resources.Resources.tool_obj_wiring_switch_spst
        tool_obj_wiring_switches_spst.Name = "tool_obj_wiring_switches_spst"
        tool_obj_wiring_switches_spst.Size = New System.Drawing.Size(261, 22)
        tool_obj_wiring_switches_spst.Text = "SPST Switch, One-Pole"
        '
        'tool_obj_wiring_switches_dpst
        '
        tool_obj_wiring_switches_dpst.Image = My.Resources.Resources.tool_obj_wiring_switch_dpst
        tool_obj_wiring_switches_dpst.Name = "tool_obj_wiring_switches_dpst"
        tool_obj_wiring_switches_dpst.Size = New System.Drawing.Size(261, 22)
        tool_obj_wiring_switches_dpst.Text = "DPST Switch, Double-Pole"
        '
        'tool_obj_wiring_switches_spdt
        '
        tool_obj_wiring_switches_spdt.Image = My.Resources.Resources.tool_obj_wiring_switch_spdt
        tool_obj_wiring_switches_spdt.Name = "tool_obj_wiring_switches_spdt"
        tool_obj_wiring_switches_spdt.Size = New System.Drawing.Size(261, 22)
        tool_obj_wiring_switches_spdt.Text = "SPDT Switch, Changeover"
        '
        'tool_obj_wiring_switches_dpdt
        '
        tool_obj_wiring_switches_dpdt.Image = My.Resources.Resources.tool_obj_wiring_switch_dpdt
        tool_obj_wiring_switches_dpdt.Name = "tool_obj_wiring_switches_dpdt"
        tool_obj_wiring_switches_dpdt.Size = New System.Drawing.Size(261, 22)
        tool_obj_wiring_switches_dpdt.Text = "Intermediate Switch (Crossover)"
        '
        'ToolStripMenuItem19
        '
        ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        ToolStripMenuItem19.Size = New System.Drawing.Size(258, 6)
        '
        'tool_obj_wiring_switches_limitspst_no
        '
        tool_obj_wiring_switches_limitspst_no.Image = My.Resources.Resources.tool_obj_wiring_limit_no
        tool_obj_wiring_switches_limitspst_no.Name = "tool_obj_wiring_switches_limitspst_no"
        tool_obj_wiring_switches_limitspst_no.Size = New System.Drawing.Size(261, 22)
        tool_obj_wiring_switches_limitspst_no.Text = "SPST Limit Switch, Normally Open"
        '
        'tool_obj_wiring_switches_limitspst_nc
        '
        tool_obj_wiring_switches_limitspst_nc.Image = My.Resources.Resources.tool_obj_wiring_limit_nc
    End Sub
End Class
