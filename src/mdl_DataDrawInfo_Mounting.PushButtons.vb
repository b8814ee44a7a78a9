' Builds the drawing descriptions for several mounted devices (a DIN-rail transformer, DIN access
' rails, a neutral link, coloured panel push buttons and an emergency stop) by appending
' clsDrawInfo entries to the DrawInfo list of the clsObject passed in. The code shown here only
' calls Add on that list and never reads or clears it. The bodies are laid out symmetrically about
' 0,0, and the DIN bodies span y from -20 to 20. Entries marked Always apply in every state, while
' State0 and State1 entries give the emergency stop two alternative faces. Repeated parts come
' from SetDrawInfo_Mounting_ScrewCompact, SetDrawInfo_Mounting_DINDevAccessRailBase,
' SetDrawInfo_MountingPushButtonBase and SetDrawInfo_MountingPushButtonColor.
Partial Module mdl_DataDrawInfo_Mounting

#Region "CCTrafo"
	''' <summary>
	''' Lays out a 40 by 40 body from (-20,-20) to (20,20) in three horizontal bands. Back-coloured
	''' strips fill y -20..-10 and 10..20, and a front-coloured middle fills -10..10. Screws sit in
	''' the outer strips, the symbol and its labels sit in the middle, and an ID strip runs along
	''' the top of the middle band.
	''' </summary>
	Sub SetDrawInfo_Mounting_DINDevTrafoMono4M(ByVal obj As clsObject)

		' Both strips share one entry because they share the back colour. Each is 10 high, so the
		' first ends at -10, where the front band starts, and the second starts at 10, where the
		' front band ends.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 10},
				New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .Width = 40, .Height = 10}
				},
			.StyleColor = New clsStyleColor(Color.Transparent, CCTrafo_Back),
			.StyleShape = New clsStyleShape
			})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 20}
				},
			.StyleColor = New clsStyleColor(Color.Transparent, CCTrafo_Front),
			.StyleShape = New clsStyleShape
			})

		' Only the y = 10 seam gets a divider line here; the y = -10 seam is the top edge of the
		' black-bordered ID strip added at the end. This entry passes its line colour first and
		' Transparent second, the reverse of the filled rectangles above.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = 10, .X2 = 20, .Y2 = 10}
		},
			.StyleColor = New clsStyleColor(CCTrafo_Lines, Color.Transparent),
			.StyleShape = New clsStyleShape
			})

		' Outline over the whole body, with the same extent as the two strips plus the middle band
		' together; it is appended after the three fills.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -20, .Width = 40, .Height = 40}
				},
			.StyleColor = New clsStyleColor().WithBlackTransparent,
			.StyleShape = New clsStyleShape
			})

		' Each screw centre is the midpoint of its outer strip: -15 is halfway through -20..-10,
		' and 15 is halfway through 10..20. The top pair sits left of centre and the bottom pair
		' right of it.
		SetDrawInfo_Mounting_ScrewCompact(obj, -15, -15) 'Screw 1
		SetDrawInfo_Mounting_ScrewCompact(obj, -5, -15) 'Screw 2
		SetDrawInfo_Mounting_ScrewCompact(obj, 5, 15) 'Screw 3
		SetDrawInfo_Mounting_ScrewCompact(obj, 15, 15) 'Screw 4

		' Leads at x = ±7.5 run from y -1.5 to 0.5 and from 4 to 6, and two bars at y 2 and 2.5
		' span the full 15 width. Tracing the left side downward gives lead -1.5..0.5, winding
		' 0.5..1.5, gap, bars at 2 and 2.5, gap, winding 3..4, lead 4..6.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .X2 = -7.5, .Y2 = 0.5},
				New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5, .X2 = 7.5, .Y2 = 0.5},
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 4, .X2 = -7.5, .Y2 = 6},
				New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 4, .X2 = 7.5, .Y2 = 6},
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2, .X2 = 7.5, .Y2 = 2},
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 2.5, .X2 = 7.5, .Y2 = 2.5}
			},
			.StyleColor = New clsStyleColor,
			.StyleShape = New clsStyleShape
			})

		' Each winding is 15 by 1. The upper one spans 0.5..1.5 and meets the ends of the upper
		' leads; the lower one spans 3..4 and meets the starts of the lower leads.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 0.5, .Width = 15, .Height = 1},
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 3, .Width = 15, .Height = 1}
			},
			.StyleColor = New clsStyleColor().WithBlack,
			.StyleShape = New clsStyleShape
			})

		' Dots sit at the four outer lead ends, y -1.5 and y 6, matching the lead Y1 and Y2
		' values. They use the node-linked colour style instead of plain black.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5, .RadiusX = 0.3},
				New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5, .RadiusX = 0.3},
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 6, .RadiusX = 0.3},
				New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6, .RadiusX = 0.3}
			},
			.StyleColor = New clsStyleColor().WithDrawNodeLinkedStyle,
			.StyleShape = New clsStyleShape
			})

		' Terminal numbers reuse the dot positions. Labels 1 and 2 at y -1.5 use Center_Bottom,
		' while 3 and 4 at y 6.2, 0.2 below the lower dots, use Center_Top.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = -1.5}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText(),
			.GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
		})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = -1.5}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText(),
			.GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Bottom)
		})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -7.5, .Y1 = 6.2}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText(),
			.GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
		})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 6.2}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText(),
			.GL_Text = New clsGLText("4", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
		})

		' Winding captions sit on x = 0 between the terminal numbers of the same row: Primary at
		' the upper terminal height -1.5, and Secondary at 6, level with the lower dots.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -1.5}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText(),
			.GL_Text = New clsGLText("Primary", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
		})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 6}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText(),
			.GL_Text = New clsGLText("Secondary", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
		})

		' The ID strip is appended last. It starts at -10, the top of the front band, and is 4.5
		' high, so it covers -10..-5.5, above the Primary caption at -1.5. It is the only fill in
		' this method with a black border.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -20, .Y1 = -10, .Width = 40, .Height = 4.5}},
			.StyleColor = New clsStyleColor(Color.Black, CCTrafo_ID),
			.StyleShape = New clsStyleShape
			})


	End Sub
