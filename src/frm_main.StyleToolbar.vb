' Toolbar handlers for the main window that send each style, transform, ordering or new-object
' action to the project window returned by GetCurrentProject. Text-style handlers write the new
' value into that project's shared StyleText, re-render the texture of the selected text object if
' there is one, and then repaint. Rotate and flip act on the object being placed (NewObject) when
' one exists, and on the selection otherwise; ordering always acts on the selection. Each object
' button passes one Enum_ObjType to SetNewObject. ToolStyle_Init fills the drop-down lists, and
' ToolStyle_LoadCurrentProject copies a project's style back into the controls so they show the
' active project.
Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reacts to a new font size chosen in the size drop-down. The size goes into the project-wide
    ''' StyleText, so it applies both to the selected text object and to text objects created later
    ''' from that style.
    ''' </summary>
    Private Sub tool_styletext_fontsize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tool_styletext_fontsize.SelectedIndexChanged

        ' GetCurrentProject gives the active project window or Nothing. Every handler in this
        ' class that uses it checks for Nothing first, so toolbar actions do nothing when no
        ' project is open.
        Dim frm As frm_project = GetCurrentProject()

        ' VB evaluates this as (frm Is Nothing) = False, so the block runs only when a project
        ' window is present.
        If frm Is Nothing = False Then
            ' The combo's Text is passed as a string, whether it came from the list or was typed.
            ' Turning that text into a size is left to SetFontSize.
            frm.Project.StyleText.SetFontSize(tool_styletext_fontsize.Text)

            ' When SelectedSingleObject is Nothing, the ?. on the next line yields a Nothing
            ' Boolean. If treats that as False, so the texture step is skipped without an
            ' exception.
            Dim obj As clsObject = frm.Project.SelectedSingleObject
            If obj?.IsText Then

                ' Only the first DrawInfo entry is re-rendered. Its texture is rebuilt from that
                ' entry's own StyleColor and StyleText, so whether the new project value shows on
                ' screen depends on how that entry's StyleText relates to the project style just
                ' set.
                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                ' The title is updated with True only when a drawn object actually changed.
                ' Changing the default style with no text object selected leaves the title as it
                ' is.
                frm.FormTitleUpdate(True)

            End If
            ' The canvas is repainted whether or not an object changed.
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked from code also raises CheckStateChanged when the value differs. So
    ''' ToolStyle_LoadCurrentProject can run this handler and the italic and underline handlers,
    ''' writing the loaded value back into the same style and repainting.
    ''' </summary>
    Private Sub tool_styletext_fontbold_CheckStateChanged(sender As Object, e As EventArgs) Handles tool_styletext_fontbold.CheckStateChanged

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' Checked is True for both the Checked and Indeterminate states, so only Unchecked
            ' turns bold off.
            frm.Project.StyleText.Bold = tool_styletext_fontbold.Checked

            Dim obj As clsObject = frm.Project.SelectedSingleObject
            ' The same single-text-object check as the font size handler: with no selection, or a
            ' non-text selection, only the project default changes.
            If obj?.IsText Then

                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                frm.FormTitleUpdate(True)

            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the bold handler, writing the italic flag into StyleText.
    ''' </summary>
    Private Sub tool_styletext_fontitalic_CheckStateChanged(sender As Object, e As EventArgs) Handles tool_styletext_fontitalic.CheckStateChanged

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' The Indeterminate state counts as italic on, because Checked reports True for it.
            frm.Project.StyleText.Italic = tool_styletext_fontitalic.Checked

            Dim obj As clsObject = frm.Project.SelectedSingleObject
            If obj?.IsText Then

                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                frm.FormTitleUpdate(True)

            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the bold handler, writing the underline flag into StyleText.
    ''' </summary>
    Private Sub tool_styletext_fontunderline_CheckStateChanged(sender As Object, e As EventArgs) Handles tool_styletext_fontunderline.CheckStateChanged

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' Indeterminate counts as underline on, as with bold and italic.
            frm.Project.StyleText.Underline = tool_styletext_fontunderline.Checked

            Dim obj As clsObject = frm.Project.SelectedSingleObject
            If obj?.IsText Then

                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                frm.FormTitleUpdate(True)

            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Left, center and right alignment act as one radio group kept by hand. Each Click handler
    ''' sets the enum and then checks its own button and clears the other two.
    ''' </summary>
    Private Sub tool_styletext_alignhleft_Click(sender As Object, e As EventArgs) Handles tool_styletext_alignhleft.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' Clicking Left when the alignment is already Left still re-renders a selected text
            ' object and marks the title changed. There is no check that the value differs.
            frm.Project.StyleText.AlignmentH = clsStyleText.Enum_StyleText_AlignmentH.Left

            ' The three Checked assignments must agree with the enum value just set. If an
            ' alignment is added, every alignment handler and the Select Case in
            ' ToolStyle_LoadCurrentProject need the new button.
            tool_styletext_alignhleft.Checked = True
            tool_styletext_alignhcenter.Checked = False
            tool_styletext_alignhright.Checked = False

            Dim obj As clsObject = frm.Project.SelectedSingleObject
            If obj?.IsText Then

                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                frm.FormTitleUpdate(True)

            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Center alignment. The flow matches the Left handler and only the enum value and checked
    ''' button differ.
    ''' </summary>
    Private Sub tool_styletext_alignhcenter_Click(sender As Object, e As EventArgs) Handles tool_styletext_alignhcenter.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            frm.Project.StyleText.AlignmentH = clsStyleText.Enum_StyleText_AlignmentH.Center

            ' Only the center button ends up checked, which keeps the group showing the single
            ' value stored in StyleText.
            tool_styletext_alignhleft.Checked = False
            tool_styletext_alignhcenter.Checked = True
            tool_styletext_alignhright.Checked = False

            Dim obj As clsObject = frm.Project.SelectedSingleObject
            If obj?.IsText Then

                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                frm.FormTitleUpdate(True)

            End If
            frm.glcRefresh()
        End If

    End Sub

    ''' <summary>
    ''' Right alignment, the third member of the hand-kept radio group.
    ''' </summary>
    Private Sub tool_styletext_alignhright_Click(sender As Object, e As EventArgs) Handles tool_styletext_alignhright.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            frm.Project.StyleText.AlignmentH = clsStyleText.Enum_StyleText_AlignmentH.Right

            ' Only the right button ends up checked. ToolStyle_LoadCurrentProject rebuilds the
            ' same state from AlignmentH when projects are switched.
            tool_styletext_alignhleft.Checked = False
            tool_styletext_alignhcenter.Checked = False
            tool_styletext_alignhright.Checked = True

            Dim obj As clsObject = frm.Project.SelectedSingleObject
            If obj?.IsText Then

                obj.DrawInfo(0).GL_Text.ReLoadTexture(obj.DrawInfo(0).StyleColor, obj.DrawInfo(0).StyleText)
                frm.FormTitleUpdate(True)

            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Counterclockwise rotation. The target depends on whether an object is being placed: a
    ''' non-Nothing NewObject takes priority over the current selection.
    ''' </summary>
    Private Sub tool_stylerotate_ccw_Click(sender As Object, e As EventArgs) Handles tool_stylerotate_ccw.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' NewObject is the object not yet placed. While it exists, the selection is left
            ' untouched.
            If frm.Project.NewObject Is Nothing Then
                'Rotate some objects
                frm.Project.RotateCounterclockwiseSelectedObjects()
            Else
                'Rotate new object
                frm.Project.NewObject.RotateCounterclockwise()
                ' After the placement object changes shape, its selection area is recomputed so
                ' the area used for placement matches the rotated geometry. The selection branch
                ' does not need this call.
                frm.Project.SetNewObjectSelArea()
            End If
            ' These transform handlers do not call FormTitleUpdate themselves; they only request a
            ' repaint.
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Clockwise counterpart of the previous handler, with the same choice between NewObject and
    ''' the selection.
    ''' </summary>
    Private Sub tool_stylerotate_cw_Click(sender As Object, e As EventArgs) Handles tool_stylerotate_cw.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' With no placement object, every selected object is rotated through the project.
            If frm.Project.NewObject Is Nothing Then
                'Rotate some objects
                frm.Project.RotateClockwiseSelectedObjects()
            Else
                'Rotate new object
                frm.Project.NewObject.RotateClockwise()
                ' The selection area must be recomputed after every change to NewObject, the same
                ' as in the other rotate and flip handlers.
                frm.Project.SetNewObjectSelArea()
            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Horizontal flip, following the same NewObject-or-selection rule as rotation.
    ''' </summary>
    Private Sub tool_styleflip_h_Click(sender As Object, e As EventArgs) Handles tool_styleflip_h.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' The selection branch hands the whole job to the project method.
            If frm.Project.NewObject Is Nothing Then
                frm.Project.FlipHorizontallySelectedObjects()
            Else
                frm.Project.NewObject.FlipHorizontally()
                ' The flipped placement object gets a fresh selection area before the repaint.
                frm.Project.SetNewObjectSelArea()
            End If
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Vertical flip, the last handler that uses the NewObject-or-selection rule.
    ''' </summary>
    Private Sub tool_styleflip_v_Click(sender As Object, e As EventArgs) Handles tool_styleflip_v.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' Flips each selected object when nothing is being placed.
            If frm.Project.NewObject Is Nothing Then
                frm.Project.FlipVerticallySelectedObjects()
            Else
                frm.Project.NewObject.FlipVertically()
                ' The selection area is refreshed after the flip so it follows the new geometry.
                frm.Project.SetNewObjectSelArea()
            End If
            ' The repaint happens in both branches.
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Ordering handlers change the drawing order of the selected objects only. They ignore
    ''' NewObject, so they have no visible effect while an object is being placed unless something
    ''' is also selected.
    ''' </summary>
    Private Sub tool_styleorder_front_Click(sender As Object, e As EventArgs) Handles tool_styleorder_front.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' Moves the selection to the front of the drawing order. The repaint after it shows
            ' the new order.
            frm.Project.BringFrontSelectedObjects()
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Moves the selection one step forward. Unlike BringFront, this may leave other objects still
    ''' in front of it.
    ''' </summary>
    Private Sub tool_styleorder_forward_Click(sender As Object, e As EventArgs) Handles tool_styleorder_forward.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' The project does the reordering; this handler only forwards the request and
            ' repaints.
            frm.Project.BringForwardSelectedObjects()
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' One-step move backward, the counterpart of BringForward.
    ''' </summary>
    Private Sub tool_styleorder_backward_Click(sender As Object, e As EventArgs) Handles tool_styleorder_backward.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' Repaints after the project reorders the selection.
            frm.Project.SendBackwardSelectedObjects()
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Sends the selection to the very back, the counterpart of BringFront.
    ''' </summary>
    Private Sub tool_styleorder_back_Click(sender As Object, e As EventArgs) Handles tool_styleorder_back.Click

        Dim frm As frm_project = GetCurrentProject()

        If frm Is Nothing = False Then
            ' The selection is reordered before glcRefresh so the repaint draws the final order.
            frm.Project.SendBackSelectedObjects()
            frm.glcRefresh()
        End If
    End Sub

    ''' <summary>
    ''' Fills the four drop-downs from the descriptions the style classes provide and shows each
    ''' default.
    ''' </summary>
    Private Sub ToolStyle_Init()

        ' Clearing before AddRange prevents duplicate entries if this method runs more than once.
        tool_styleshape_bordersize.Items.Clear()
        tool_styleshape_bordersize.Items.AddRange(clsStyleShape.GetBorderSizeDescriptions.ToArray)
        ' The default description is assigned as text. The control shows it whether or not it
        ' matches a list entry.
        tool_styleshape_bordersize.Text = clsStyleShape.GetBorderSizeDefaultDescription


        ' Border style list, filled with the same clear-then-add pattern as border size.
        tool_styleshape_borderstyle.Items.Clear()
        tool_styleshape_borderstyle.Items.AddRange(clsStyleShape.GetBorderStyleDescriptions.ToArray)
        tool_styleshape_borderstyle.Text = clsStyleShape.GetBorderStyleDefaultDescription

        ' Font names come from clsStyleText as descriptions.
        tool_styletext_fontname.Items.Clear()
        tool_styletext_fontname.Items.AddRange(clsStyleText.GetFontNameDescriptions.ToArray)
        tool_styletext_fontname.Text = clsStyleText.GetFontNameDefaultDescription

        ' Font sizes are descriptions too. The size handler later passes the chosen text straight
        ' to SetFontSize.
        tool_styletext_fontsize.Items.Clear()
        tool_styletext_fontsize.Items.AddRange(clsStyleText.GetFontSizeDescriptions.ToArray)
        tool_styletext_fontsize.Text = clsStyleText.GetFontSizeDefaultDescription

    End Sub

    ''' <summary>
    ''' Copies the current project's style into the toolbar. GetCurrentProject must return a project
    ''' here, because every line dereferences it without the Nothing check the handlers use.
    ''' </summary>
    Public Sub ToolStyle_LoadCurrentProject()

        'Border & fill color
        tool_stylecolor_border.BackColor = GetCurrentProject.Project.StyleColor.BorderColor
        ' An alpha of 0 means fully transparent, which a plain BackColor cannot show. For example,
        ' Color.FromArgb(0, 255, 0, 0) gets the transparent marker image even though its RGB is
        ' red.
        If tool_stylecolor_border.BackColor.A = 0 Then
            tool_stylecolor_border.Image = My.Resources.tool_stylecolor_transparent
        Else
            ' An opaque border color clears the image so the BackColor itself shows.
            tool_stylecolor_border.Image = Nothing
        End If
        ' Fill color gets the same alpha test as the border color just above.
        tool_stylecolor_fill.BackColor = GetCurrentProject.Project.StyleColor.FillColor
        If tool_stylecolor_fill.BackColor.A = 0 Then
            ' A transparent fill also shows the marker image instead of the plain back color.
            tool_stylecolor_fill.Image = My.Resources.tool_stylecolor_transparent
        Else
            ' Clearing the image for an opaque fill keeps a marker left from a previous project
            ' from hiding the color.
            tool_stylecolor_fill.Image = Nothing
        End If

        'Shape
        tool_styleshape_bordersize.Text = GetCurrentProject.Project.StyleShape.GetBorderSizeCurrentDescription
        ' Shape settings are shown as the description strings the style classes produce, which
        ' matches how ToolStyle_Init fills the lists.
        tool_styleshape_borderstyle.Text = GetCurrentProject.Project.StyleShape.GetBorderStyleCurrentDescription

        'Text font
        tool_styletext_fontname.Text = GetCurrentProject.Project.StyleText.GetFontNameCurrentDescription
        ' Assigning the size text may itself raise SelectedIndexChanged and run the font size
        ' handler.
        tool_styletext_fontsize.Text = GetCurrentProject.Project.StyleText.GetFontSizeCurrentDescription

        ' Each of these assignments fires its CheckStateChanged handler when the value changes,
        ' writing the same flag back into StyleText.
        tool_styletext_fontbold.Checked = GetCurrentProject.Project.StyleText.Bold
        tool_styletext_fontitalic.Checked = GetCurrentProject.Project.StyleText.Italic
        tool_styletext_fontunderline.Checked = GetCurrentProject.Project.StyleText.Underline

        'Text align H
        tool_styletext_alignhleft.Checked = False
        ' All three buttons are cleared first, and then at most one is set. An AlignmentH value
        ' outside the three cases leaves every button unchecked.
        tool_styletext_alignhcenter.Checked = False
        tool_styletext_alignhright.Checked = False
        ' Only the button matching the stored alignment is checked, which gives the same state the
        ' Click handlers produce.
        Select Case GetCurrentProject.Project.StyleText.AlignmentH
            Case clsStyleText.Enum_StyleText_AlignmentH.Left
                tool_styletext_alignhleft.Checked = True
            Case clsStyleText.Enum_StyleText_AlignmentH.Center
                tool_styletext_alignhcenter.Checked = True
            Case clsStyleText.Enum_StyleText_AlignmentH.Right
                tool_styletext_alignhright.Checked = True
        End Select


    End Sub

    ''' <summary>
    ''' Each object button calls SetNewObject with exactly one Enum_ObjType value. Adding a button
    ''' means adding one handler like this with its enum value.
    ''' </summary>
    Private Sub tool_obj_shape_line_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_line.Click
        SetNewObject(Enum_ObjType.Shape_Line)
    End Sub

    Private Sub tool_obj_shape_line_strip_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_line_strip.Click
        SetNewObject(Enum_ObjType.Shape_LineStrip)
    End Sub

    Private Sub tool_obj_shape_line_loop_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_line_loop.Click
        SetNewObject(Enum_ObjType.Shape_LineLoop)
    End Sub

    Private Sub tool_obj_shape_square_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_square.Click
        SetNewObject(Enum_ObjType.Shape_Square)
    End Sub

    ''' <summary>
    ''' Rounded square, which uses its own enum value separate from the plain square.
    ''' </summary>
    Private Sub tool_obj_shape_square_rounded_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_square_rounded.Click
        SetNewObject(Enum_ObjType.Shape_SquareRounded)
    End Sub

    Private Sub tool_obj_shape_rectangle_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_rectangle.Click
        SetNewObject(Enum_ObjType.Shape_Rectangle)
    End Sub

    Private Sub tool_obj_shape_rectangle_rounded_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_rectangle_rounded.Click
        SetNewObject(Enum_ObjType.Shape_RectangleRounded)
    End Sub

    Private Sub tool_obj_shape_circle_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_circle.Click
        SetNewObject(Enum_ObjType.Shape_Circle)
    End Sub

    Private Sub tool_obj_shape_ellipse_Click(sender As Object, e As EventArgs) Handles tool_obj_shape_ellipse.Click
        SetNewObject(Enum_ObjType.Shape_Ellipse)
    End Sub

    ''' <summary>
    ''' Text objects created here are the ones the text-style handlers later re-render through
    ''' DrawInfo(0).
    ''' </summary>
    Private Sub tool_obj_text_Click(sender As Object, e As EventArgs) Handles tool_obj_text.Click
        SetNewObject(Enum_ObjType.Obj_Text)
    End Sub

    ''' <summary>
    ''' Image object, started the same way as the shapes.
    ''' </summary>
    Private Sub tool_obj_image_Click(sender As Object, e As EventArgs) Handles tool_obj_image.Click
        SetNewObject(Enum_ObjType.Obj_Image)
    End Sub

    ''' <summary>
    ''' Plan symbol buttons start here. They differ only in the enum value passed.
    ''' </summary>
    Private Sub tool_obj_plan_power_wh_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_power_wh.Click
        SetNewObject(Enum_ObjType.Plan_PowerWh)
    End Sub

    Private Sub tool_obj_plan_power_panel_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_power_panel.Click
        SetNewObject(Enum_ObjType.Plan_PowerPanel)
    End Sub

    Private Sub tool_obj_plan_power_ground_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_power_ground.Click
        SetNewObject(Enum_ObjType.Plan_PowerGround)
    End Sub

    Private Sub tool_obj_plan_junction_box_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_junction_box.Click
        SetNewObject(Enum_ObjType.Plan_JunctionBox)
    End Sub

    ''' <summary>
    ''' Cable identifier buttons, each mapped to one Plan_CableId value.
    ''' </summary>
    Private Sub tool_obj_plan_cableid_l_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_cableid_l.Click
        SetNewObject(Enum_ObjType.Plan_CableIdL)
    End Sub

    Private Sub tool_obj_plan_cableid_n_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_cableid_n.Click
        SetNewObject(Enum_ObjType.Plan_CableIdN)
    End Sub

    Private Sub tool_obj_plan_cableid_pe_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_cableid_pe.Click
        SetNewObject(Enum_ObjType.Plan_CableIdPE)
    End Sub

    Private Sub tool_obj_plan_cableid_lnpe_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_cableid_lnpe.Click
        SetNewObject(Enum_ObjType.Plan_CableIdLNPE)
    End Sub

    Private Sub tool_obj_plan_cableid_node_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_cableid_node.Click
        SetNewObject(Enum_ObjType.Plan_CableIdNode)
    End Sub

    ''' <summary>
    ''' Switch symbols for plans, one enum value per button.
    ''' </summary>
    Private Sub tool_obj_plan_switches_generic_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_switches_generic.Click
        SetNewObject(Enum_ObjType.Plan_SwitchGeneric)
    End Sub

    Private Sub tool_obj_plan_switches_onepole_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_switches_onepole.Click
        SetNewObject(Enum_ObjType.Plan_SwitchOnePole)
    End Sub

    Private Sub tool_obj_plan_switches_doublepole_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_switches_doublepole.Click
        SetNewObject(Enum_ObjType.Plan_SwitchDoublePole)
    End Sub

    Private Sub tool_obj_plan_switches_changeover_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_switches_changeover.Click
        SetNewObject(Enum_ObjType.Plan_SwitchChangeover)
    End Sub

    Private Sub tool_obj_plan_switches_intermediate_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_switches_intermediate.Click
        SetNewObject(Enum_ObjType.Plan_SwitchIntermediate)
    End Sub

    Private Sub tool_obj_plan_pushbuttons_generic_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_pushbuttons_generic.Click
        SetNewObject(Enum_ObjType.Plan_PushButtonGeneric)
    End Sub

    Private Sub tool_obj_plan_pushbuttons_illuminated_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_pushbuttons_illuminated.Click
        SetNewObject(Enum_ObjType.Plan_PushButtonIlluminated)
    End Sub

    Private Sub tool_obj_plan_pushbuttons_interlocked_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_pushbuttons_interlocked.Click
        SetNewObject(Enum_ObjType.Plan_PushButtonInterlocked)
    End Sub

    ''' <summary>
    ''' Relay symbols, each button mapped to its own enum value.
    ''' </summary>
    Private Sub tool_obj_plan_relays_sp_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_relays_sp.Click
        SetNewObject(Enum_ObjType.Plan_RelaySp)
    End Sub

    Private Sub tool_obj_plan_relays_spdt_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_relays_spdt.Click
        SetNewObject(Enum_ObjType.Plan_RelaySpDt)
    End Sub

    Private Sub tool_obj_plan_relays_time_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_relays_time.Click
        SetNewObject(Enum_ObjType.Plan_RelayTime)
    End Sub

    ''' <summary>
    ''' Socket buttons, each selecting a different Plan_Socket enum value.
    ''' </summary>
    Private Sub tool_obj_plan_sockets_generic_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_generic.Click
        SetNewObject(Enum_ObjType.Plan_SocketGeneric)
    End Sub

    Private Sub tool_obj_plan_sockets_10a_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_10a.Click
        SetNewObject(Enum_ObjType.Plan_Socket10A)
    End Sub

    Private Sub tool_obj_plan_sockets_16a_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_16a.Click
        SetNewObject(Enum_ObjType.Plan_Socket16A)
    End Sub

    Private Sub tool_obj_plan_sockets_1016a_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_1016a.Click
        SetNewObject(Enum_ObjType.Plan_Socket1016A)
    End Sub

    Private Sub tool_obj_plan_sockets_schuko_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_schuko.Click
        SetNewObject(Enum_ObjType.Plan_SocketSchuko)
    End Sub

    Private Sub tool_obj_plan_sockets_tv_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_tv.Click
        SetNewObject(Enum_ObjType.Plan_SocketTV)
    End Sub

    Private Sub tool_obj_plan_sockets_phone_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_sockets_phone.Click
        SetNewObject(Enum_ObjType.Plan_SocketPhone)
    End Sub

    ''' <summary>
    ''' Lighting symbols, the last of the Plan group.
    ''' </summary>
    Private Sub tool_obj_plan_lighting_generic_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_lighting_generic.Click
        SetNewObject(Enum_ObjType.Plan_LightGeneric)
    End Sub

    Private Sub tool_obj_plan_lighting_wall_Click(sender As Object, e As EventArgs) Handles tool_obj_plan_lighting_wall.Click
        SetNewObject(Enum_ObjType.Plan_LightWall)
    End Sub

    ''' <summary>
    ''' Wiring buttons start here, using the Wiring_ enum values with the same one-call pattern.
    ''' </summary>
    Private Sub tool_obj_wiring_supplysystems_l_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_l.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemL)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_n_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_n.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemN)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_pe_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_pe.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemPE)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_ln_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_ln.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemLN)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_lnpe_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_lnpe.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemLNPE)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_lll_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_lll.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemLLL)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_llln_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_llln.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemLLLN)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_lllpe_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_lllpe.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemLLLPE)
    End Sub

    Private Sub tool_obj_wiring_supplysystems_lllnpe_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_supplysystems_lllnpe.Click
        SetNewObject(Enum_ObjType.Wiring_SupplySystemLLLNPE)
    End Sub

    Private Sub tool_obj_wiring_energyconv_trafomono_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_energyconv_trafomono.Click
        SetNewObject(Enum_ObjType.Wiring_EConvTrafoMono)
    End Sub

    ''' <summary>
    ''' Power line buttons, with separate outgoing and incoming variants for each count.
    ''' </summary>
    Private Sub tool_obj_wiring_powerlines_g_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_g.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineG)
    End Sub

    Private Sub tool_obj_wiring_powerlines_l_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_l.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineL)
    End Sub

    Private Sub tool_obj_wiring_powerlines_n_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_n.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineN)
    End Sub

    Private Sub tool_obj_wiring_powerlines_pe_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_pe.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLinePE)
    End Sub

    Private Sub tool_obj_wiring_powerlines_outgoing1t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_outgoing1t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineOutgoing1T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_outgoing2t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_outgoing2t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineOutgoing2T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_outgoing3t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_outgoing3t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineOutgoing3T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_outgoing4t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_outgoing4t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineOutgoing4T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_outgoing5t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_outgoing5t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineOutgoing5T)
    End Sub

    ''' <summary>
    ''' Incoming variants mirror the outgoing ones above, one enum value per count.
    ''' </summary>
    Private Sub tool_obj_wiring_powerlines_incoming1t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_incoming1t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineIncoming1T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_incoming2t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_incoming2t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineIncoming2T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_incoming3t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_incoming3t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineIncoming3T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_incoming4t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_incoming4t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineIncoming4T)
    End Sub

    Private Sub tool_obj_wiring_powerlines_incoming5t_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powerlines_incoming5t.Click
        SetNewObject(Enum_ObjType.Wiring_PowerLineIncoming5T)
    End Sub

    Private Sub tool_obj_wiring_connection_eleoutlet_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_connection_eleoutlet.Click
        SetNewObject(Enum_ObjType.Wiring_ConnectionEleOutlet)
    End Sub

    ''' <summary>
    ''' Wiring switch buttons map to the Wiring_Switch values.
    ''' </summary>
    Private Sub tool_obj_wiring_switches_spst_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_spst.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchSPST)
    End Sub

    Private Sub tool_obj_wiring_switches_dpst_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_dpst.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchDPST)
    End Sub

    Private Sub tool_obj_wiring_switches_spdt_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_spdt.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchSPDT)
    End Sub

    Private Sub tool_obj_wiring_switches_dpdt_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_dpdt.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchDPDT)
    End Sub

    Private Sub tool_obj_wiring_switches_limitspst_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_limitspst_no.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchLimitSPSTNO)
    End Sub

    Private Sub tool_obj_wiring_switches_limitspst_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_limitspst_nc.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchLimitSPSTNC)
    End Sub

    Private Sub tool_obj_wiring_switches_limitdpst_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_switches_limitdpst.Click
        SetNewObject(Enum_ObjType.Wiring_SwitchLimitSPDT)
    End Sub

    ''' <summary>
    ''' Selector buttons map to Wiring_RotarySwitch values.
    ''' </summary>
    Private Sub tool_obj_wiring_selectors_0_I_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_selectors_0_I.Click
        SetNewObject(Enum_ObjType.Wiring_RotarySwitch0I)
    End Sub

    Private Sub tool_obj_wiring_selectors_0_I_II_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_selectors_0_I_II.Click
        SetNewObject(Enum_ObjType.Wiring_RotarySwitch0III)
    End Sub

    Private Sub tool_obj_wiring_selectors_0_I_II_III_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_selectors_0_I_II_III.Click
        SetNewObject(Enum_ObjType.Wiring_RotarySwitch0IIIIII)
    End Sub

    Private Sub tool_obj_wiring_selectors_I_II_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_selectors_I_II.Click
        SetNewObject(Enum_ObjType.Wiring_RotarySwitchIII)
    End Sub

    Private Sub tool_obj_wiring_selectors_I_0_II_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_selectors_I_0_II.Click
        SetNewObject(Enum_ObjType.Wiring_RotarySwitchI0II)
    End Sub

    Private Sub tool_obj_wiring_selectors_I_0_II_maintained_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_selectors_I_0_II_maintained.Click
        SetNewObject(Enum_ObjType.Wiring_RotarySwitchI0IIMaintained)
    End Sub

    ''' <summary>
    ''' Push button symbols for wiring, separate from the Plan push buttons above.
    ''' </summary>
    Private Sub tool_obj_wiring_push_button_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_push_button_no.Click
        SetNewObject(Enum_ObjType.Wiring_PushButtonNO)
    End Sub

    Private Sub tool_obj_wiring_push_button_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_push_button_nc.Click
        SetNewObject(Enum_ObjType.Wiring_PushButtonNC)
    End Sub

    Private Sub tool_obj_wiring_push_button_nc_mushroom_twist_latch_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_push_button_nc_mushroom_twist_latch.Click
        SetNewObject(Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch)
    End Sub

    ''' <summary>
    ''' Coil variants, each a distinct Wiring_Coil value.
    ''' </summary>
    Private Sub tool_obj_wiring_coils_standard_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_standard.Click
        SetNewObject(Enum_ObjType.Wiring_CoilStandard)
    End Sub

    Private Sub tool_obj_wiring_coils_latchedmec_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_latchedmec.Click
        SetNewObject(Enum_ObjType.Wiring_CoilLatchedMechanical)
    End Sub

    Private Sub tool_obj_wiring_coils_latchedmag1_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_latchedmag1.Click
        SetNewObject(Enum_ObjType.Wiring_CoilLatchedMagnetic1)
    End Sub

    Private Sub tool_obj_wiring_coils_latchedmag2_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_latchedmag2.Click
        SetNewObject(Enum_ObjType.Wiring_CoilLatchedMagnetic2)
    End Sub

    Private Sub tool_obj_wiring_coils_ondelay_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_ondelay.Click
        SetNewObject(Enum_ObjType.Wiring_CoilOnDelay)
    End Sub

    Private Sub tool_obj_wiring_coils_offdelay_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_offdelay.Click
        SetNewObject(Enum_ObjType.Wiring_CoilOffDelay)
    End Sub

    Private Sub tool_obj_wiring_coils_onoffdelay_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_onoffdelay.Click
        SetNewObject(Enum_ObjType.Wiring_CoilOnOffDelay)
    End Sub

    Private Sub tool_obj_wiring_coils_intermittent_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_coils_intermittent.Click
        SetNewObject(Enum_ObjType.Wiring_CoilIntermittent)
    End Sub

    ''' <summary>
    ''' Auxiliary contact buttons, including delayed and thermal variants below.
    ''' </summary>
    Private Sub tool_obj_wiring_auxcontacts_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxcontacts_no.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNO)
    End Sub

    Private Sub tool_obj_wiring_auxcontacts_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxcontacts_nc.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNC)
    End Sub

    Private Sub tool_obj_wiring_auxcontacts_changeover_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxcontacts_changeover.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactChangeover)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_ondelay_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_ondelay_no.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNOOnDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_ondelay_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_ondelay_nc.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNCOnDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_ondelay_changeover_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_ondelay_changeover.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactChangeoverOnDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_offdelay_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_offdelay_no.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNOOffDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_offdelay_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_offdelay_nc.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNCOffDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_offdelay_changeover_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_offdelay_changeover.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactChangeoverOffDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_onoffdelay_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_onoffdelay_no.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNOOnOffDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_onoffdelay_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_onoffdelay_nc.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNCOnOffDelay)
    End Sub

    Private Sub tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxiliarycontacts_onoffdelay_changeover.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay)
    End Sub

    Private Sub tool_obj_wiring_auxcontacts_thermal_no_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxcontacts_thermal_no.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNOThermal)
    End Sub

    Private Sub tool_obj_wiring_auxcontacts_thermal_nc_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_auxcontacts_thermal_nc.Click
        SetNewObject(Enum_ObjType.Wiring_AuxContactNCThermal)
    End Sub

    ''' <summary>
    ''' Power contact buttons differ only by the pole count in the enum name.
    ''' </summary>
    Private Sub tool_obj_wiring_powercontacts_2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powercontacts_2p.Click
        SetNewObject(Enum_ObjType.Wiring_PowerContact2P)
    End Sub

    Private Sub tool_obj_wiring_powercontacts_3p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powercontacts_3p.Click
        SetNewObject(Enum_ObjType.Wiring_PowerContact3P)
    End Sub

    Private Sub tool_obj_wiring_powercontacts_4p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_powercontacts_4p.Click
        SetNewObject(Enum_ObjType.Wiring_PowerContact4P)
    End Sub

    ''' <summary>
    ''' Manual disconnect switch, one-pole variant.
    ''' </summary>
    Private Sub tool_obj_wiring_manualswitches_switchdisc_1p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdisc_1p.Click
        SetNewObject(Enum_ObjType.Wiring_ManualSwitchDisc1P)
    End Sub

    Private Sub tool_obj_wiring_manualswitches_switchdisc_2p_Click(sender As Object, e As EventArgs) Handles tool_obj_wiring_manualswitches_switchdisc_2p.Click
        ' Two-pole variant and the last object button. New buttons follow the same single
        ' SetNewObject call.
        SetNewObject(Enum_ObjType.Wiring_ManualSwitchDisc2P)
    End Sub

End Class
