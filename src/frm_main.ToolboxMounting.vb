' Toolbox buttons on the main form each start placing one kind of object in the active project,
' and every button routes through SetNewObject. SetNewObject ignores the click when no project is
' open or the project is running. Otherwise it clears the selection, pops the project's style
' stack, hands the type to the project and repaints the GL control. StatusUpdate reads the
' project's last mouse-move data to show the sheet name and cursor position in millimetres. It
' then takes the single selected object, or else the object being placed, and writes a size or
' segment lengths for shapes and images into the size field. Handlers and StatusUpdate share no
' fields of their own; both work on the project returned by GetCurrentProject.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports ValleTro.mdl_Object
Imports ValleTro.frm_main
Imports OpenTK.Graphics.OpenGL
Imports IO = System.IO

Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

#Region "Toolbox"

    ''' <summary>
    ''' Each toolbox handler in this region does one thing: it passes a fixed Enum_ObjType to
    ''' SetNewObject. All checks live there, so adding a tool means adding a handler like these with
    ''' its own Handles clause and enum value.
    ''' </summary>
    Private Sub tool_obj_mounting_paneld_pushbgreen_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbgreen.Click

        SetNewObject(Enum_ObjType.Mounting_PanelDevPushButtonGreen)

    End Sub

	Private Sub tool_obj_mounting_paneld_pushbblue_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbblue.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevPushButtonBlue)

	End Sub

	Private Sub tool_obj_mounting_paneld_pushbwhite_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbwhite.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevPushButtonWhite)

	End Sub

	Private Sub tool_obj_mounting_paneld_pushbgrey_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbgrey.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevPushButtonGrey)

	End Sub

	''' <summary>
	''' The Handles clause, not the method name, binds this handler to the black button's Click
	''' event, so the missing underscore before Click does not change when it runs.
	''' </summary>
	Private Sub tool_obj_mounting_paneld_pushbblackClick(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbblack.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevPushButtonBlack)

	End Sub

	Private Sub tool_obj_mounting_paneld_pushbemergency_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_pushbemergency.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevPushEmergency)

	End Sub

	''' <summary>
	''' This handler is bound through Handles to the rots0I1p control. The "sel" in its name plays
	''' no part in the wiring, and the same holds for the next two handlers.
	''' </summary>
	Private Sub tool_obj_mounting_paneld_sel0I1p_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rots0I1p.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitch0I1P)

	End Sub

	Private Sub tool_obj_mounting_paneld_sel0I2p_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rots0I2p.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitch0I2P)

	End Sub

	Private Sub tool_obj_mounting_paneld_sel0I3p_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rots0I3p.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitch0I3P)

	End Sub

	Private Sub tool_obj_mounting_paneld_rots0III_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rots0III.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitch0III)

	End Sub

	Private Sub tool_obj_mounting_paneld_rots0IIIIII_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rots0IIIIII.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII)

	End Sub

	Private Sub tool_obj_mounting_paneld_rotsIII_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rotsIII.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitchIII)

	End Sub

	Private Sub tool_obj_mounting_paneld_rotsIII2p_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rotsIII2p.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitchIII2P)

	End Sub

	Private Sub tool_obj_mounting_paneld_rotsI0II_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rotsI0II.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitchI0II)

	End Sub

	''' <summary>
	''' This is a separate enum value from the I0II handler above. The two tools create different
	''' object types even though the control names differ only by a suffix.
	''' </summary>
	Private Sub tool_obj_mounting_paneld_rotsI0IImaint_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_rotsI0IImaint.Click

		SetNewObject(Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained)

	End Sub

	Private Sub tool_obj_mounting_paneld_lampred_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_lampred.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevLampRed)

	End Sub

	Private Sub tool_obj_mounting_paneld_lampyellow_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_lampyellow.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevLampYellow)

	End Sub

	Private Sub tool_obj_mounting_paneld_lampgreen_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_lampgreen.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevLampGreen)

	End Sub

	Private Sub tool_obj_mounting_paneld_lampblue_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_lampblue.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevLampBlue)

	End Sub

	Private Sub tool_obj_mounting_paneld_lampwhite_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_paneld_lampwhite.Click

		SetNewObject(Enum_ObjType.Mounting_PanelDevLampWhite)

	End Sub

	''' <summary>
	''' This field device tool uses the same path as the panel tools. The enum value alone decides
	''' which object the project starts placing.
	''' </summary>
	Private Sub tool_obj_mounting_fieldd_switchlimitspdt_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_fieldd_switchlimitspdt.Click

		SetNewObject(Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT)

	End Sub

	''' <summary>
	''' The actuator and accessory tools below follow the same one-line pattern and go through the
	''' same running-project guard in SetNewObject.
	''' </summary>
	Private Sub tool_obj_mounting_actuators_mat6t_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_actuators_mat6t.Click

		SetNewObject(Enum_ObjType.Mounting_ActuatorMAT6T)

	End Sub

	Private Sub tool_obj_mounting_actuators_terminallink_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_actuators_terminallink.Click

		SetNewObject(Enum_ObjType.Mounting_ActuatorMATTerminalLink)

	End Sub

	Private Sub tool_obj_mounting_accwirenut_Click(sender As Object, e As EventArgs) Handles tool_obj_mounting_accwirenut.Click

		SetNewObject(Enum_ObjType.Mounting_AccWireNut)

	End Sub

	''' <summary>
	''' This is the shared entry point for every toolbox click. The order matters: the guards come
	''' first, then the selection and style state are cleared, then the new type is handed to the
	''' project, and the view is repainted last.
	''' </summary>
	Private Sub SetNewObject(type As Enum_ObjType)

		Dim frmProject As frm_project = GetCurrentProject()
		' With no project form open there is nothing to place into, so the click is dropped
		' silently.
		If frmProject Is Nothing Then Exit Sub
		' While the project is running, the tool click is ignored. No selection is cleared and no
		' placement starts.
		If frmProject.Project.Running Then Exit Sub

		' The selection is cleared before the new object is set. StatusUpdate prefers
		' SelectedSingleObject and falls back to NewObject only when nothing is selected, so a
		' leftover selection would hide the placement size.
		frmProject.Project.DeselectObjects()
		frmProject.Project.StyleStack_Pop()
		frmProject.Project.SetNewObject(type)
		' The repaint is explicit, so the change of tool shows at once rather than on the next
		' mouse or paint event.
		frmProject.glcRefresh()

	End Sub