#End Region

#Region "DINDevAccessRail"
	''' <summary>
	''' Three rail sections at offsets -15, 0 and 15. The three variants differ only in section
	''' count; their offsets are always 15 apart and symmetric about 0.
	''' </summary>
	Sub SetDrawInfo_Mounting_DINDevAccessRail1(ByVal obj As clsObject)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -15)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 0)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 15)
	End Sub

	''' <summary>
	''' Six sections: an even count leaves no section at 0, so the offsets start at ±7.5 and step by
	''' 15 out to ±37.5, a span of 75 between the outer offsets.
	''' </summary>
	Sub SetDrawInfo_Mounting_DINDevAccessRail2(ByVal obj As clsObject)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -37.5)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -22.5)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -7.5)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 7.5)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 22.5)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 37.5)
	End Sub

	''' <summary>
	''' Nine sections from -60 to 60; (9 - 1) × 15 = 120 is the span between the first and last
	''' offsets.
	''' </summary>
	Sub SetDrawInfo_Mounting_DINDevAccessRail3(ByVal obj As clsObject)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -60)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -45)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -30)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, -15)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 0)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 15)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 30)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 45)
		SetDrawInfo_Mounting_DINDevAccessRailBase(obj, 60)
	End Sub
#End Region

#Region "CCNeutralLink"
	''' <summary>
	''' Uses the transformer's three-band layout but only 10 wide (x -5..5): back strips at y
	''' -20..-10 and 10..20, a front middle at -10..10, and one screw per strip.
	''' </summary>
	Sub SetDrawInfo_Mounting_DINDevAccessNeutralLink(ByVal obj As clsObject)

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 10},
				New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .Width = 10, .Height = 10}
				},
			.StyleColor = New clsStyleColor(Color.Transparent, CCNeutralLink_Back),
			.StyleShape = New clsStyleShape
			})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .Width = 10, .Height = 20}
				},
			.StyleColor = New clsStyleColor(Color.Transparent, CCNeutralLink_Front),
			.StyleShape = New clsStyleShape
			})

		' Unlike the transformer, both band seams get a divider line here, since no ID strip lies
		' over the y = -10 seam.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -10, .X2 = 5, .Y2 = -10},
				New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = 10, .X2 = 5, .Y2 = 10}
			},
			.StyleColor = New clsStyleColor(CCNeutralLink_Lines, Color.Transparent),
			.StyleShape = New clsStyleShape
			})

		' Full-height outline, 10 by 40, appended after the fills.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -5, .Y1 = -20, .Width = 10, .Height = 40}
				},
			.StyleColor = New clsStyleColor().WithBlackTransparent,
			.StyleShape = New clsStyleShape
			})

		' Screws sit on the centre line, each at the midpoint of its outer strip.
		SetDrawInfo_Mounting_ScrewCompact(obj, 0, -15)
		SetDrawInfo_Mounting_ScrewCompact(obj, 0, 15)

	End Sub
