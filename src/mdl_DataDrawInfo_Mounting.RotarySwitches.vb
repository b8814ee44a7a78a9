' Builds the drawing descriptions for a family of panel rotary switch symbols by appending
' clsDrawInfo entries to the DrawInfo list of the clsObject passed in. Every routine follows the
' same sequence: a mounting block to the right of the origin with a black outline and DodgerBlue
' fill, compact screws inside that block, the shared rotary switch base, position labels around
' the origin, and then one selector drawing per switch position. The fixed parts carry State
' Always, while each selector drawing is tagged with one of the State0 to State3 values. The
' routines only append, so calling one twice on the same object duplicates every entry.
' System.Drawing supplies the Color values written as color.Black and color.DodgerBlue, which VB
' resolves without regard to case.
Imports System.Drawing

Partial Module mdl_DataDrawInfo_Mounting

    ''' <summary>
    ''' Two-position switch on a single mounting block 4 units wide; label 0 pairs with Sel0 under
    ''' State0 and label 1 with Sel1 under State1.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitch0I1P(obj As clsObject)

      ' The block spans X 10 to 14 and Y -6.5 to 6.5, so its vertical centre is Y 0, level with
      ' the switch origin.
      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 4, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      ' The screws sit at the block's horizontal centre, 10 + 4 / 2 = 12, and 2.5 to either side
      ' of its centre line.
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)

      ' The base is called after the block and screws and before the labels, so its entries land
      ' between them in DrawInfo.
      SetDrawInfo_RotarySwitchBase(obj)

      ' Inside the With initializer, .StyleColor and .StyleText read values assigned earlier in
      ' the same initializer, so both must stay ahead of GL_Text. If they were moved after it,
      ' clsGLText would receive whatever those properties held before assignment. Center_Middle
      ' centres the text on its point, here (0, -7.5).
      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      ' Label 1 at (5.5, -5.5) lies about 7.8 from the origin (the square root of 60.5). That is
      ' close to the 7.5 distance of label 0, so the labels form a rough ring around the switch.
      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      ' The state argument alone decides which state each selector drawing is tagged with; here
      ' the routine number and the state value happen to coincide.
      SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)

    End Sub
    ''' <summary>
    ''' Same switch as the single-block two-position variant, widened to two adjacent mounting
    ''' blocks with two screws each.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitch0I2P(obj As clsObject)

      ' The second block starts where the first ends, at X 14. Both rectangles share one
      ' clsDrawInfo and therefore one style.
      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 4, .Height = 13}, New clsDrawInfoXYWHR With {.X1 = 14, .Y1 = -6.5, .Width = 4, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      ' Each further block adds 4 to the screw X: 12 for the first block and 16 for the second.
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, 2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)

    End Sub
    ''' <summary>
    ''' Three-block variant: the blocks cover X 10 to 22, and the screw pairs repeat at X 12, 16 and
    ''' 20, each at Y -2.5 and 2.5.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitch0I3P(obj As clsObject)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 4, .Height = 13}, New clsDrawInfoXYWHR With {.X1 = 14, .Y1 = -6.5, .Width = 4, .Height = 13}, New clsDrawInfoXYWHR With {.X1 = 18, .Y1 = -6.5, .Width = 4, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 20, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 20, 2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)

    End Sub
    ''' <summary>
    ''' Three-position switch on one block 8 units wide, covering X 10 to 18. Labels 0, 1 and 2 map
    ''' to Sel0, Sel1 and Sel2 under State0, State1 and State2.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitch0III(obj As clsObject)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 8, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      ' Only three screws are placed here: both at X 12, and at X 16 only the one at Y -2.5,
      ' leaving no screw at (16, 2.5).
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      ' Label 2 at (7.5, 0) is the same distance from the origin as label 0 at (0, -7.5), a
      ' quarter turn further along the ring.
      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 0}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)
      ' Adding a position means adding a label, a selector call and a distinct state value
      ' together; here the state values run from 0 to 2 without gaps.
      SetDrawInfo_RotarySwitchSel2(obj, Enum_DrawInfoState.State2)

    End Sub
    ''' <summary>
    ''' Four-position switch on one block 12 units wide, covering X 10 to 22, with labels 0 to 3 and
    ''' selectors Sel0 to Sel3 under State0 to State3.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitch0IIIIII(obj As clsObject)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 12, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      ' Four screws: a pair at X 12, then single screws at X 16 and X 20, both at Y -2.5.
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 20, -2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 7.5, .Y1 = 0}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      ' Label 3 at (5.5, 5.5) mirrors label 1 at (5.5, -5.5) across the line Y 0.
      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = 5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("3", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)
      SetDrawInfo_RotarySwitchSel2(obj, Enum_DrawInfoState.State2)
      ' Across this module, Sel0, Sel1, Sel2, Sel3 and Sel7 always appear alongside labels at (0,
      ' -7.5), (5.5, -5.5), (7.5, 0), (5.5, 5.5) and (-5.5, -5.5) respectively.
      SetDrawInfo_RotarySwitchSel3(obj, Enum_DrawInfoState.State3)

    End Sub
    ''' <summary>
    ''' Two-position variant whose labels read 1 and 2 rather than 0 and 1, placed at (-5.5, -5.5)
    ''' and (5.5, -5.5), mirror images across X 0.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitchIII(obj As clsObject)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 8, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      ' The first position uses Sel7 instead of Sel0, still under State0, so the state numbering
      ' differs from the selector numbering here; Sel1 still pairs with State1.
      SetDrawInfo_RotarySwitchSel7(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)

    End Sub
    ''' <summary>
    ''' Two blocks 8 units wide side by side, at X 10 to 18 and 18 to 26, with the same labels and
    ''' selectors as the single-block 1/2 variant.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitchIII2P(obj As clsObject)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 8, .Height = 13}, New clsDrawInfoXYWHR With {.X1 = 18, .Y1 = -6.5, .Width = 8, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      ' The second block repeats the first block's three-screw pattern shifted by 8: (12, ±2.5)
      ' and (16, -2.5) become (20, ±2.5) and (24, -2.5).
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 20, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 20, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 24, -2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      SetDrawInfo_RotarySwitchSel7(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State1)

    End Sub
    ''' <summary>
    ''' Three-position switch with labels 1, 0 and 2 at (-5.5, -5.5), (0, -7.5) and (5.5, -5.5), so
    ''' 0 sits between the other two.
    ''' </summary>
    Public Sub SetDrawInfo_Mounting_PanelRotarySwitchI0II(obj As clsObject)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 10, .Y1 = -6.5, .Width = 8, .Height = 13}}, .StyleColor = New clsStyleColor(color.Black, color.DodgerBlue), .StyleShape = New clsStyleShape()})

      SetDrawInfo_Mounting_ScrewCompact(obj, 12, -2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 12, 2.5)
      SetDrawInfo_Mounting_ScrewCompact(obj, 16, -2.5)

      SetDrawInfo_RotarySwitchBase(obj)

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = -5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("1", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 0, .Y1 = -7.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("0", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      obj.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Text, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = 5.5, .Y1 = -5.5}}, .StyleColor = New clsStyleColor().WithBlackTransparent(), .StyleText = New clsStyleText().WithDrawIDStyle_Center(), .GL_Text = New clsGLText("2", .StyleColor, .StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)})

      ' Here each state value matches its label's text rather than the selector number: Sel7
      ' beside label 1 gets State1, Sel0 beside label 0 gets State0, and Sel1 beside label 2 gets
      ' State2. The same selector routines are reused; only the state passed to them changes.
      SetDrawInfo_RotarySwitchSel7(obj, Enum_DrawInfoState.State1)
      SetDrawInfo_RotarySwitchSel0(obj, Enum_DrawInfoState.State0)
      SetDrawInfo_RotarySwitchSel1(obj, Enum_DrawInfoState.State2)

    End Sub

  End Module