#End Region

    ''' <summary>
    ''' This method refreshes the three status fields: sheet name, cursor XY and object size. Unlike
    ''' SetNewObject, it does not test GetCurrentProject for Nothing, so it relies on a project form
    ''' being current when it is called.
    ''' </summary>
    Public Sub StatusUpdate()

        Dim FrmProject As frm_project = GetCurrentProject()

        ' A Nothing sheet means the last mouse move was not over a sheet. In that case both the
        ' sheet and the position fields are cleared instead of keeping stale text.
        If FrmProject.Project.MouseInfo_Move.Sheet IsNot Nothing Then

            status_sheet.Text = FrmProject.Project.MouseInfo_Move.Sheet.Name

            Dim Pos As PointF = FrmProject.Project.MouseInfo_Move.C_SheetMm

            ' Each coordinate is rounded to one decimal in the current culture's format. For
            ' example, X = 12.34 and Y = -3 become "12.3 ; -3.0 (mm)".
            status_xy.Text = Format(Pos.X, "0.0") & " ; " & Format(Pos.Y, "0.0") & " (mm)"

        Else

            status_sheet.Text = ""
            status_xy.Text = ""

        End If

		' The selected single object takes precedence. When nothing is selected, the object
		' currently being placed is used instead.
		Dim Obj As clsObject = FrmProject.Project.SelectedSingleObject
		If Obj Is Nothing Then Obj = FrmProject.Project.NewObject
		' Only shapes and images report a size. When Obj is already Nothing, the null-conditional
		' comparisons yield Nothing, which the If treats as False, so Obj stays Nothing.
		If Obj?.IsShape = False AndAlso Obj?.IsImage = False Then Obj = Nothing

		' If Obj is Nothing or has no points yet, the condition is not True and the size field is
		' cleared in the final Else.
		If Obj?.ShapeNew_HavePoints Then

			' A straight line shows the distance between the two ends of its first XYWHR entry.
			' For example, (0,0) to (3,4) gives "5.0 (mm)".
			If Obj.Type = Enum_ObjType.Shape_Line Then

				Dim X1 As Single = Obj.DrawInfo(0).XYWHR(0).X1
				Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(0).Y1

				Dim X2 As Single = Obj.DrawInfo(0).XYWHR(0).X2
				Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(0).Y2

				status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

			ElseIf Obj.Type = Enum_ObjType.Shape_LineStrip OrElse Obj.Type = Enum_ObjType.Shape_LineLoop Then

				' While a strip or loop is still being drawn, the length shown is the live segment
				' between the last point and the point before it.
				If Obj Is FrmProject.Project.NewObject Then

					Dim X1 As Single = Obj.DrawInfo(0).LastXYWHR.X1
					Dim Y1 As Single = Obj.DrawInfo(0).LastXYWHR.Y1

					Dim X2 As Single = Obj.DrawInfo(0).PreLastXYWHR.X1
					Dim Y2 As Single = Obj.DrawInfo(0).PreLastXYWHR.Y1

					status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

				Else

					' For an existing strip or loop, lengths appear only while the left button is
					' held on an object with a valid edit point index. Every other case clears the
					' field.
					If FrmProject.Project.MouseInfo_DownLeft.Active Then
						If FrmProject.Project.MouseInfo_DownLeft.Obj IsNot Nothing Then
							If FrmProject.Project.MouseInfo_DownLeft.ShapeEdit_IndexPoint >= 0 Then

								Dim Index As Integer = FrmProject.Project.MouseInfo_DownLeft.ShapeEdit_IndexPoint
								' The point index comes from the mouse-down object's
								' ShapeEdit_Points, while coordinates are read from
								' Obj.DrawInfo(0).XYWHR. The branches below assume these two lists
								' line up one entry per point.
								Dim LastIndex As Integer = FrmProject.Project.MouseInfo_DownLeft.Obj.ShapeEdit_Points.Count - 1

								' In a strip, the end points have a single neighbour, so they show
								' one length. Interior points show the segments on both sides.
								If Obj.Type = Enum_ObjType.Shape_LineStrip Then

									' The first point's only segment runs to point 1. This needs
									' at least two points in XYWHR.
									If Index = 0 Then

										Dim X1 As Single = Obj.DrawInfo(0).XYWHR(0).X1
										Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(0).Y1

										Dim X2 As Single = Obj.DrawInfo(0).XYWHR(1).X1
										Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(1).Y1

										status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

									ElseIf Index = LastIndex Then

										' The last point's only segment runs back to the point
										' before it.
										Dim X1 As Single = Obj.DrawInfo(0).XYWHR(Index).X1
										Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(Index).Y1

										Dim X2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).X1
										Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).Y1

										status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

									Else

										' An interior point shows the segment to its previous
										' point first and then, after "; ", the segment to its
										' next point. For points (0,0), (3,4), (3,10) and Index 1,
										' the text is "5.0 (mm); 6.0 (mm)".
										Dim X1 As Single = Obj.DrawInfo(0).XYWHR(Index).X1
										Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(Index).Y1

										Dim X2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).X1
										Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).Y1

										'-------------------------------------------------------

										status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

										' The same X1..Y2 variables are reused for the second
										' segment. Both ends must be reloaded because X1/Y1 was
										' overwritten conceptually by the first pair.
										X1 = Obj.DrawInfo(0).XYWHR(Index).X1
										Y1 = Obj.DrawInfo(0).XYWHR(Index).Y1

										X2 = Obj.DrawInfo(0).XYWHR(Index + 1).X1
										Y2 = Obj.DrawInfo(0).XYWHR(Index + 1).Y1

										'-------------------------------------------------------

										status_sz.Text &= "; " & Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

									End If

								Else
									' In a loop, the closing segment joins the last point back to
									' point 0, so every point, including the ends, has two
									' neighbours and shows two lengths.
									If Index = 0 Then

										' For point 0, the first length is the closing segment to
										' the last point and the second is the segment to point 1.
										' For a 10 mm square traced from (0,0), both read "10.0
										' (mm)".
										Dim X1 As Single = Obj.DrawInfo(0).XYWHR(0).X1
										Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(0).Y1

										Dim X2 As Single = Obj.DrawInfo(0).XYWHR(LastIndex).X1
										Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(LastIndex).Y1

										status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

										'-------------------------------------------------------

										X1 = Obj.DrawInfo(0).XYWHR(0).X1
										Y1 = Obj.DrawInfo(0).XYWHR(0).Y1

										X2 = Obj.DrawInfo(0).XYWHR(1).X1
										Y2 = Obj.DrawInfo(0).XYWHR(1).Y1

										status_sz.Text &= "; " & Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

									ElseIf Index = LastIndex Then

										' For the last point, the first length goes to the
										' previous point and the second wraps forward to point 0
										' along the closing segment.
										Dim X1 As Single = Obj.DrawInfo(0).XYWHR(Index).X1
										Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(Index).Y1

										Dim X2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).X1
										Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).Y1

										status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

										'-------------------------------------------------------

										X1 = Obj.DrawInfo(0).XYWHR(Index).X1
										Y1 = Obj.DrawInfo(0).XYWHR(Index).Y1

										X2 = Obj.DrawInfo(0).XYWHR(0).X1
										Y2 = Obj.DrawInfo(0).XYWHR(0).Y1

										status_sz.Text &= "; " & Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

									Else

										' Interior points of a loop are handled exactly as in a
										' strip: the previous segment first, then the next one.
										Dim X1 As Single = Obj.DrawInfo(0).XYWHR(Index).X1
										Dim Y1 As Single = Obj.DrawInfo(0).XYWHR(Index).Y1

										Dim X2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).X1
										Dim Y2 As Single = Obj.DrawInfo(0).XYWHR(Index - 1).Y1

										status_sz.Text = Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

										'-------------------------------------------------------

										X1 = Obj.DrawInfo(0).XYWHR(Index).X1
										Y1 = Obj.DrawInfo(0).XYWHR(Index).Y1

										X2 = Obj.DrawInfo(0).XYWHR(Index + 1).X1
										Y2 = Obj.DrawInfo(0).XYWHR(Index + 1).Y1

										status_sz.Text &= "; " & Format(Math.Sqrt((X1 - X2) ^ 2 + (Y1 - Y2) ^ 2), "0.0") & " (mm)"

									End If
								End If

							Else

								' A negative edit index means the press did not land on a point,
								' so no segment length applies.
								status_sz.Text = ""

							End If
						Else

							status_sz.Text = ""

						End If
					Else

						status_sz.Text = ""

					End If

				End If

			ElseIf Obj.Type = Enum_ObjType.Shape_Square OrElse Obj.Type = Enum_ObjType.Shape_SquareRounded Then

				' A square reports only its Width. Abs keeps the size positive when Width is
				' negative, for example -12.5 shows as "12.5 (mm)".
				Dim Size As Single = Obj.DrawInfo(0).XYWHR(0).Width

				status_sz.Text = Format(Math.Abs(Size), "0.0") & " (mm)"

			ElseIf Obj.Type = Enum_ObjType.Shape_Rectangle OrElse Obj.Type = Enum_ObjType.Shape_RectangleRounded OrElse Obj.Type = Enum_ObjType.Obj_Image Then

				' Rectangles, rounded rectangles and images share a width × height readout, each
				' side made positive. Width -20 and Height 10 give "20.0 × 10.0 (mm)".
				Dim X As Single = Obj.DrawInfo(0).XYWHR(0).Width
				Dim Y As Single = Obj.DrawInfo(0).XYWHR(0).Height

				status_sz.Text = Format(Math.Abs(X), "0.0") & " × " & Format(Math.Abs(Y), "0.0") & " (mm)"

			ElseIf Obj.Type = Enum_ObjType.Shape_Circle Then

				' A circle shows its diameter as twice RadiusX, with no Abs applied. RadiusX 7.5
				' shows as "15.0 (mm)".
				Dim Size As Single = Obj.DrawInfo(0).XYWHR(0).RadiusX * 2

				status_sz.Text = Format(Size, "0.0") & " (mm)"

			ElseIf Obj.Type = Enum_ObjType.Shape_Ellipse Then

				' An ellipse shows both diameters, taken from RadiusX and RadiusY, each doubled.
				' Radii 5 and 2.5 give "10.0 × 5.0 (mm)".
				Dim X As Single = Obj.DrawInfo(0).XYWHR(0).RadiusX * 2
				Dim Y As Single = Obj.DrawInfo(0).XYWHR(0).RadiusY * 2

				status_sz.Text = Format(X, "0.0") & " × " & Format(Y, "0.0") & " (mm)"

			Else

				' Shape types not listed here, such as other shapes with points, get an empty size
				' field.
				status_sz.Text = ""

			End If

		Else

			status_sz.Text = ""

		End If

	End Sub

#Region "Mounting"

#Region "2D"

	''' <summary>
	''' The 2D mounting tools use the same pattern as the toolbox tools above. Each passes its own
	''' Enum_ObjType to SetNewObject, so the running-project guard and the deselection apply to them
	''' as well.
	''' </summary>
	Private Sub tool_obj2d_mounting_energymet_ln_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_energymet_ln.Click
		SetNewObject(Enum_ObjType.Mounting2D_EnergyMetLN)

	End Sub

	Private Sub tool_obj2d_mounting_energymet_llln_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_energymet_llln.Click
		SetNewObject(Enum_ObjType.Mounting2D_EnergyMetLLLN)

	End Sub

	Private Sub tool_obj2d_mounting_grounding_earth_artificial_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_grounding_earth_artificial.Click
		SetNewObject(Enum_ObjType.Mounting2D_GroundingEarthArtificial)

	End Sub

	Private Sub tool_obj2d_mounting_grounding_earth_natural_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_grounding_earth_natural.Click
		SetNewObject(Enum_ObjType.Mounting2D_GroundingEarthNatural)

	End Sub

	Private Sub tool_obj2d_mounting_grounding_earth_terminal5_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_grounding_earth_terminal5.Click
		SetNewObject(Enum_ObjType.Mounting2D_GroundingEarthTerminal5)

	End Sub

	Private Sub tool_obj2d_mounting_grounding_earth_terminal10_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_grounding_earth_terminal10.Click
		SetNewObject(Enum_ObjType.Mounting2D_GroundingEarthTerminal10)

	End Sub

	''' <summary>
	''' The colour variants of this group are separate enum values. Each colour creates its own
	''' object type rather than one type with a colour property set here.
	''' </summary>
	Private Sub tool_obj2d_mounting_powerl_black_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_black.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineBlack)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_brown_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_brown.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineBrown)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_grey_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_grey.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineGrey)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_blue_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_blue.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineBlue)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_green_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_green.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineGreen)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_red_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_red.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineRed)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_orange_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_orange.Click
		SetNewObject(Enum_ObjType.Mounting2D_PowerLineOrange)

	End Sub

	''' <summary>
	''' These two handlers create the outgoing and incoming variants as distinct types, each placed
	''' on its own through SetNewObject.
	''' </summary>
	Private Sub tool_obj2d_mounting_powerl_outgoing5t_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_outgoing5t.Click
		SetNewObject(Enum_ObjType.Mounting2D_CrossRefOut5T)

	End Sub

	Private Sub tool_obj2d_mounting_powerl_incoming5t_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_powerl_incoming5t.Click
		SetNewObject(Enum_ObjType.Mounting2D_CrossRefInc5T)

	End Sub

	''' <summary>
	''' The wall device handlers that follow differ only in the enum value they pass. The placement
	''' itself is left to the project's SetNewObject.
	''' </summary>
	Private Sub tool_obj2d_mounting_walld_spst_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_spst.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevSPST)

	End Sub

	Private Sub tool_obj2d_mounting_walld_dpst_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_dpst.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevDPST)

	End Sub

	Private Sub tool_obj2d_mounting_walld_spdt_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_spdt.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevSPDT)

	End Sub

	Private Sub tool_obj2d_mounting_walld_dpdt_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_dpdt.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevDPDT)

	End Sub

	Private Sub tool_obj2d_mounting_walld_pushbutton_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_pushbutton.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevPushButton)

	End Sub

	Private Sub tool_obj2d_mounting_walld_pushbuttoninterlocked_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_pushbuttoninterlocked.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frontswitch_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frontswitch.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrontSwitch)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frontswitchIO_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frontswitchIO.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrontSwitchIO)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frontpushbutton_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frontpushbutton.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrontPushButton)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frontpushbuttoninterlocked_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frontpushbuttoninterlocked.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrontPushButtonInterlocked)

	End Sub

	''' <summary>
	''' The t1 and t2 handlers map to different enum values, so each relay variant is placed as its
	''' own type.
	''' </summary>
	Private Sub tool_obj2d_mounting_walld_rel1p2s_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_rel1p2s_t1.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevRelay1P2St1)

	End Sub

	Private Sub tool_obj2d_mounting_walld_rel1p2s_t2_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_rel1p2s_t2.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevRelay1P2St2)

	End Sub

	Private Sub tool_obj2d_mounting_walld_rel2p4s_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_rel2p4s_t1.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevRelay2P4St1)

	End Sub

	Private Sub tool_obj2d_mounting_walld_rel2p4s_t2_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_rel2p4s_t2.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevRelay2P4St2)

	End Sub

	''' <summary>
	''' The socket handlers keep the _L and _F suffixes from their enum values. The suffix lives in
	''' the enum name and is not interpreted here.
	''' </summary>
	Private Sub tool_obj2d_mounting_walld_1016a_L_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_1016a_L.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevSocket1016A_L)

	End Sub

	Private Sub tool_obj2d_mounting_walld_schuko_F_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_schuko_F.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevSocketSchuko_F)

	End Sub

	Private Sub tool_obj2d_mounting_walld_front1016a_L_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_front1016a_L.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrontSocket1016A_L)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frontschuko_F_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frontschuko_F.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrontSocketSchuko_F)

	End Sub

	Private Sub tool_obj2d_mounting_walld_lightbulb_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_lightbulb.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevLightBulb)

	End Sub

	Private Sub tool_obj2d_mounting_walld_jbox1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_jbox1.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevJBox1)

	End Sub

	Private Sub tool_obj2d_mounting_walld_box503_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_box503.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevBox503)

	End Sub

	Private Sub tool_obj2d_mounting_walld_box504_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_box504.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevBox504)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frame3m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frame3m.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrame3M)

	End Sub

	Private Sub tool_obj2d_mounting_walld_frame4m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_frame4m.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevFrame4M)

	End Sub

	Private Sub tool_obj2d_mounting_walld_cover3m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_cover3m.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevCover3M)

	End Sub

	Private Sub tool_obj2d_mounting_walld_cover4m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_cover4m.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevCover4M)

	End Sub

	Private Sub tool_obj2d_mounting_walld_blankplate_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_walld_blankplate.Click
		SetNewObject(Enum_ObjType.Mounting2D_WallDevBlankPlate)

	End Sub

	''' <summary>
	''' The DIN rail handlers below map each control one to one to an enum value. The control name
	''' suffix mirrors the enum suffix, for example 2m3pn to MCB2M3PN.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_mcb_1m1p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_1m1p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB1M1P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_1m1pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_1m1pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB1M1PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_1m2p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_1m2p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB1M2P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_2m1pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_2m1pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB2M1PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_2m2p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_2m2p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB2M2P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_2m3pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_2m3pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB2M3PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_2m4p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_2m4p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB2M4P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_3m3p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_3m3p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB3M3P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_3m3pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_3m3pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB3M3PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_3m4p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_3m4p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB3M4P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_4m3pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_4m3pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB4M3PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_mcb_4m4p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_mcb_4m4p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevMCB4M4P)

	End Sub

	''' <summary>
	''' Here the control name and the enum value differ: rccb_1mc creates RCCB1M2P. The enum value
	''' passed, not the control name, decides the object created.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_rccb_1mc_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_rccb_1mc.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevRCCB1M2P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_rccb_2m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_rccb_2m.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevRCCB2M2P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_rccb_4m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_rccb_4m.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevRCCB4M4P)

	End Sub

	''' <summary>
	''' The fuse handlers follow the same one-to-one mapping from control to enum value as the
	''' handlers above.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_fuselbsd_1m1p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_fuselbsd_1m1p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_fuselbsd_1m1pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_fuselbsd_1m1pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_fuselbsd_2m2p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_fuselbsd_2m2p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_fuselbsd_3m3p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_fuselbsd_3m3p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_fuselbsd_3m3pn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_fuselbsd_3m3pn.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_fuselbsd_4m4p_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_fuselbsd_4m4p.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P)

	End Sub

	''' <summary>
	''' The contactor and auxiliary handlers create separate types. Each one is placed on its own
	''' and is not attached to an existing contactor by this code.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_indcont_3p1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_indcont_3p1no1nc.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevIndContactor3P1NO1NC)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_indcont_mecinterlock_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_indcont_mecinterlock.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevIndContactorMecInterlock)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_indcont_aux2no_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_indcont_aux2no.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevIndContactorAux2NO)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_indcont_aux1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_indcont_aux1no1nc.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevIndContactorAux1NO1NC)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_indcont_aux2nc_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_indcont_aux2nc.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevIndContactorAux2NC)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_indcont_3pth1no1nc_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_indcont_3pth1no1nc.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC)

	End Sub

	''' <summary>
	''' The relay plug handlers pass the 2Change and 4Change values through the same shared path.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_relayplug_2change_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_relayplug_2change.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevRelayPlug2Change)

	End Sub

	Private Sub tool_obj2d_mounting_dinraild_relayplug_4change_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_relayplug_4change.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevRelayPlug4Change)

	End Sub

	''' <summary>
	''' The timer t1 and t2 handlers pass distinct enum values, as the wall relays do. Changing one
	''' does not affect the other.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_timer_1mondelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1mondelay_t1.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1)

	End Sub


	''' <summary>
	''' This last toolbox handler also goes through SetNewObject, so it is ignored while the project
	''' is running, like every other tool in this file.
	''' </summary>
	Private Sub tool_obj2d_mounting_dinraild_timer_1mondelay_t2_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1mondelay_t2.Click
		SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2)

	End Sub

#End Region

#End Region

End Class