#End Region

#Region "PanelDevPushButton"
	''' <summary>
	''' Each colour variant first adds the shared button shapes and then one colour per state, and
	''' only the two ARGB values change between variants. In every variant the State1 colour is
	''' darker than the State0 colour; for example, red 180,20,20 becomes 155,10,10.
	''' </summary>
	Sub SetDrawInfo_Mounting_PanelDevPushButtonRed(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 180, 20, 20))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 155, 10, 10))
	End Sub

	''' <summary>
	''' For yellow both non-zero channels drop to 85 percent: 240 × 0.85 = 204 and 200 × 0.85 = 170.
	''' </summary>
	Sub SetDrawInfo_Mounting_PanelDevPushButtonYellow(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 240, 200, 0))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 204, 170, 0))
	End Sub

	Sub SetDrawInfo_Mounting_PanelDevPushButtonGreen(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 0, 157, 0))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 0, 133, 0))
	End Sub

	Sub SetDrawInfo_Mounting_PanelDevPushButtonBlue(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 0, 70, 180))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 0, 60, 155))
	End Sub

	Sub SetDrawInfo_Mounting_PanelDevPushButtonWhite(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 250, 250, 250))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 220, 220, 220))
	End Sub

	Sub SetDrawInfo_Mounting_PanelDevPushButtonGrey(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 123, 123, 123))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 105, 105, 105))
	End Sub

	Sub SetDrawInfo_Mounting_PanelDevPushButtonBlack(ByVal obj As clsObject)
		SetDrawInfo_MountingPushButtonBase(obj)
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State0, Color.FromArgb(255, 65, 65, 65))
		SetDrawInfo_MountingPushButtonColor(obj, Enum_DrawInfoState.State1, Color.FromArgb(255, 50, 50, 50))
	End Sub
#End Region

#Region "PanelDevPushEmergency"
	''' <summary>
	''' Draws a grey mounting plate on the right, a yellow 20 by 20 rounded square centred on 0,0,
	''' and two alternative button faces. The State0 and State1 entries each hold a red circle,
	''' three white triangles and three white arcs, and only State1 adds a caption. The State1 face
	''' is a smaller copy: the circle radius goes from 8 to 7 and the arc radius from 5 to 4.
	''' </summary>
	Sub SetDrawInfo_Mounting_PanelDevPushEmergency(ByVal obj As clsObject)

		' The plate spans x 10..14 and y -6.5..6.5, so its left edge meets the right edge of the
		' yellow square at x 10.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 4, .Height = 13}
				},
			.StyleColor = New clsStyleColor(Color.Black, CCGrey10),
			.StyleShape = New clsStyleShape
			})

		' The screws sit at x 12, the middle of the 4-wide plate, and are 5 apart vertically.
		SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
		SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded,
			 .XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -10, .Y1 = -10, .Width = 20, .Height = 20}
				},
			.StyleColor = New clsStyleColor(Color.Black, Color.FromArgb(255, 255, 225, 0)),
			.StyleShape = New clsStyleShape
			})

		' State0 face: radius 8 with a 5 px border in a darker red than the fill.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.Circle,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 8}
			},
			.StyleColor = New clsStyleColor(Color.FromArgb(255, 153, 0, 0), Color.FromArgb(255, 180, 25, 25)),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		' Each triangle straddles the arc ring. Its points lie about 4.3 to 5.7 from the centre,
		' against an arc radius of 5; for example, (3.5, -4.55) is √(12.25 + 20.70) ≈ 5.74 away.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 2.5, .Y1 = -3.55},
				New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -4.55},
				New clsDrawInfoXYWHR With {.X1 = 3.5, .Y1 = -3.55}
			},
			.StyleColor = New clsStyleColor().WithWhite(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = 3.85},
				New clsDrawInfoXYWHR With {.X1 = 2.3, .Y1 = 5.25},
				New clsDrawInfoXYWHR With {.X1 = 1.3, .Y1 = 4.85}
			},
			.StyleColor = New clsStyleColor().WithWhite(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -4.25, .Y1 = -0.4},
				New clsDrawInfoXYWHR With {.X1 = -5.65, .Y1 = -0.7},
				New clsDrawInfoXYWHR With {.X1 = -4.85, .Y1 = -1.3}
			},
			.StyleColor = New clsStyleColor().WithWhite(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		' The arc starts are 120 apart (105, 225, 345), so the pattern repeats evenly round the
		' circle. Each arc covers 89 of its 120, leaving a 31 gap before the next one.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State0, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 225, .ArcSize = 89},
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 345, .ArcSize = 89},
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 5, .RadiusY = 5, .ArcStart = 105, .ArcSize = 89}
			},
			.StyleColor = New clsStyleColor().WithWhiteTransparent(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		' State1 face: a smaller radius of 7 and a brighter fill, 255,0,0 against 180,25,25 in
		' State0, with the same border colour and width.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Circle,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 7}
			},
			.StyleColor = New clsStyleColor(Color.FromArgb(255, 153, 0, 0), Color.FromArgb(255, 255, 0, 0)),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		' This triangle is the matching State0 one shifted by (-0.7, +0.7), so (3.5, -4.55)
		' becomes (2.8, -3.85), about 4.76 from the centre, which straddles the radius-4 arcs.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 1.8, .Y1 = -2.85},
				New clsDrawInfoXYWHR With {.X1 = 2.8, .Y1 = -3.85},
				New clsDrawInfoXYWHR With {.X1 = 2.8, .Y1 = -2.85}
			},
			.StyleColor = New clsStyleColor().WithWhite(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 1.45, .Y1 = 2.9},
				New clsDrawInfoXYWHR With {.X1 = 1.95, .Y1 = 4.3},
				New clsDrawInfoXYWHR With {.X1 = 0.95, .Y1 = 3.9}
			},
			.StyleColor = New clsStyleColor().WithWhite(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.LineLoop,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = -3.25, .Y1 = -0.2},
				New clsDrawInfoXYWHR With {.X1 = -4.65, .Y1 = -0.5},
				New clsDrawInfoXYWHR With {.X1 = -3.85, .Y1 = -1.1}
			},
			.StyleColor = New clsStyleColor().WithWhite(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px1, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		' Same start angles and sizes as the State0 arcs, at radius 4 instead of 5, inside the
		' radius-7 circle.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.ArcOpen,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 4, .RadiusY = 4, .ArcStart = 225, .ArcSize = 89},
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 4, .RadiusY = 4, .ArcStart = 345, .ArcSize = 89},
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = 0, .RadiusX = 4, .RadiusY = 4, .ArcStart = 105, .ArcSize = 89}
			},
			.StyleColor = New clsStyleColor().WithWhiteTransparent(),
			.StyleShape = New clsStyleShape(clsStyleShape.Enum_StyleShape_BorderSize.Px5, clsStyleShape.Enum_StyleShape_BorderStyle.Solid)
			})

		' The caption exists only as a State1 entry, so State0 shows no text. Its anchor at y -8.5
		' lies between the circle's top at -7 and the square's edge at -10.
		obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.State1, .Primitive = Enum_DrawInfoPrimitive.Text,
			.XYWHR = New List(Of clsDrawInfoXYWHR) From {
				New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -8.5}
			},
			.StyleColor = New clsStyleColor().WithBlackTransparent(),
			.StyleText = New clsStyleText().WithDrawIDStyle_Center(),
			.GL_Text = New clsGLText("E-STOP ACTIVE", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
		})

	End Sub
#End Region

End Module
