' Models one drawable object in a project: a wiring symbol, a mounting device, a free shape, a
' text, an image or a power line, with its geometry held in DrawInfo relative to the XY origin.
' During simulation, the mouse handlers move DrawInfoState between numbered states according to
' Type and the side of the object that was clicked. Two editing flows share DrawInfo(0). The
' ShapeNew_ methods build a shape click by click, with a trailing vertex that follows the cursor.
' The ShapeEdit_ methods drag handles cached in ShapeEdit_Points and keep that cache in step with
' the geometry. Rotation, flipping, hit-testing, bounding boxes, cloning and XML load/save all
' branch on Type and its name prefix.
Imports System.Drawing.Drawing2D
Imports System.Xml
Imports ValleTro.mdl_DataDrawID
Imports ValleTro.mdl_DataDrawInfo
Imports ValleTro.mdl_DataDrawNode
Imports ValleTro.mdl_Drawing
Imports ValleTro.mdl_Object
Imports ValleTro.mdl_tool_coord
Imports ValleTro.mdl_tool_geometry
Imports ValleTro.mdl_tool_xml
Imports ValleTro.mdlDrawInfo

''' <summary>
''' Almost every method branches on Type. DrawInfo coordinates are local to XY, so moving the whole
''' object only changes XY, while handle edits and shape creation change DrawInfo(0) directly.
''' </summary>
Public Class clsObject

    ''' <summary>
    ''' Adds one clsFTimer for single-timer coil and DIN timer types and two for the on/off-delay
    ''' and star-delta variants, with IDs 1 and 2. Any other type gets none because count stays 0.
    ''' The IDs must match the ones SetXML looks up when it restores timer settings.
    ''' </summary>
    Private Sub FTimers_Init()
        Dim count As Integer = 0

        Select Case Me.Type
            Case Enum_ObjType.Wiring_CoilOnDelay, Enum_ObjType.Wiring_CoilOffDelay, Enum_ObjType.Wiring_CoilIntermittent,
                 Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2, Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1,
                 Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2, Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1, Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1, Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                count = 1
            Case Enum_ObjType.Wiring_CoilOnOffDelay,
                 Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1,
                 Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2, Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1
                count = 2
        End Select

        ' When count is 0 the loop body never runs, so FTimers stays empty and GetXML writes no
        ' FTimers element.
        For i As Integer = 1 To count
            FTimers.Add(New clsFTimer With {.ID = i})
        Next
    End Sub

    ''' <summary>
    ''' Handles a left-button press on the object while the circuit is running. offset_xy is the
    ''' press point relative to XY, and for some types its sign picks a direction. Toggle devices
    ''' flip between State0 and State1. Momentary devices go to State1 and are released by
    ''' MouseUp_RunningLeft. Rotary switches step one position left or right and stop at their end
    ''' positions. Interlocked push buttons choose State1 or State2 by the vertical half that was
    ''' pressed.
    ''' </summary>
    Public Sub MouseDown_RunningLeft(ByVal offset_xy As PointF)
        Select Case Me.Type
            Case Enum_ObjType.Wiring_SwitchSPST, Enum_ObjType.Wiring_SwitchDPST, Enum_ObjType.Wiring_SwitchSPDT, Enum_ObjType.Wiring_SwitchDPDT, Enum_ObjType.Wiring_RotarySwitch0I, Enum_ObjType.Wiring_RotarySwitchIII, Enum_ObjType.Wiring_PushButtonNCMushroomTwistLatch, Enum_ObjType.Wiring_ManualSwitchDisc1P, Enum_ObjType.Wiring_ManualSwitchDisc2P, Enum_ObjType.Wiring_ManualSwitchDisc3P, Enum_ObjType.Wiring_ManualSwitchDisc4P, Enum_ObjType.Wiring_ManualSwitchDisc1PNT, Enum_ObjType.Wiring_ManualSwitchDisc3PNT, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker2P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker4P, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker1PNT, Enum_ObjType.Wiring_ManualSwitchDiscLoadBreaker3PNT, Enum_ObjType.Wiring_ManualSwitchDiscFuse1P, Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN, Enum_ObjType.Wiring_ManualSwitchDiscFuse2P, Enum_ObjType.Wiring_ManualSwitchDiscFuse3P, Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN, Enum_ObjType.Wiring_ManualSwitchDiscFuse4P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P, Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker2P, Enum_ObjType.Wiring_ResidualCurrentCircuitBreaker4P, Enum_ObjType.Wiring_MiniatureCircuitBreaker1P, Enum_ObjType.Wiring_MiniatureCircuitBreaker1PN, Enum_ObjType.Wiring_MiniatureCircuitBreaker2P, Enum_ObjType.Wiring_MiniatureCircuitBreaker3P, Enum_ObjType.Wiring_MiniatureCircuitBreaker3PN, Enum_ObjType.Wiring_MiniatureCircuitBreaker4P, Enum_ObjType.Wiring_ProtectionFuse1P, Enum_ObjType.Wiring_ProtectionFuse1PN, Enum_ObjType.Wiring_ProtectionFuse2P, Enum_ObjType.Wiring_ProtectionFuse3P, Enum_ObjType.Wiring_ProtectionFuse3PN, Enum_ObjType.Wiring_ProtectionFuse4P, Enum_ObjType.Wiring_ProtectionThermalRelay3P,
                 Enum_ObjType.Mounting_EnergyMetLN, Enum_ObjType.Mounting_EnergyMetLLLN, Enum_ObjType.Mounting_WallDevSPST, Enum_ObjType.Mounting_WallDevDPST, Enum_ObjType.Mounting_WallDevSPDT, Enum_ObjType.Mounting_WallDevDPDT, Enum_ObjType.Mounting_WallDevFrontSwitch, Enum_ObjType.Mounting_WallDevFrontSwitchIO, Enum_ObjType.Mounting_DINDevLever1M, Enum_ObjType.Mounting_DINDevLever1MCompact, Enum_ObjType.Mounting_DINDevLever2M, Enum_ObjType.Mounting_DINDevLever3M, Enum_ObjType.Mounting_DINDevLever3MCompact, Enum_ObjType.Mounting_DINDevLever4M, Enum_ObjType.Mounting_DINDevRCCB1MCompact, Enum_ObjType.Mounting_DINDevRCCB2M, Enum_ObjType.Mounting_DINDevRCCB4M, Enum_ObjType.Mounting_DINDevFuseSDisc1M, Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact, Enum_ObjType.Mounting_DINDevFuseSDisc2M, Enum_ObjType.Mounting_DINDevFuseSDisc3M, Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact, Enum_ObjType.Mounting_DINDevFuseSDisc4M, Enum_ObjType.Mounting_DINDevContactorInd3PTH1NO1NC,
                 Enum_ObjType.Mounting_PanelDevPushEmergency, Enum_ObjType.Mounting_PanelRotarySwitch0I1P, Enum_ObjType.Mounting_PanelRotarySwitch0I2P, Enum_ObjType.Mounting_PanelRotarySwitch0I3P, Enum_ObjType.Mounting_PanelRotarySwitchIII, Enum_ObjType.Mounting_PanelRotarySwitchIII2P,
                 Enum_ObjType.Mounting2D_EnergyMetLN, Enum_ObjType.Mounting2D_EnergyMetLLLN, Enum_ObjType.Mounting2D_WallDevSPST, Enum_ObjType.Mounting2D_WallDevDPST, Enum_ObjType.Mounting2D_WallDevSPDT, Enum_ObjType.Mounting2D_WallDevDPDT, Enum_ObjType.Mounting2D_WallDevFrontSwitch, Enum_ObjType.Mounting2D_WallDevFrontSwitchIO, Enum_ObjType.Mounting2D_DINDevMCB1M1P, Enum_ObjType.Mounting2D_DINDevMCB1M1PN, Enum_ObjType.Mounting2D_DINDevMCB1M2P, Enum_ObjType.Mounting2D_DINDevMCB2M1PN, Enum_ObjType.Mounting2D_DINDevMCB2M2P, Enum_ObjType.Mounting2D_DINDevMCB2M3PN, Enum_ObjType.Mounting2D_DINDevMCB2M4P, Enum_ObjType.Mounting2D_DINDevMCB3M3P, Enum_ObjType.Mounting2D_DINDevMCB3M3PN, Enum_ObjType.Mounting2D_DINDevMCB3M4P, Enum_ObjType.Mounting2D_DINDevMCB4M3PN, Enum_ObjType.Mounting2D_DINDevMCB4M4P, Enum_ObjType.Mounting2D_DINDevRCCB1M2P, Enum_ObjType.Mounting2D_DINDevRCCB2M2P, Enum_ObjType.Mounting2D_DINDevRCCB4M4P, Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P, Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN, Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P, Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P, Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN, Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P, Enum_ObjType.Mounting2D_DINDevIndContactor3PTH1NO1NC, Enum_ObjType.Mounting2D_PanelDevPushEmergency
                ' Latching devices: each press toggles. For example, a breaker in State1 returns
                ' to State0, and the next press closes it again.
                If DrawInfoState = Enum_DrawInfoState.State0 Then
                    DrawInfoState = Enum_DrawInfoState.State1
                Else
                    DrawInfoState = Enum_DrawInfoState.State0
                End If
            Case Enum_ObjType.Wiring_SwitchLimitSPSTNO, Enum_ObjType.Wiring_SwitchLimitSPSTNC, Enum_ObjType.Wiring_SwitchLimitSPDT, Enum_ObjType.Wiring_PushButtonNC,
                 Enum_ObjType.Mounting_WallDevPushButton, Enum_ObjType.Mounting_WallDevFrontPushButton, Enum_ObjType.Mounting_PanelDevPushButtonRed, Enum_ObjType.Mounting_PanelDevPushButtonYellow, Enum_ObjType.Mounting_PanelDevPushButtonGreen, Enum_ObjType.Mounting_PanelDevPushButtonBlue, Enum_ObjType.Mounting_PanelDevPushButtonWhite, Enum_ObjType.Mounting_PanelDevPushButtonGrey, Enum_ObjType.Mounting_PanelDevPushButtonBlack,
                 Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT,
                 Enum_ObjType.Mounting2D_WallDevPushButton, Enum_ObjType.Mounting2D_WallDevFrontPushButton, Enum_ObjType.Mounting2D_PanelDevPushButtonRed, Enum_ObjType.Mounting2D_PanelDevPushButtonYellow, Enum_ObjType.Mounting2D_PanelDevPushButtonGreen, Enum_ObjType.Mounting2D_PanelDevPushButtonBlue, Enum_ObjType.Mounting2D_PanelDevPushButtonWhite, Enum_ObjType.Mounting2D_PanelDevPushButtonGrey, Enum_ObjType.Mounting2D_PanelDevPushButtonBlack,
                 Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT
                ' Momentary contact: held in State1 only until the matching MouseUp_RunningLeft
                ' sets State0.
                DrawInfoState = Enum_DrawInfoState.State1
            Case Enum_ObjType.Wiring_PushButtonNO
                ' The NO push button checks the object that the project reports as mechanically
                ' interlocked with it. That lookup can return Nothing when there is no interlock.
                Dim sw As clsObject = Project.SimuTool_Wiring_MecInterlockWith(Me)

                ' The empty Then branch is deliberate: while the interlocked partner is in any
                ' state other than State0, the press is ignored and this button stays as it was.
                If sw IsNot Nothing AndAlso sw.DrawInfoState <> Enum_DrawInfoState.State0 Then
                Else
                    DrawInfoState = Enum_DrawInfoState.State1
                End If
            Case Enum_ObjType.Wiring_RotarySwitch0III, Enum_ObjType.Mounting_PanelRotarySwitch0III
                ' XY.X + offset_xy.X < XY.X holds when the press lies left of the origin. A left
                ' press steps one position down and a right press steps one position up. For
                ' example, State2 pressed on the right stays State2, because the three-position
                ' switch has no State3.
                If XY.X + offset_xy.X < XY.X Then
                    If DrawInfoState = Enum_DrawInfoState.State1 Then
                        DrawInfoState = Enum_DrawInfoState.State0
                    ElseIf DrawInfoState = Enum_DrawInfoState.State2 Then
                        DrawInfoState = Enum_DrawInfoState.State1
                    End If
                Else
                    If DrawInfoState = Enum_DrawInfoState.State0 Then
                        DrawInfoState = Enum_DrawInfoState.State1
                    ElseIf DrawInfoState = Enum_DrawInfoState.State1 Then
                        DrawInfoState = Enum_DrawInfoState.State2
                    End If
                End If
            ' Four-position variant of the same stepping: a left press from State3 gives State2, a
            ' right press from State2 gives State3, and the ends State0 and State3 do not wrap.
            Case Enum_ObjType.Wiring_RotarySwitch0IIIIII, Enum_ObjType.Mounting_PanelRotarySwitch0IIIIII
                If XY.X + offset_xy.X < XY.X Then
                    If DrawInfoState = Enum_DrawInfoState.State1 Then
                        DrawInfoState = Enum_DrawInfoState.State0
                    ElseIf DrawInfoState = Enum_DrawInfoState.State2 Then
                        DrawInfoState = Enum_DrawInfoState.State1
                    ElseIf DrawInfoState = Enum_DrawInfoState.State3 Then
                        DrawInfoState = Enum_DrawInfoState.State2
                    End If
                Else
                    If DrawInfoState = Enum_DrawInfoState.State0 Then
                        DrawInfoState = Enum_DrawInfoState.State1
                    ElseIf DrawInfoState = Enum_DrawInfoState.State1 Then
                        DrawInfoState = Enum_DrawInfoState.State2
                    ElseIf DrawInfoState = Enum_DrawInfoState.State2 Then
                        DrawInfoState = Enum_DrawInfoState.State3
                    End If
                End If
            ' Centre-off switch with two side positions. From State0 the clicked side picks State1
            ' (left) or State2 (right). Any press while off-centre returns it to State0 regardless
            ' of side.
            Case Enum_ObjType.Wiring_RotarySwitchI0II, Enum_ObjType.Mounting_PanelRotarySwitchI0II
                If DrawInfoState = Enum_DrawInfoState.State0 Then
                    If XY.X + offset_xy.X < XY.X Then
                        DrawInfoState = Enum_DrawInfoState.State1
                    Else
                        DrawInfoState = Enum_DrawInfoState.State2
                    End If
                ElseIf DrawInfoState = Enum_DrawInfoState.State1 OrElse DrawInfoState = Enum_DrawInfoState.State2 Then
                    DrawInfoState = Enum_DrawInfoState.State0
                End If
            ' Maintained variant: the clicked side is applied directly with no return to State0
            ' here. MouseUp_RunningLeft resets it to State0, so the chosen position lasts only
            ' while the button is held.
            Case Enum_ObjType.Wiring_RotarySwitchI0IIMaintained, Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained
                If XY.X + offset_xy.X < XY.X Then
                    DrawInfoState = Enum_DrawInfoState.State1
                Else
                    DrawInfoState = Enum_DrawInfoState.State2
                End If
            Case Enum_ObjType.Mounting_WallDevPushButtonInterlocked, Enum_ObjType.Mounting_WallDevFrontPushButtonInterlocked,
                 Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked, Enum_ObjType.Mounting2D_WallDevFrontPushButtonInterlocked
                ' Interlocked pair of buttons: a press in the upper half (negative Y offset) gives
                ' State1 and a press in the lower half gives State2. Both act only from State0, so
                ' with one half already held a press on the other half changes nothing.
                If XY.Y + offset_xy.Y < XY.Y Then
                    If DrawInfoState = Enum_DrawInfoState.State0 Then
                        DrawInfoState = Enum_DrawInfoState.State1
                    End If
                Else
                    If DrawInfoState = Enum_DrawInfoState.State0 Then
                        DrawInfoState = Enum_DrawInfoState.State2
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Releases momentary devices on left-button release. The type list mirrors the momentary cases
    ''' of MouseDown_RunningLeft plus the maintained I-0-II rotary switch. Latching types are
    ''' absent, so their state survives the release.
    ''' </summary>
    Public Sub MouseUp_RunningLeft(ByVal offset_xy As PointF)
        Select Case Me.Type
            Case Enum_ObjType.Wiring_SwitchLimitSPSTNO, Enum_ObjType.Wiring_SwitchLimitSPSTNC, Enum_ObjType.Wiring_SwitchLimitSPDT, Enum_ObjType.Wiring_RotarySwitchI0IIMaintained, Enum_ObjType.Wiring_PushButtonNO, Enum_ObjType.Wiring_PushButtonNC, Enum_ObjType.Mounting_WallDevPushButton, Enum_ObjType.Mounting_WallDevFrontPushButton, Enum_ObjType.Mounting_PanelDevPushButtonRed, Enum_ObjType.Mounting_PanelDevPushButtonYellow, Enum_ObjType.Mounting_PanelDevPushButtonGreen, Enum_ObjType.Mounting_PanelDevPushButtonBlue, Enum_ObjType.Mounting_PanelDevPushButtonWhite, Enum_ObjType.Mounting_PanelDevPushButtonGrey, Enum_ObjType.Mounting_PanelDevPushButtonBlack,
                 Enum_ObjType.Mounting_PanelRotarySwitchI0IIMaintained,
                 Enum_ObjType.Mounting_FieldDevSwitchLimitSPDT,
                 Enum_ObjType.Mounting2D_WallDevPushButton, Enum_ObjType.Mounting2D_WallDevFrontPushButton, Enum_ObjType.Mounting2D_PanelDevPushButtonRed, Enum_ObjType.Mounting2D_PanelDevPushButtonYellow, Enum_ObjType.Mounting2D_PanelDevPushButtonGreen, Enum_ObjType.Mounting2D_PanelDevPushButtonBlue, Enum_ObjType.Mounting2D_PanelDevPushButtonWhite, Enum_ObjType.Mounting2D_PanelDevPushButtonGrey, Enum_ObjType.Mounting2D_PanelDevPushButtonBlack,
                 Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT
                ' Any momentary contact, whatever state it reached, springs back to State0 on
                ' release.
                DrawInfoState = Enum_DrawInfoState.State0
            Case Enum_ObjType.Mounting_WallDevPushButtonInterlocked, Enum_ObjType.Mounting_WallDevFrontPushButtonInterlocked,
                 Enum_ObjType.Mounting2D_WallDevPushButtonInterlocked, Enum_ObjType.Mounting2D_WallDevFrontPushButtonInterlocked
                ' The interlocked pair releases only the half that matches the released side. For
                ' example, a release in the lower half clears State2 but leaves State1 untouched.
                If XY.Y + offset_xy.Y < XY.Y Then
                    If DrawInfoState = Enum_DrawInfoState.State1 Then
                        DrawInfoState = Enum_DrawInfoState.State0
                    End If
                Else
                    If DrawInfoState = Enum_DrawInfoState.State2 Then
                        DrawInfoState = Enum_DrawInfoState.State0
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Right-button press while running. Only fused disconnector types react, and only from State1
    ''' (closed): they move to State2. Any other state or type is left unchanged.
    ''' </summary>
    Public Sub MouseDown_RunningRight(ByVal offset_xy As PointF)

        Select Case Me.Type
            Case Enum_ObjType.Wiring_ManualSwitchDiscFuse1P, Enum_ObjType.Wiring_ManualSwitchDiscFuse1PN, Enum_ObjType.Wiring_ManualSwitchDiscFuse2P, Enum_ObjType.Wiring_ManualSwitchDiscFuse3P, Enum_ObjType.Wiring_ManualSwitchDiscFuse3PN, Enum_ObjType.Wiring_ManualSwitchDiscFuse4P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker1PN, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker2P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3P, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker3PN, Enum_ObjType.Wiring_ManualSwitchDiscFuseLoadBreaker4P,
                 Enum_ObjType.Mounting_DINDevFuseSDisc1M, Enum_ObjType.Mounting_DINDevFuseSDisc1MCompact, Enum_ObjType.Mounting_DINDevFuseSDisc2M, Enum_ObjType.Mounting_DINDevFuseSDisc3M, Enum_ObjType.Mounting_DINDevFuseSDisc3MCompact, Enum_ObjType.Mounting_DINDevFuseSDisc4M,
                 Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1P, Enum_ObjType.Mounting2D_DINDevFUSELBSD1M1PN, Enum_ObjType.Mounting2D_DINDevFUSELBSD2M2P, Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3P, Enum_ObjType.Mounting2D_DINDevFUSELBSD3M3PN, Enum_ObjType.Mounting2D_DINDevFUSELBSD4M4P
                If DrawInfoState = Enum_DrawInfoState.State1 Then
                    DrawInfoState = Enum_DrawInfoState.State2
                End If
        End Select
    End Sub
    Public Sub MouseUp_RunningRight()

    End Sub

    ''' <summary>
    ''' Cache of the edit handles of the selected shape, in the same local coordinates as
    ''' DrawInfo(0), so XY must be added to get world positions. ShapeEdit_SetPoints rebuilds it,
    ''' and ShapeEdit_MovePoint updates it incrementally alongside the geometry.
    ''' </summary>
    Public Property ShapeEdit_Points As New List(Of PointF)

    ''' <summary>
    ''' Rebuilds the handle list from DrawInfo(0) for the current Type. Types not listed end up with
    ''' no handles, and ShapeEdit_LockedIndexPoint then never finds one. Handle indices are the
    ''' edit_index values that ShapeEdit_MovePoint, ShapeEdit_AddPoint and ShapeEdit_RemovePoint
    ''' expect.
    ''' </summary>
    Public Sub ShapeEdit_SetPoints()
        ShapeEdit_ClearPoints()

        Select Case Me.Type
            Case Enum_ObjType.Shape_Line
                ' A line has two handles: index 0 at the start point (X1,Y1) and index 1 at the
                ' end point (X2,Y2).
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1, Me.DrawInfo(0).XYWHR(0).Y1))
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X2, Me.DrawInfo(0).XYWHR(0).Y2))

            Case Enum_ObjType.Shape_LineStrip, Enum_ObjType.Shape_LineLoop,
             Enum_ObjType.Mounting_PowerLineBlack, Enum_ObjType.Mounting_PowerLineBrown, Enum_ObjType.Mounting_PowerLineGrey, Enum_ObjType.Mounting_PowerLineBlue, Enum_ObjType.Mounting_PowerLineGreen, Enum_ObjType.Mounting_PowerLineRed, Enum_ObjType.Mounting_PowerLineOrange,
             Enum_ObjType.Mounting2D_PowerLineBlack, Enum_ObjType.Mounting2D_PowerLineBrown, Enum_ObjType.Mounting2D_PowerLineGrey, Enum_ObjType.Mounting2D_PowerLineBlue, Enum_ObjType.Mounting2D_PowerLineGreen, Enum_ObjType.Mounting2D_PowerLineRed, Enum_ObjType.Mounting2D_PowerLineOrange
                ' Strips, loops and mounting power lines get one handle per vertex, in vertex
                ' order, so handle i is vertex i of XYWHR.
                For Each info As clsDrawInfoXYWHR In Me.DrawInfo(0).XYWHR
                    ShapeEdit_Points.Add(New PointF(info.X1, info.Y1))
                Next

            Case Enum_ObjType.Shape_Square, Enum_ObjType.Shape_SquareRounded, Enum_ObjType.Shape_Rectangle, Enum_ObjType.Shape_RectangleRounded, Enum_ObjType.Obj_Image
                ' Corner order is clockwise from (X1,Y1): 0 = (X1,Y1), 1 = (X1+W,Y1), 2 =
                ' (X1+W,Y1+H), 3 = (X1,Y1+H). ShapeEdit_MovePoint relies on this order to know
                ' which neighbours share an x or a y.
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1, Me.DrawInfo(0).XYWHR(0).Y1))
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1 + Me.DrawInfo(0).XYWHR(0).Width, Me.DrawInfo(0).XYWHR(0).Y1))
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1 + Me.DrawInfo(0).XYWHR(0).Width, Me.DrawInfo(0).XYWHR(0).Y1 + Me.DrawInfo(0).XYWHR(0).Height))
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1, Me.DrawInfo(0).XYWHR(0).Y1 + Me.DrawInfo(0).XYWHR(0).Height))

            Case Enum_ObjType.Shape_Circle
                ' (X1,Y1) is the centre, so the single circle handle sits on the rim, RadiusX to
                ' the right of the centre.
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1 + Me.DrawInfo(0).XYWHR(0).RadiusX, Me.DrawInfo(0).XYWHR(0).Y1))

            Case Enum_ObjType.Shape_Ellipse
                ' Handle 0 controls RadiusX on the horizontal axis and handle 1 controls RadiusY
                ' on the vertical axis below the centre.
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1 + Me.DrawInfo(0).XYWHR(0).RadiusX, Me.DrawInfo(0).XYWHR(0).Y1))
                ShapeEdit_Points.Add(New PointF(Me.DrawInfo(0).XYWHR(0).X1, Me.DrawInfo(0).XYWHR(0).Y1 + Me.DrawInfo(0).XYWHR(0).RadiusY))

        End Select
    End Sub

    ''' <summary>
    ''' Returns the index of the first handle within 0.5 mm of the cursor on both axes, or -1 when
    ''' the object is not selected, has no handles, or no handle is close enough. C_GLmm is in world
    ''' millimetres, so XY is subtracted before comparing. For example, with XY=(10,10), a handle at
    ''' (5,0) and the cursor at (15.3,9.6), the differences are 0.3 and 0.4, so that handle is
    ''' returned.
    ''' </summary>
    Public Function ShapeEdit_LockedIndexPoint(ByVal C_GLmm As PointF) As Integer
        If Me.Selected AndAlso ShapeEdit_HavePoints() Then

            For i As Integer = 0 To ShapeEdit_Points.Count - 1
                ' The test uses a square tolerance box rather than a circle, and the earlier index
                ' wins where two handles overlap.
                If Math.Abs(ShapeEdit_Points(i).X - (C_GLmm.X - Me.XY.X)) <= 0.5F Then
                    If Math.Abs(ShapeEdit_Points(i).Y - (C_GLmm.Y - Me.XY.Y)) <= 0.5F Then
                        Return i
                    End If
                End If
            Next

        End If

        ' -1 is the no-handle result that callers test for.
        Return -1
    End Function

    ''' <summary>
    ''' Applies a drag delta (x_mm, y_mm) to one handle, updating both DrawInfo(0) and the matching
    ''' cached handles. Every branch rejects moves that would collapse the shape: coincident
    ''' neighbouring vertices, or a zero or negative width, height or radius. A rejected move
    ''' returns with nothing changed, so the cache and the geometry never drift apart.
    ''' </summary>
    Public Sub ShapeEdit_MovePoint(ByVal x_mm As Single, ByVal y_mm As Single, ByVal edit_index As Integer)
        Select Case Me.Type
            Case Enum_ObjType.Shape_Line
                Select Case edit_index
                    Case 0
                        ' Exact float equality: the move is refused only when the start point
                        ' would land exactly on the end point. For example, a start (0,0), an end
                        ' (5,5) and a delta (5,5) is refused.
                        If Me.DrawInfo(0).XYWHR(0).X1 + x_mm = Me.DrawInfo(0).XYWHR(0).X2 AndAlso Me.DrawInfo(0).XYWHR(0).Y1 + y_mm = Me.DrawInfo(0).XYWHR(0).Y2 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(0).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(0).Y1 += y_mm
                    Case 1
                        If Me.DrawInfo(0).XYWHR(0).X1 = Me.DrawInfo(0).XYWHR(0).X2 + x_mm AndAlso Me.DrawInfo(0).XYWHR(0).Y1 = Me.DrawInfo(0).XYWHR(0).Y2 + y_mm Then Exit Sub

                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X + x_mm, ShapeEdit_Points(1).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(0).X2 += x_mm
                        Me.DrawInfo(0).XYWHR(0).Y2 += y_mm
                End Select

            ' Loop vertices wrap around. In a Select Case, VB tries the cases in order, so index 0
            ' matches Case 0 before the Count - 1 case, even though that case is an expression
            ' evaluated at run time.
            Case Enum_ObjType.Shape_LineLoop
                Select Case edit_index
                    Case 0
                        ' The first vertex's neighbours are the last vertex (the closing segment)
                        ' and vertex 1. Landing on either of them is refused.
                        If (Me.DrawInfo(0).XYWHR(0).X1 + x_mm = Me.DrawInfo(0).XYWHR(Me.ShapeEdit_Points.Count - 1).X1 AndAlso Me.DrawInfo(0).XYWHR(0).Y1 + y_mm = Me.DrawInfo(0).XYWHR(Me.ShapeEdit_Points.Count - 1).Y1) OrElse (Me.DrawInfo(0).XYWHR(0).X1 + x_mm = Me.DrawInfo(0).XYWHR(1).X1 AndAlso Me.DrawInfo(0).XYWHR(0).Y1 + y_mm = Me.DrawInfo(0).XYWHR(1).Y1) Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(0).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(0).Y1 += y_mm
                    ' The last vertex is checked against its predecessor and against vertex 0,
                    ' across the closing segment.
                    Case ShapeEdit_Points.Count - 1
                        If Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).Y1 OrElse Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(0).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(0).Y1 Then Exit Sub

                        ShapeEdit_Points(edit_index) = New PointF(ShapeEdit_Points(edit_index).X + x_mm, ShapeEdit_Points(edit_index).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(edit_index).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(edit_index).Y1 += y_mm
                    Case Else
                        If Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).Y1 OrElse
                           Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(edit_index + 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(edit_index + 1).Y1 Then Exit Sub

                        ShapeEdit_Points(edit_index) = New PointF(ShapeEdit_Points(edit_index).X + x_mm, ShapeEdit_Points(edit_index).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(edit_index).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(edit_index).Y1 += y_mm
                End Select

            Case Enum_ObjType.Shape_Square, Enum_ObjType.Shape_SquareRounded
                Select Case edit_index
                    Case 0
                        ' Top-left corner of a square: the two-axis delta is reduced by
                        ' MovementNWSE to one offset applied to both X1 and Y1, so the shape stays
                        ' square and the opposite corner (handle 2) stays fixed. For example, with
                        ' width 10 and a drag of (3,2), the offset is 3, giving X1+3, Y1+3 and a
                        ' size of 7 by 7.
                        Dim offset As Single = Me.MovementNWSE(x_mm, y_mm)

                        ' A zero offset means MovementNWSE found an unusable direction. A width
                        ' that would drop to 0 or below would flip the square, so both cases are
                        ' ignored.
                        If offset = 0 OrElse Me.DrawInfo(0).XYWHR(0).Width - offset <= 0 Then Exit Sub

                        ' Handles 1 and 3 share the moved corner's y and x respectively, so each
                        ' takes only its own component of the offset.
                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X, ShapeEdit_Points(1).Y + offset)
                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + offset, ShapeEdit_Points(0).Y + offset)
                        ShapeEdit_Points(3) = New PointF(ShapeEdit_Points(3).X + offset, ShapeEdit_Points(3).Y)

                        Me.DrawInfo(0).XYWHR(0).X1 += offset
                        Me.DrawInfo(0).XYWHR(0).Y1 += offset
                        Me.DrawInfo(0).XYWHR(0).Width -= offset
                        Me.DrawInfo(0).XYWHR(0).Height -= offset
                    Case 1
                        ' Top-right corner moves along the other diagonal. MovementNESW returns a
                        ' positive value for up-right motion, so Y1 drops and the size grows. For
                        ' example, a drag of (2,-1) gives offset 2: Y1-2, and width and height +2.
                        Dim offset As Single = Me.MovementNESW(x_mm, y_mm)

                        If offset = 0 OrElse Me.DrawInfo(0).XYWHR(0).Width + offset <= 0 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X, ShapeEdit_Points(0).Y - offset)
                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X + offset, ShapeEdit_Points(1).Y - offset)
                        ShapeEdit_Points(2) = New PointF(ShapeEdit_Points(2).X + offset, ShapeEdit_Points(2).Y)

                        Me.DrawInfo(0).XYWHR(0).Y1 -= offset
                        Me.DrawInfo(0).XYWHR(0).Width += offset
                        Me.DrawInfo(0).XYWHR(0).Height += offset
                    Case 2
                        ' The bottom-right corner changes only the size, since X1 and Y1 are
                        ' anchored at the opposite corner.
                        Dim offset As Single = Me.MovementNWSE(x_mm, y_mm)

                        If offset = 0 OrElse Me.DrawInfo(0).XYWHR(0).Width + offset <= 0 Then Exit Sub

                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X + offset, ShapeEdit_Points(1).Y)
                        ShapeEdit_Points(2) = New PointF(ShapeEdit_Points(2).X + offset, ShapeEdit_Points(2).Y + offset)
                        ShapeEdit_Points(3) = New PointF(ShapeEdit_Points(3).X, ShapeEdit_Points(3).Y + offset)

                        Me.DrawInfo(0).XYWHR(0).Width += offset
                        Me.DrawInfo(0).XYWHR(0).Height += offset
                    Case 3
                        ' For the bottom-left corner, a positive NESW offset moves the corner
                        ' up-right, which shrinks the square. For example, a drag of (-2,1) gives
                        ' offset -2: X1 moves 2 left and width and height grow by 2.
                        Dim offset As Single = Me.MovementNESW(x_mm, y_mm)

                        If offset = 0 OrElse Me.DrawInfo(0).XYWHR(0).Width - offset <= 0 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + offset, ShapeEdit_Points(0).Y)
                        ShapeEdit_Points(3) = New PointF(ShapeEdit_Points(3).X + offset, ShapeEdit_Points(3).Y - offset)
                        ShapeEdit_Points(2) = New PointF(ShapeEdit_Points(2).X, ShapeEdit_Points(2).Y - offset)

                        Me.DrawInfo(0).XYWHR(0).X1 += offset
                        Me.DrawInfo(0).XYWHR(0).Width -= offset
                        Me.DrawInfo(0).XYWHR(0).Height -= offset
                End Select

            ' Rectangles and images resize on each axis independently. Each corner moves its own
            ' coordinates, and the two neighbouring handles that share its x or its y follow. The
            ' move is refused when either resulting dimension would be 0 or below.
            Case Enum_ObjType.Shape_Rectangle, Enum_ObjType.Shape_RectangleRounded, Enum_ObjType.Obj_Image
                Select Case edit_index
                    Case 0
                        ' Dragging the top-left corner right by x_mm shrinks the width by the same
                        ' amount. For example, width 4 and x_mm 4 gives width 0, so the move is
                        ' refused.
                        If Me.DrawInfo(0).XYWHR(0).Width - x_mm <= 0 OrElse Me.DrawInfo(0).XYWHR(0).Height - y_mm <= 0 Then Exit Sub

                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X, ShapeEdit_Points(1).Y + y_mm)
                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y + y_mm)
                        ShapeEdit_Points(3) = New PointF(ShapeEdit_Points(3).X + x_mm, ShapeEdit_Points(3).Y)

                        Me.DrawInfo(0).XYWHR(0).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(0).Y1 += y_mm
                        Me.DrawInfo(0).XYWHR(0).Width -= x_mm
                        Me.DrawInfo(0).XYWHR(0).Height -= y_mm
                    Case 1
                        If Me.DrawInfo(0).XYWHR(0).Width + x_mm <= 0 OrElse Me.DrawInfo(0).XYWHR(0).Height - y_mm <= 0 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X, ShapeEdit_Points(0).Y + y_mm)
                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X + x_mm, ShapeEdit_Points(1).Y + y_mm)
                        ShapeEdit_Points(2) = New PointF(ShapeEdit_Points(2).X + x_mm, ShapeEdit_Points(2).Y)

                        Me.DrawInfo(0).XYWHR(0).Y1 += y_mm
                        Me.DrawInfo(0).XYWHR(0).Width += x_mm
                        Me.DrawInfo(0).XYWHR(0).Height -= y_mm
                    Case 2
                        If Me.DrawInfo(0).XYWHR(0).Width + x_mm <= 0 OrElse Me.DrawInfo(0).XYWHR(0).Height + y_mm <= 0 Then Exit Sub

                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X + x_mm, ShapeEdit_Points(1).Y)
                        ShapeEdit_Points(2) = New PointF(ShapeEdit_Points(2).X + x_mm, ShapeEdit_Points(2).Y + y_mm)
                        ShapeEdit_Points(3) = New PointF(ShapeEdit_Points(3).X, ShapeEdit_Points(3).Y + y_mm)

                        Me.DrawInfo(0).XYWHR(0).Width += x_mm
                        Me.DrawInfo(0).XYWHR(0).Height += y_mm
                    Case 3
                        If Me.DrawInfo(0).XYWHR(0).Width - x_mm <= 0 OrElse Me.DrawInfo(0).XYWHR(0).Height + y_mm <= 0 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y)
                        ShapeEdit_Points(3) = New PointF(ShapeEdit_Points(3).X + x_mm, ShapeEdit_Points(3).Y + y_mm)
                        ShapeEdit_Points(2) = New PointF(ShapeEdit_Points(2).X, ShapeEdit_Points(2).Y + y_mm)

                        Me.DrawInfo(0).XYWHR(0).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(0).Width -= x_mm
                        Me.DrawInfo(0).XYWHR(0).Height += y_mm
                End Select

            Case Enum_ObjType.Shape_Circle
                ' A circle has one handle on its rim. Only the horizontal delta changes RadiusX,
                ' and any vertical component of the drag is discarded.
                If Me.DrawInfo(0).XYWHR(0).RadiusX + x_mm <= 0 Then Exit Sub

                ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y)

                Me.DrawInfo(0).XYWHR(0).RadiusX += x_mm

            Case Enum_ObjType.Shape_Ellipse
                Select Case edit_index
                    Case 0
                        If Me.DrawInfo(0).XYWHR(0).RadiusX + x_mm <= 0 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y)

                        Me.DrawInfo(0).XYWHR(0).RadiusX += x_mm
                    Case 1
                        If Me.DrawInfo(0).XYWHR(0).RadiusY + y_mm <= 0 Then Exit Sub

                        ShapeEdit_Points(1) = New PointF(ShapeEdit_Points(1).X, ShapeEdit_Points(1).Y + y_mm)

                        Me.DrawInfo(0).XYWHR(0).RadiusY += y_mm
                End Select

            ' Text has no handle geometry to move, so a drag here does nothing.
            Case Enum_ObjType.Obj_Text

            ' Open polylines move one vertex at a time. The only check is that the vertex must not
            ' land exactly on a neighbour; the first and last vertices have only one neighbour to
            ' check.
            Case Enum_ObjType.Shape_LineStrip,
             Enum_ObjType.Mounting_PowerLineBlack, Enum_ObjType.Mounting_PowerLineBrown, Enum_ObjType.Mounting_PowerLineGrey, Enum_ObjType.Mounting_PowerLineBlue, Enum_ObjType.Mounting_PowerLineGreen, Enum_ObjType.Mounting_PowerLineRed, Enum_ObjType.Mounting_PowerLineOrange,
             Enum_ObjType.Mounting2D_PowerLineBlack, Enum_ObjType.Mounting2D_PowerLineBrown, Enum_ObjType.Mounting2D_PowerLineGrey, Enum_ObjType.Mounting2D_PowerLineBlue, Enum_ObjType.Mounting2D_PowerLineGreen, Enum_ObjType.Mounting2D_PowerLineRed, Enum_ObjType.Mounting2D_PowerLineOrange
                Select Case edit_index
                    Case 0
                        If Me.DrawInfo(0).XYWHR(0).X1 + x_mm = Me.DrawInfo(0).XYWHR(1).X1 AndAlso Me.DrawInfo(0).XYWHR(0).Y1 + y_mm = Me.DrawInfo(0).XYWHR(1).Y1 Then Exit Sub

                        ShapeEdit_Points(0) = New PointF(ShapeEdit_Points(0).X + x_mm, ShapeEdit_Points(0).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(0).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(0).Y1 += y_mm

                        ' For mounting power lines, DrawNode(0) sits on the first vertex and is
                        ' moved with it by the same delta. A plain line strip has no connection
                        ' nodes.
                        If Me.Type <> Enum_ObjType.Shape_LineStrip Then Me.DrawNode(0).XY = New PointF(Me.DrawNode(0).XY.X + x_mm, Me.DrawNode(0).XY.Y + y_mm)

                    Case Me.ShapeEdit_Points.Count - 1
                        If Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).Y1 Then Exit Sub

                        ShapeEdit_Points(edit_index) = New PointF(ShapeEdit_Points(edit_index).X + x_mm, ShapeEdit_Points(edit_index).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(edit_index).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(edit_index).Y1 += y_mm

                        ' The last vertex carries DrawNode(1), the second connection node, so it
                        ' follows the same delta for power lines.
                        If Me.Type <> Enum_ObjType.Shape_LineStrip Then Me.DrawNode(1).XY = New PointF(Me.DrawNode(1).XY.X + x_mm, Me.DrawNode(1).XY.Y + y_mm)

                    Case Else
                        If Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(edit_index - 1).Y1 OrElse
                           Me.DrawInfo(0).XYWHR(edit_index).X1 + x_mm = Me.DrawInfo(0).XYWHR(edit_index + 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + y_mm = Me.DrawInfo(0).XYWHR(edit_index + 1).Y1 Then Exit Sub

                        ShapeEdit_Points(edit_index) = New PointF(ShapeEdit_Points(edit_index).X + x_mm, ShapeEdit_Points(edit_index).Y + y_mm)
                        Me.DrawInfo(0).XYWHR(edit_index).X1 += x_mm
                        Me.DrawInfo(0).XYWHR(edit_index).Y1 += y_mm
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Inserts a new vertex 1 mm right and 1 mm down of vertex edit_index, placed right after it.
    ''' Returns True when the vertex was inserted and the handles rebuilt. Returns False when the
    ''' insert would duplicate the next vertex exactly, or when Type has no vertex list. For
    ''' example, vertices (0,0) and (10,0) with edit_index 0 give (0,0), (1,1), (10,0).
    ''' </summary>
    Public Function ShapeEdit_AddPoint(ByVal edit_index As Integer) As Boolean
        Select Case Me.Type
            Case Enum_ObjType.Shape_LineStrip,
             Enum_ObjType.Mounting_PowerLineBlack, Enum_ObjType.Mounting_PowerLineBrown, Enum_ObjType.Mounting_PowerLineGrey, Enum_ObjType.Mounting_PowerLineBlue, Enum_ObjType.Mounting_PowerLineGreen, Enum_ObjType.Mounting_PowerLineRed, Enum_ObjType.Mounting_PowerLineOrange,
             Enum_ObjType.Mounting2D_PowerLineBlack, Enum_ObjType.Mounting2D_PowerLineBrown, Enum_ObjType.Mounting2D_PowerLineGrey, Enum_ObjType.Mounting2D_PowerLineBlue, Enum_ObjType.Mounting2D_PowerLineGreen, Enum_ObjType.Mounting2D_PowerLineRed, Enum_ObjType.Mounting2D_PowerLineOrange

                Dim valid_point As Boolean = True

                ' For a strip the duplicate check applies only when a next vertex exists. Adding
                ' after the last vertex always succeeds and extends the strip.
                If edit_index < Me.ShapeEdit_Points.Count - 1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).X1 + 1 = Me.DrawInfo(0).XYWHR(edit_index + 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + 1 = Me.DrawInfo(0).XYWHR(edit_index + 1).Y1 Then
                    valid_point = False
                End If

                If valid_point Then
                    Dim xywhr As New clsDrawInfoXYWHR
                    ' The +1 mm offset keeps the new vertex distinct from vertex edit_index
                    ' itself, which the move checks in ShapeEdit_MovePoint rely on.
                    xywhr.X1 = Me.DrawInfo(0).XYWHR(edit_index).X1 + 1
                    xywhr.Y1 = Me.DrawInfo(0).XYWHR(edit_index).Y1 + 1
                    Me.DrawInfo(0).XYWHR.Insert(edit_index + 1, xywhr)

                    ' Power line connection nodes are re-pinned to the first and last vertices,
                    ' since inserting after the last vertex changes which vertex is last.
                    If Me.Type <> Enum_ObjType.Shape_LineStrip Then
                        Me.DrawNode(0).XY = New PointF(Me.DrawInfo(0).XYWHR.First.X1, Me.DrawInfo(0).XYWHR.First.Y1)
                        Me.DrawNode(1).XY = New PointF(Me.DrawInfo(0).XYWHR.Last.X1, Me.DrawInfo(0).XYWHR.Last.Y1)
                    End If
                    ' The insert shifts every later index by one, so the cached handles must be
                    ' rebuilt rather than patched.
                    Me.ShapeEdit_SetPoints()
                End If
                Return valid_point

            Case Enum_ObjType.Shape_LineLoop
                Dim valid_point As Boolean = True

                If edit_index < Me.ShapeEdit_Points.Count - 1 Then
                    If Me.DrawInfo(0).XYWHR(edit_index).X1 + 1 = Me.DrawInfo(0).XYWHR(edit_index + 1).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + 1 = Me.DrawInfo(0).XYWHR(edit_index + 1).Y1 Then
                        valid_point = False
                    End If
                Else
                    ' In a loop, the vertex after the last one is vertex 0, so the duplicate check
                    ' wraps to the start.
                    If Me.DrawInfo(0).XYWHR(edit_index).X1 + 1 = Me.DrawInfo(0).XYWHR(0).X1 AndAlso Me.DrawInfo(0).XYWHR(edit_index).Y1 + 1 = Me.DrawInfo(0).XYWHR(0).Y1 Then
                        valid_point = False
                    End If
                End If

                If valid_point Then
                    Dim xywhr As New clsDrawInfoXYWHR
                    xywhr.X1 = Me.DrawInfo(0).XYWHR(edit_index).X1 + 1
                    xywhr.Y1 = Me.DrawInfo(0).XYWHR(edit_index).Y1 + 1
                    Me.DrawInfo(0).XYWHR.Insert(edit_index + 1, xywhr)
                    Me.ShapeEdit_SetPoints()
                End If
                Return valid_point

            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Deletes vertex edit_index and rebuilds the handles. A strip or power line must keep at least
    ''' 2 vertices and a loop at least 3, so removal is refused (False) at those counts. Other types
    ''' always return False.
    ''' </summary>
    Public Function ShapeEdit_RemovePoint(ByVal edit_index As Integer) As Boolean
        Select Case Me.Type
            Case Enum_ObjType.Shape_LineStrip,
             Enum_ObjType.Mounting_PowerLineBlack, Enum_ObjType.Mounting_PowerLineBrown, Enum_ObjType.Mounting_PowerLineGrey, Enum_ObjType.Mounting_PowerLineBlue, Enum_ObjType.Mounting_PowerLineGreen, Enum_ObjType.Mounting_PowerLineRed, Enum_ObjType.Mounting_PowerLineOrange,
             Enum_ObjType.Mounting2D_PowerLineBlack, Enum_ObjType.Mounting2D_PowerLineBrown, Enum_ObjType.Mounting2D_PowerLineGrey, Enum_ObjType.Mounting2D_PowerLineBlue, Enum_ObjType.Mounting2D_PowerLineGreen, Enum_ObjType.Mounting2D_PowerLineRed, Enum_ObjType.Mounting2D_PowerLineOrange
                ' The count is checked before removal: with 3 vertices, one can be removed and 2
                ' remain. With 2, the call is refused.
                If Me.DrawInfo(0).XYWHR.Count <= 2 Then Return False

                Me.DrawInfo(0).XYWHR.RemoveAt(edit_index)
                If Me.Type <> Enum_ObjType.Shape_LineStrip Then
                    ' Removing the first or last vertex changes the ends, so both power line nodes
                    ' are re-pinned to the current first and last vertices.
                    Me.DrawNode(0).XY = New PointF(Me.DrawInfo(0).XYWHR.First.X1, Me.DrawInfo(0).XYWHR.First.Y1)
                    Me.DrawNode(1).XY = New PointF(Me.DrawInfo(0).XYWHR.Last.X1, Me.DrawInfo(0).XYWHR.Last.Y1)
                End If
                Me.ShapeEdit_SetPoints()
                Return True

            Case Enum_ObjType.Shape_LineLoop
                ' A loop needs three vertices to enclose anything, so it stops at 3.
                If Me.DrawInfo(0).XYWHR.Count <= 3 Then Return False

                Me.DrawInfo(0).XYWHR.RemoveAt(edit_index)
                Me.ShapeEdit_SetPoints()
                Return True

            Case Else
                Return False
        End Select
    End Function

    Public Function ShapeEdit_HavePoints() As Boolean
        Return ShapeEdit_Points.Count > 0
    End Function

    Public Sub ShapeEdit_ClearPoints()
        ShapeEdit_Points.Clear()

    End Sub

    '/*\ Function MovementNWSE \*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\/
    ' Shape edit - Calculates the movement according to the North West - South East diagonal.
    ' <x_mm> - x-displacement, in millimeters
    ' <y_mm> - y-displacement, in millimeters
    '/*\\\\\\\\\\\\\/\\\\\\\\\\\\\\/\\\\\\\\\\\\\\/\\\\\\\\\\\\\\/\\\\\\\\\\\\\/
    Private Function MovementNWSE(ByVal x_mm As Single, ByVal y_mm As Single) As Single
        '/*\\\ Protection: motion on both axes simultaneously /*\\\
        If x_mm <> 0 AndAlso y_mm <> 0 AndAlso Math.Sign(x_mm) <> Math.Sign(y_mm) Then Return 0

        ' The delta must point along the NW-SE diagonal (same signs) or along one axis. The larger
        ' component wins. For example, (3,2) gives 3, (-1,-4) gives -4 and (0,5) gives 5. The
        ' opposite-sign check above sends (3,-2) to 0.
        If Math.Abs(x_mm) >= Math.Abs(y_mm) Then
            Return x_mm
        Else
            Return y_mm
        End If
    End Function

    '/*\ Function MovementNESW \*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\*\\/
    ' Shape edit - Calculates the movement according to the North East - South West diagonal.
    ' <x_mm> - x-displacement, in millimeters
    ' <y_mm> - y-displacement, in millimeters
    '/*\\\\\\\\\\\\\/\\\\\\\\\\\\\\/\\\\\\\\\\\\\\/\\\\\\\\\\\\\\/\\\\\\\\\\\\\/
    Private Function MovementNESW(ByVal x_mm As Single, ByVal y_mm As Single) As Single
        '/*\\\ Protection: motion on one axis /*\\\
        If x_mm = 0 Then Return -y_mm ' Vertical edge
        If y_mm = 0 Then Return x_mm  ' Horizontal edge

        '/*\\\ Protection: motion on two axes \*\\\
        If Math.Sign(x_mm) = Math.Sign(y_mm) Then Return 0

        ' For mixed signs the larger component wins, and the y part is negated so that positive
        ' means up-right. For example, (2,-3) gives 3 and (-4,1) gives -4. Single-axis moves were
        ' handled above: (0,5) gives -5 and (4,0) gives 4.
        If Math.Abs(x_mm) >= Math.Abs(y_mm) Then
            Return x_mm
        Else
            Return -y_mm
        End If
    End Function

    ''' <summary>
    ''' Object kind. Besides the Select Case branches, the Is* functions classify it by the prefix
    ''' of its enum member name, so renaming an enum member can change how an object is treated.
    ''' </summary>
    Public Property [Type] As Enum_ObjType
    ''' <summary>
    ''' World position of the object in millimetres. All DrawInfo, handle and local node coordinates
    ''' are offsets from it.
    ''' </summary>
    Public Property XY As PointF = New PointF(0, 0)
    Public Property Selected As Boolean = False
    Public Property Rotation As Enum_ObjRotation = Enum_ObjRotation.Rotate0
    Public Property FlippedHorizontally As Boolean = False
    Public Property FlippedVertically As Boolean = False
    Public Property DrawID As clsDrawID = Nothing
    ''' <summary>
    ''' Drawing primitives. For shapes, text, images and power lines, DrawInfo(0) holds the editable
    ''' geometry that the ShapeNew_ and ShapeEdit_ methods read and write by index.
    ''' </summary>
    Public Property DrawInfo As New List(Of clsDrawInfo)
    ''' <summary>
    ''' Current simulation state. The mouse handlers move it between State0 and State3, and the
    ''' numbering follows each device's positions.
    ''' </summary>
    Public Property DrawInfoState As Enum_DrawInfoState = Enum_DrawInfoState.State0
    ''' <summary>
    ''' Connection nodes, optionally with a text label. Power lines create and re-pin their own
    ''' nodes; other types receive theirs from SetDrawNode.
    ''' </summary>
    Public Property DrawNode As New List(Of clsDrawNode)
    ''' <summary>
    ''' Function timers created by FTimers_Init according to Type, with IDs starting at 1.
    ''' </summary>
    Public Property FTimers As New List(Of clsFTimer)
    ''' <summary>
    ''' Owning project, reached for interlock lookups, the form title update and the NewObject
    ''' comparison in GetArea.
    ''' </summary>
    Public Property Project As clsProject
    Public Property Flag_Mounting_WallDevRelay12P24S As Boolean = False

    ''' <summary>
    ''' Full construction: Project is set first, then Type, then the module setters fill DrawID,
    ''' DrawInfo and DrawNode from Type, then timers are added. Each setter receives Me, so Type
    ''' must already be assigned before they run.
    ''' </summary>
    Public Sub New(ByVal prj As clsProject, ByVal obj_type As Enum_ObjType)
        Project = prj
        Me.Type = obj_type
        mdl_DataDrawID.SetDrawID(Me)
        mdl_DataDrawInfo.SetDrawInfo(Me)
        mdl_DataDrawNode.SetDrawNode(Me)
        FTimers_Init()
    End Sub

    ''' <summary>
    ''' Light construction that sets only Type. Project stays Nothing, DrawID stays Nothing, the
    ''' lists stay empty and no timers are added.
    ''' </summary>
    Public Sub New(ByVal obj_type As Enum_ObjType)
        Me.Type = obj_type
    End Sub

    ''' <summary>
    ''' Deep copy. The full constructor runs first, and then its generated DrawID, DrawInfo,
    ''' DrawNode and FTimers are replaced with clones of this object's elements, so edited geometry
    ''' and timer settings carry over. Project is shared with the copy, not copied.
    ''' </summary>
    Public Function Clone() As clsObject
        Dim obj As New clsObject(Project, Me.Type)
        obj.XY = XY
        obj.Selected = Selected
        obj.Rotation = Rotation
        obj.FlippedHorizontally = FlippedHorizontally
        obj.FlippedVertically = FlippedVertically
        ' The null-conditional call leaves the copy's DrawID as Nothing when this object has none.
        obj.DrawID = DrawID?.Clone()
        obj.DrawInfo = DrawInfo.Select(Function(o) o.Clone()).ToList()
        obj.DrawInfoState = DrawInfoState
        obj.DrawNode = DrawNode.Select(Function(o) o.Clone()).ToList()
        obj.FTimers = FTimers.Select(Function(o) o.Clone()).ToList()
        Return obj
    End Function

    ''' <summary>
    ''' Classification by enum name prefix: any member whose name starts with "Shape_" counts as a
    ''' shape.
    ''' </summary>
    Public Function IsShape() As Boolean
        Return Me.Type.ToString().StartsWith("Shape_")
    End Function

    Public Function IsText() As Boolean
        Return Me.Type = Enum_ObjType.Obj_Text
    End Function

    Public Function IsImage() As Boolean
        Return Me.Type = Enum_ObjType.Obj_Image
    End Function

    Public Function IsLayout() As Boolean
        Return Me.Type.ToString().StartsWith("Plan_")
    End Function

    Public Function IsSchematic() As Boolean
        Return Me.Type.ToString().StartsWith("Wiring_")
    End Function

    Public Function IsMounting() As Boolean
        ' Mounting covers both the "Mounting_" and the "Mounting2D_" families.
        Return Me.Type.ToString().StartsWith("Mounting_") OrElse Me.Type.ToString().StartsWith("Mounting2D_")
    End Function

    Public Function IsPowerLine() As Boolean
        Return IsPowerLineSchematic() OrElse IsPowerLineMounting()
    End Function

    Public Function IsPowerLineSchematic() As Boolean
        Return Me.Type = Enum_ObjType.Wiring_PowerLineG OrElse Me.Type = Enum_ObjType.Wiring_PowerLineL OrElse Me.Type = Enum_ObjType.Wiring_PowerLineN OrElse Me.Type = Enum_ObjType.Wiring_PowerLinePE
    End Function

    Public Function IsPowerLineMounting() As Boolean
        Return Me.Type = Enum_ObjType.Mounting_PowerLineBlack OrElse Me.Type = Enum_ObjType.Mounting_PowerLineBrown OrElse Me.Type = Enum_ObjType.Mounting_PowerLineGrey OrElse Me.Type = Enum_ObjType.Mounting_PowerLineBlue OrElse Me.Type = Enum_ObjType.Mounting_PowerLineGreen OrElse Me.Type = Enum_ObjType.Mounting_PowerLineRed OrElse Me.Type = Enum_ObjType.Mounting_PowerLineOrange OrElse
               Me.Type = Enum_ObjType.Mounting2D_PowerLineBlack OrElse Me.Type = Enum_ObjType.Mounting2D_PowerLineBrown OrElse Me.Type = Enum_ObjType.Mounting2D_PowerLineGrey OrElse Me.Type = Enum_ObjType.Mounting2D_PowerLineBlue OrElse Me.Type = Enum_ObjType.Mounting2D_PowerLineGreen OrElse Me.Type = Enum_ObjType.Mounting2D_PowerLineRed OrElse Me.Type = Enum_ObjType.Mounting2D_PowerLineOrange
    End Function

    ''' <summary>
    ''' Fixed objects are everything that is not a shape, text, image or power line of either
    ''' family, including all symbols and devices.
    ''' </summary>
    Public Function IsFixed() As Boolean
        Return Not IsShape() AndAlso Not IsText() AndAlso Not IsImage() AndAlso Not IsPowerLine()
    End Function

    ''' <summary>
    ''' Rotates a quarter turn counterclockwise, for texts, images, layout items, schematic symbols
    ''' other than power lines, and the few listed mounting types. Any other type is silently left
    ''' unchanged and the form is not notified.
    ''' </summary>
    Public Sub RotateCounterclockwise()
        If IsText() OrElse IsImage() OrElse IsLayout() OrElse (IsSchematic() AndAlso Not IsPowerLineSchematic()) OrElse
           Me.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink OrElse Me.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink OrElse Me.Type = Enum_ObjType.Mounting2D_CrossRefOut5T OrElse Me.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then
            ' Counterclockwise cycle: 0 → 270 → 180 → 90 → 0. The Else branch covers Rotate270
            ' going to Rotate180.
            If Rotation = Enum_ObjRotation.Rotate0 Then
                Rotation = Enum_ObjRotation.Rotate270
            ElseIf Rotation = Enum_ObjRotation.Rotate90 Then
                Rotation = Enum_ObjRotation.Rotate0
            ElseIf Rotation = Enum_ObjRotation.Rotate180 Then
                Rotation = Enum_ObjRotation.Rotate90
            Else
                Rotation = Enum_ObjRotation.Rotate180
            End If
            ' The form title is updated only when the rotation actually changed.
            Project.PrjForm.FormTitleUpdate(True)
        End If
    End Sub

    ''' <summary>
    ''' Clockwise counterpart, with the same eligible types: 0 → 90 → 180 → 270 → 0.
    ''' </summary>
    Public Sub RotateClockwise()
        If IsText() OrElse IsImage() OrElse IsLayout() OrElse (IsSchematic() AndAlso Not IsPowerLineSchematic()) OrElse
           Me.Type = Enum_ObjType.Mounting_ActuatorMATTerminalLink OrElse Me.Type = Enum_ObjType.Mounting2D_ActuatorMATTerminalLink OrElse Me.Type = Enum_ObjType.Mounting2D_CrossRefOut5T OrElse Me.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then
            If Rotation = Enum_ObjRotation.Rotate0 Then
                Rotation = Enum_ObjRotation.Rotate90
            ElseIf Rotation = Enum_ObjRotation.Rotate90 Then
                Rotation = Enum_ObjRotation.Rotate180
            ElseIf Rotation = Enum_ObjRotation.Rotate180 Then
                Rotation = Enum_ObjRotation.Rotate270
            Else
                Rotation = Enum_ObjRotation.Rotate0
            End If
            Project.PrjForm.FormTitleUpdate(True)
        End If
    End Sub

    ''' <summary>
    ''' Toggles the horizontal mirror flag for the same families as rotation, except that the only
    ''' extra mounting types allowed are the two cross-reference types. Terminal links can rotate
    ''' but not flip.
    ''' </summary>
    Public Sub FlipHorizontally()
        If IsText() OrElse IsImage() OrElse IsLayout() OrElse (IsSchematic() AndAlso Not IsPowerLineSchematic()) OrElse
           Me.Type = Enum_ObjType.Mounting2D_CrossRefOut5T OrElse Me.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then
            FlippedHorizontally = Not FlippedHorizontally
            Project.PrjForm.FormTitleUpdate(True)
        End If
    End Sub

    ''' <summary>
    ''' Vertical counterpart of FlipHorizontally, with the same eligible types.
    ''' </summary>
    Public Sub FlipVertically()
        If IsText() OrElse IsImage() OrElse IsLayout() OrElse (IsSchematic() AndAlso Not IsPowerLineSchematic()) OrElse
           Me.Type = Enum_ObjType.Mounting2D_CrossRefOut5T OrElse Me.Type = Enum_ObjType.Mounting2D_CrossRefInc5T Then
            FlippedVertically = Not FlippedVertically
            Project.PrjForm.FormTitleUpdate(True)
        End If
    End Sub

    ''' <summary>
    ''' Moves the whole object by shifting XY only. Local geometry, handles and nodes stay valid
    ''' because they are relative to XY.
    ''' </summary>
    Public Sub Traslate(ByVal x_mm As Single, ByVal y_mm As Single)
        XY = New PointF(XY.X + x_mm, XY.Y + y_mm)
    End Sub

    ''' <summary>
    ''' Sets the label text and visibility of the first node with this ID that has a label. Nodes
    ''' without a label, or an unknown ID, are skipped without error.
    ''' </summary>
    Public Sub DrawNode_Update(ByVal ID As Integer, ByVal text As String, ByVal visible As Boolean)
        Dim node As clsDrawNode = DrawNode.FirstOrDefault(Function(n) n.ID = ID AndAlso n.GL_Text IsNot Nothing)
        If node IsNot Nothing Then
            node.GL_Text.Text = text
            node.Visible = visible
            ' The label texture is rebuilt after the text changes, using the node's own color and
            ' text styles, so the drawn label matches the new text.
            node.GL_Text.ReLoadTexture(node.StyleColor, node.StyleText)
        End If
    End Sub

    ''' <summary>
    ''' Applies the opacity step of each clsDrawInfoXYWHR to every element of every primitive.
    ''' </summary>
    Public Sub IncreaseOpacity()
        For Each info As clsDrawInfo In DrawInfo
            For Each xywhr As clsDrawInfoXYWHR In info.XYWHR
                xywhr.IncreaseOpacity()
            Next
        Next
    End Sub

    Public Sub DecreaseOpacity()
        For Each info As clsDrawInfo In DrawInfo
            For Each xywhr As clsDrawInfoXYWHR In info.XYWHR
                xywhr.DecreaseOpacity()
            Next
        Next
    End Sub

    ''' <summary>
    ''' True only when a DrawID exists and reports that it has properties.
    ''' </summary>
    Public Function HasProperties() As Boolean
        Return DrawID IsNot Nothing AndAlso DrawID.HasProperties
    End Function

    ''' <summary>
    ''' Hit test in world millimetres. Shapes and power lines are tested against the actual geometry
    ''' of DrawInfo(0) with XY added. Every other object is tested against its rotated and flipped
    ''' bounding box without a border.
    ''' </summary>
    Public Function CanSelect(ByVal C_GLmm As PointF) As Boolean
        If IsShape() OrElse IsPowerLine() Then
            Select Case DrawInfo(0).Primitive
                Case Enum_DrawInfoPrimitive.Line
                    Return ToolGeo_PointInSegment(C_GLmm, New PointF(XY.X + DrawInfo(0).XYWHR(0).X1, XY.Y + DrawInfo(0).XYWHR(0).Y1), New PointF(XY.X + DrawInfo(0).XYWHR(0).X2, XY.Y + DrawInfo(0).XYWHR(0).Y2))
                Case Enum_DrawInfoPrimitive.LineStrip
                    Dim strip_points As New List(Of PointF)
                    For i As Integer = 0 To DrawInfo(0).XYWHR.Count - 1
                        strip_points.Add(New PointF(XY.X + DrawInfo(0).XYWHR(i).X1, XY.Y + DrawInfo(0).XYWHR(i).Y1))
                    Next
                    Return ToolGeo_PointInSegmentStrip(C_GLmm, strip_points)
                Case Enum_DrawInfoPrimitive.LineLoop
                    Dim loop_points As New List(Of PointF)
                    For i As Integer = 0 To DrawInfo(0).XYWHR.Count - 1
                        loop_points.Add(New PointF(XY.X + DrawInfo(0).XYWHR(i).X1, XY.Y + DrawInfo(0).XYWHR(i).Y1))
                    Next
                    Return ToolGeo_PointInSegmentLoop(C_GLmm, loop_points)
                Case Enum_DrawInfoPrimitive.Square, Enum_DrawInfoPrimitive.SquareRounded, Enum_DrawInfoPrimitive.Rectangle, Enum_DrawInfoPrimitive.RectangleRounded
                    Return ToolGeo_PointInRectangle(C_GLmm, New RectangleF(XY.X + DrawInfo(0).XYWHR(0).X1, XY.Y + DrawInfo(0).XYWHR(0).Y1, DrawInfo(0).XYWHR(0).Width, DrawInfo(0).XYWHR(0).Height))
                Case Enum_DrawInfoPrimitive.Circle
                    ' A circle is tested as an ellipse with RadiusX on both axes, because RadiusY
                    ' is not maintained for circles.
                    Return ToolGeo_PointInEllipse(C_GLmm, New PointF(XY.X + DrawInfo(0).XYWHR(0).X1, XY.Y + DrawInfo(0).XYWHR(0).Y1), DrawInfo(0).XYWHR(0).RadiusX, DrawInfo(0).XYWHR(0).RadiusX)
                Case Enum_DrawInfoPrimitive.Ellipse
                    Return ToolGeo_PointInEllipse(C_GLmm, New PointF(XY.X + DrawInfo(0).XYWHR(0).X1, XY.Y + DrawInfo(0).XYWHR(0).Y1), DrawInfo(0).XYWHR(0).RadiusX, DrawInfo(0).XYWHR(0).RadiusY)
                ' A shape or power line whose first primitive is not listed cannot be selected at
                ' all.
                Case Else
                    Return False
            End Select
        End If

        ' Fixed objects reach this point. GetArea is called with rotation and flip applied around
        ' XY, and no border.
        Return ToolGeo_PointInRectangle(C_GLmm, GetArea(True, False, False))
    End Function

    ''' <summary>
    ''' Bounding box of all primitives, node labels and the DrawID label. rotate_flip_on_zero
    ''' computes it around (0,0) instead of XY. add_border grows it by 0.5 mm per side, except for
    ''' text. rotated_flipped applies Rotation, then the horizontal flip, then the vertical flip,
    ''' all around the same origin, which for a placed text is its first draw point.
    ''' </summary>
    Public Function GetArea(ByVal rotated_flipped As Boolean, ByVal rotate_flip_on_zero As Boolean, ByVal add_border As Boolean) As RectangleF
        ' Local coordinates are offset either by XY (world box) or by (0,0) (local box), as chosen
        ' by rotate_flip_on_zero.
        Dim origin As New PointF(0, 0)
        If Not rotate_flip_on_zero Then origin = XY

        ' The box starts as a zero-size rectangle at the origin, and every part is merged into it
        ' with ToolCoord_IncludeRectangleF.
        Dim area As New RectangleF(origin, New SizeF(0, 0))
        Dim rect As New RectangleF(0, 0, 0, 0)

        For Each info As clsDrawInfo In DrawInfo
            For i As Integer = 0 To info.XYWHR.Count - 1
                Dim include As Boolean = False
                Dim xywhr As clsDrawInfoXYWHR = info.XYWHR(i)

                Select Case info.Primitive
                    Case Enum_DrawInfoPrimitive.Line
                        ' Width and height can be negative when the end point lies left of or
                        ' above the start point. This is allowed here because the area is
                        ' normalized after rotation and flipping.
                        rect = New RectangleF(origin.X + xywhr.X1, origin.Y + xywhr.Y1, xywhr.X2 - xywhr.X1, xywhr.Y2 - xywhr.Y1)
                        include = True
                    Case Enum_DrawInfoPrimitive.LineStrip
                        If i > 0 Then
                            ' Each strip vertex after the first contributes the box spanning its
                            ' segment from the previous vertex. Vertex 0 alone adds nothing.
                            rect = New RectangleF(origin.X + info.XYWHR(i - 1).X1, origin.Y + info.XYWHR(i - 1).Y1, xywhr.X1 - info.XYWHR(i - 1).X1, xywhr.Y1 - info.XYWHR(i - 1).Y1)
                            include = True
                        End If
                    Case Enum_DrawInfoPrimitive.LineLoop
                        If i > 0 Then
                            rect = New RectangleF(origin.X + info.XYWHR(i - 1).X1, origin.Y + info.XYWHR(i - 1).Y1, xywhr.X1 - info.XYWHR(i - 1).X1, xywhr.Y1 - info.XYWHR(i - 1).Y1)
                            include = True
                            ' On the last vertex of a loop, the ordinary segment is merged at once
                            ' and rect is replaced by the closing segment back to vertex 0, which
                            ' the include at the end of the loop body then adds.
                            If i = info.XYWHR.Count - 1 Then
                                ToolCoord_IncludeRectangleF(area, rect)
                                rect = New RectangleF(origin.X + xywhr.X1, origin.Y + xywhr.Y1, info.XYWHR(0).X1 - xywhr.X1, info.XYWHR(0).Y1 - xywhr.Y1)
                            End If
                        End If
                    Case Enum_DrawInfoPrimitive.Square, Enum_DrawInfoPrimitive.SquareRounded, Enum_DrawInfoPrimitive.Rectangle, Enum_DrawInfoPrimitive.RectangleRounded
                        rect = New RectangleF(origin.X + xywhr.X1, origin.Y + xywhr.Y1, xywhr.Width, xywhr.Height)
                        include = True
                    Case Enum_DrawInfoPrimitive.Circle
                        rect = New RectangleF(origin.X + xywhr.X1 - xywhr.RadiusX, origin.Y + xywhr.Y1 - xywhr.RadiusX, xywhr.RadiusX * 2, xywhr.RadiusX * 2)
                        include = True
                    Case Enum_DrawInfoPrimitive.Ellipse
                        rect = New RectangleF(origin.X + xywhr.X1 - xywhr.RadiusX, origin.Y + xywhr.Y1 - xywhr.RadiusY, xywhr.RadiusX * 2, xywhr.RadiusY * 2)
                        include = True
                    Case Enum_DrawInfoPrimitive.ArcOpen, Enum_DrawInfoPrimitive.ArcClosed, Enum_DrawInfoPrimitive.ArcClosedByCenter
                        ' Arc boxes grow with the sweep. Up to 90 degrees the box is one quadrant,
                        ' from the centre minus the radii, of size RadiusX by RadiusY. Up to 180
                        ' degrees it is twice as wide. Beyond that it is the full ellipse. For
                        ' example, with RadiusX = RadiusY = 5 and ArcSize 120, the box is 10 by 5.
                        If xywhr.ArcSize <= 90 Then
                            rect = New RectangleF(origin.X + xywhr.X1 - xywhr.RadiusX, origin.Y + xywhr.Y1 - xywhr.RadiusY, xywhr.RadiusX, xywhr.RadiusY)
                            include = True
                        ElseIf xywhr.ArcSize <= 180 Then
                            rect = New RectangleF(origin.X + xywhr.X1 - xywhr.RadiusX, origin.Y + xywhr.Y1 - xywhr.RadiusY, xywhr.RadiusX * 2, xywhr.RadiusY)
                            include = True
                        Else
                            rect = New RectangleF(origin.X + xywhr.X1 - xywhr.RadiusX, origin.Y + xywhr.Y1 - xywhr.RadiusY, xywhr.RadiusX * 2, xywhr.RadiusY * 2)
                            include = True
                        End If
                    Case Enum_DrawInfoPrimitive.Text
                        ' The text box comes from the rendered text size and its anchor position,
                        ' offset by the origin.
                        rect = ToolCoord_BuildTextRectangleF(New PointF(xywhr.X1, xywhr.Y1), info.GL_Text.TextSize, info.GL_Text.GL_TextPosition, origin)
                        include = True
                    Case Enum_DrawInfoPrimitive.Image
                        rect = ToolCoord_BuildImageRectangleF(New PointF(xywhr.X1, xywhr.Y1), New SizeF(xywhr.Width, xywhr.Height), info.GL_Image.GL_ImagePosition, origin)
                        include = True
                    Case Else
                        ' An unknown primitive shows a message for each such element and leaves
                        ' include False, so it adds nothing to the area.
                        MessageBox.Show("Missing primitive in GetArea()")
                End Select

                If include Then ToolCoord_IncludeRectangleF(area, rect)
            Next
        Next

        For Each node As clsDrawNode In DrawNode
            If node.GL_Text IsNot Nothing Then
                ' Node labels count towards the area at the node position plus the label offset.
                rect = ToolCoord_BuildTextRectangleF(New PointF(node.XY.X + node.GL_Text.Offset.X, node.XY.Y + node.GL_Text.Offset.Y), node.GL_Text.TextSize, node.GL_Text.GL_TextPosition, origin)
                ToolCoord_IncludeRectangleF(area, rect)
            End If
        Next

        If DrawID IsNot Nothing AndAlso DrawID.GL_Text IsNot Nothing Then
            rect = ToolCoord_BuildTextRectangleF(DrawID.XY, DrawID.GL_Text.TextSize, DrawID.GL_Text.GL_TextPosition, origin)
            ToolCoord_IncludeRectangleF(area, rect)
        End If

        ' Text objects never get the 0.5 mm border on each side. Every other object grows by 0.5
        ' mm per side, so 1 mm in width and in height.
        If add_border AndAlso Not IsText() Then
            area.X += -0.5F
            area.Y += -0.5F
            area.Width += 1
            area.Height += 1
        End If

        If rotated_flipped Then
            ' Texts and images are rotated around their first draw point, unless the object is the
            ' one the project is currently placing (Project.NewObject), which keeps the plain
            ' origin.
            If (IsText() OrElse IsImage()) AndAlso Me IsNot Project.NewObject Then origin = New PointF(origin.X + DrawInfo(0).XYWHR(0).X1, origin.Y + DrawInfo(0).XYWHR(0).Y1)
            ' Transforms are applied in a fixed order (rotation, then horizontal flip, then
            ' vertical flip), and all three use the same origin.
            If Rotation <> Enum_ObjRotation.Rotate0 Then ToolCoord_RotateRectangleF(area, origin, Rotation)
            If FlippedHorizontally Then ToolCoord_FlipHorizontallyRectangleF(area, origin)
            If FlippedVertically Then ToolCoord_FlipVerticallyRectangleF(area, origin)
        End If

        ' Normalization runs after the transforms, which can turn the box inside out, and resolves
        ' the negative extents allowed earlier.
        ToolCoord_NormalizeRectangleF(area)
        Return area
    End Function

    ''' <summary>
    ''' Serializes the object as an "Object" element. Type, XY, rotation and flip flags are stored
    ''' as attributes, followed by optional DrawID, DrawInfos, DrawNodes and FTimers children.
    ''' SetXML reads the same names back.
    ''' </summary>
    Public Function GetXML(ByVal xml_doc As XmlDocument) As XmlElement
        Dim xml_obj As XmlElement = xml_doc.CreateElement("Object")
        xml_obj.SetAttribute("Type", Me.Type.ToString())
        xml_obj.SetAttribute("XY", ToolXml_SetPointF(XY))
        xml_obj.SetAttribute("Rotation", Rotation.ToString())
        xml_obj.SetAttribute("FlippedHorizontally", FlippedHorizontally.ToString())
        xml_obj.SetAttribute("FlippedVertically", FlippedVertically.ToString())

        If DrawID IsNot Nothing Then xml_obj.AppendChild(DrawID.GetXML(xml_doc))

        ' Only objects whose geometry is drawn by the user store their primitives. Other types get
        ' their DrawInfo from SetDrawInfo when constructed, so it is not written.
        If IsShape() OrElse IsText() OrElse IsImage() OrElse IsPowerLineSchematic() OrElse IsPowerLineMounting() Then
            Dim xml_infos As XmlElement = xml_doc.CreateElement("DrawInfos")
            For Each info As clsDrawInfo In DrawInfo
                xml_infos.AppendChild(info.GetXML(xml_doc))
            Next
            xml_obj.AppendChild(xml_infos)
        End If

        ' Empty node and timer lists produce no element. SetXML treats a missing element as
        ' nothing to restore.
        If DrawNode.Count > 0 Then
            Dim xml_nodes As XmlElement = xml_doc.CreateElement("DrawNodes")
            For Each node As clsDrawNode In DrawNode
                ' Each node receives Me so that it can write data that depends on its owner.
                xml_nodes.AppendChild(node.GetXML(xml_doc, Me))
            Next
            xml_obj.AppendChild(xml_nodes)
        End If

        If FTimers.Count > 0 Then
            Dim xml_timers As XmlElement = xml_doc.CreateElement("FTimers")
            For Each timer As clsFTimer In FTimers
                xml_timers.AppendChild(timer.GetXML(xml_doc))
            Next
            xml_obj.AppendChild(xml_timers)
        End If

        Return xml_obj
    End Function

    ''' <summary>
    ''' Loads state saved by GetXML into an object already constructed for the right Type, because
    ''' the Type attribute is not read here. The order matters: attributes first, then DrawID, then
    ''' primitives, then nodes and timers.
    ''' </summary>
    Public Sub SetXML(ByVal xml_obj As XmlElement)
        XY = ToolXml_GetPointF(xml_obj.GetAttribute("XY"))
        ' Rotation is stored as the enum member name, so Enum.Parse throws on a name that
        ' Enum_ObjRotation does not contain.
        Rotation = CType([Enum].Parse(GetType(Enum_ObjRotation), xml_obj.GetAttribute("Rotation")), Enum_ObjRotation)
        FlippedHorizontally = ToolXml_GetBoolean(xml_obj.GetAttribute("FlippedHorizontally"))
        FlippedVertically = ToolXml_GetBoolean(xml_obj.GetAttribute("FlippedVertically"))

        Dim xml_id As XmlElement = DirectCast(xml_obj.SelectSingleNode("DrawID"), XmlElement)
        ' The saved DrawID values are written into the DrawID the constructor created; no new
        ' DrawID is created here.
        If xml_id IsNot Nothing Then DrawID.SetXML(xml_id)

        If IsShape() OrElse IsText() OrElse IsImage() OrElse IsPowerLineSchematic() OrElse IsPowerLineMounting() Then
            Dim xml_infos As XmlElement = DirectCast(xml_obj.SelectSingleNode("DrawInfos"), XmlElement)
            ' Saved primitives are appended to DrawInfo one by one. For user-drawn types the
            ' GetXML condition guarantees the DrawInfos element exists.
            For Each xml_info As XmlElement In xml_infos
                Dim info As New clsDrawInfo
                info.SetXML(xml_info)
                DrawInfo.Add(info)
            Next
        End If

        Dim xml_nodes As XmlElement = DirectCast(xml_obj.SelectSingleNode("DrawNodes"), XmlElement)
        If xml_nodes IsNot Nothing Then
            For Each xml_node As XmlElement In xml_nodes
                ' Power line nodes are rebuilt from their saved ID and position, since they were
                ' created while drawing.
                If IsPowerLineSchematic() OrElse IsPowerLineMounting() Then
                    Dim node As New clsDrawNode
                    node.ID = CInt(xml_node.GetAttribute("ID"))
                    node.XY = ToolXml_GetPointF(xml_node.GetAttribute("XY"))
                    DrawNode.Add(node)
                ElseIf xml_node.GetAttribute("Text") <> "{nothing}" Then
                    DrawNode_Update(CInt(xml_node.GetAttribute("ID")), xml_node.GetAttribute("Text"), ToolXml_GetBoolean(xml_node.GetAttribute("Visible")))
                End If
            Next
        End If

        Dim xml_timers As XmlElement = DirectCast(xml_obj.SelectSingleNode("FTimers"), XmlElement)
        If xml_timers IsNot Nothing Then
            For Each xml_timer As XmlElement In xml_timers
                ' Timers are matched to the constructor-made ones by ID, and a saved timer with no
                ' matching ID is ignored.
                Dim timer As clsFTimer = FTimers.FirstOrDefault(Function(t) t.ID = CDbl(xml_timer.GetAttribute("ID")))
                If timer IsNot Nothing Then timer.SetXML(xml_timer)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Click handler while drawing a new shape. Returns True only when the shape is complete. The
    ''' first click creates DrawInfo(0) with a zero-size primitive at the cursor, which
    ''' ShapeNew_UpdatePoint then stretches. For two-click shapes, the second click finishes the
    ''' shape once it is not degenerate. Strips, loops and power lines never finish here; they end
    ''' through ShapeNew_EndLineStripLoop.
    ''' </summary>
    Public Function ShapeNew_AddPoint(ByVal C_GLmm As PointF, ByVal style_color As clsStyleColor, ByVal style_shape As clsStyleShape) As Boolean
        '/*\ shapes - LINE \*\
        If Me.Type = Enum_ObjType.Shape_Line Then
            If Not ShapeNew_HavePoints() Then
                ' The line starts with both end points at the click, so a second click before any
                ' mouse movement returns False and keeps drawing.
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Line, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y, .X2 = C_GLmm.X, .Y2 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).X2 <> Me.DrawInfo(0).XYWHR(0).X1 OrElse Me.DrawInfo(0).XYWHR(0).Y2 <> Me.DrawInfo(0).XYWHR(0).Y1 Then
                Return True
            Else
                Return False
            End If
            '/*\ shapes - SHAPE STRIP \*\
        ElseIf Me.Type = Enum_ObjType.Shape_LineStrip Then
            If Not ShapeNew_HavePoints() Then
                ' Two identical vertices are created: the first is fixed and the second is the
                ' rubber-band vertex that follows the cursor.
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}, New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            Else
                ' The current rubber-band vertex is fixed in place and a new one is appended at
                ' the cursor. A click with no movement since the last one is ignored, because the
                ' last and second-to-last vertices would coincide.
                If Me.DrawInfo(0).LastXYWHR.X1 <> Me.DrawInfo(0).PreLastXYWHR.X1 OrElse Me.DrawInfo(0).LastXYWHR.Y1 <> Me.DrawInfo(0).PreLastXYWHR.Y1 Then
                    Me.DrawInfo(0).XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y})
                End If
                Return False
            End If
            '/*\ shapes - SHAPE LOOP \*\
        ElseIf Me.Type = Enum_ObjType.Shape_LineLoop Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineLoop, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}, New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            Else
                If Me.DrawInfo(0).LastXYWHR.X1 <> Me.DrawInfo(0).PreLastXYWHR.X1 OrElse Me.DrawInfo(0).LastXYWHR.Y1 <> Me.DrawInfo(0).PreLastXYWHR.Y1 Then
                    Me.DrawInfo(0).XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y})
                End If
                Return False
            End If
            '/*\ shapes - SQUARE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Square Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Square, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).Width <> 0 AndAlso Me.DrawInfo(0).XYWHR(0).Height <> 0 Then
                Call ToolCoord_NormalizeRectangleF(Me.DrawInfo(0).XYWHR(0))
                Return True
            Else
                Return False
            End If
            '/*\ shapes - SQUARE ROUNDED \*\
        ElseIf Me.Type = Enum_ObjType.Shape_SquareRounded Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.SquareRounded, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).Width <> 0 AndAlso Me.DrawInfo(0).XYWHR(0).Height <> 0 Then
                Call ToolCoord_NormalizeRectangleF(Me.DrawInfo(0).XYWHR(0))
                Return True
            Else
                Return False
            End If
            '/*\ shapes - RECTANGLE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Rectangle Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Rectangle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).Width <> 0 AndAlso Me.DrawInfo(0).XYWHR(0).Height <> 0 Then
                Call ToolCoord_NormalizeRectangleF(Me.DrawInfo(0).XYWHR(0))
                Return True
            Else
                Return False
            End If
            '/*\ shapes - RECTANGLE ROUNDED \*\
        ElseIf Me.Type = Enum_ObjType.Shape_RectangleRounded Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.RectangleRounded, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).Width <> 0 AndAlso Me.DrawInfo(0).XYWHR(0).Height <> 0 Then
                Call ToolCoord_NormalizeRectangleF(Me.DrawInfo(0).XYWHR(0))
                Return True
            Else
                Return False
            End If
            '/*\ shapes - CIRCLE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Circle Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Circle, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).RadiusX <> 0 Then
                Return True
            Else
                Return False
            End If
            '/*\ shapes - ELLIPSE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Ellipse Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.Ellipse, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Return False
            ElseIf Me.DrawInfo(0).XYWHR(0).RadiusX <> 0 AndAlso Me.DrawInfo(0).XYWHR(0).RadiusY <> 0 Then
                Return True
            Else
                Return False
            End If
        ElseIf IsPowerLineSchematic() Then
            If Not ShapeNew_HavePoints() Then
                ' Schematic power lines start like a strip and get a node at the start and one at
                ' the moving end, with IDs 1 and 2.
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}, New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Me.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(C_GLmm.X, C_GLmm.Y)})
                Me.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(C_GLmm.X, C_GLmm.Y)})
                Return False
            Else
                If Me.DrawInfo(0).LastXYWHR.X1 <> Me.DrawInfo(0).PreLastXYWHR.X1 OrElse Me.DrawInfo(0).LastXYWHR.Y1 <> Me.DrawInfo(0).PreLastXYWHR.Y1 Then
                    Me.DrawInfo(0).XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y})
                    ' Every fixed vertex of a schematic power line gains a node, with the next ID
                    ' after the last node. With the initial nodes 1 and 2, the first added vertex
                    ' gets node 3 at the new rubber-band end.
                    Me.DrawNode.Add(New clsDrawNode With {.ID = Me.DrawNode.Last.ID + 1, .XY = New PointF(C_GLmm.X, C_GLmm.Y)})
                End If
                Return False
            End If
        ElseIf IsPowerLineMounting() Then
            If Not ShapeNew_HavePoints() Then
                Me.DrawInfo.Add(New clsDrawInfo With {.State = Enum_DrawInfoState.Always, .Primitive = Enum_DrawInfoPrimitive.LineStrip, .XYWHR = New List(Of clsDrawInfoXYWHR) From {New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}, New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y}}, .StyleColor = style_color, .StyleShape = style_shape})
                Me.DrawNode.Add(New clsDrawNode With {.ID = 1, .XY = New PointF(C_GLmm.X, C_GLmm.Y)})
                Me.DrawNode.Add(New clsDrawNode With {.ID = 2, .XY = New PointF(C_GLmm.X, C_GLmm.Y)})
                Return False
            Else
                If Me.DrawInfo(0).LastXYWHR.X1 <> Me.DrawInfo(0).PreLastXYWHR.X1 OrElse Me.DrawInfo(0).LastXYWHR.Y1 <> Me.DrawInfo(0).PreLastXYWHR.Y1 Then
                    ' Mounting power lines keep only two nodes, so the end node is moved to the
                    ' new rubber-band vertex instead of adding one.
                    Me.DrawInfo(0).XYWHR.Add(New clsDrawInfoXYWHR With {.X1 = C_GLmm.X, .Y1 = C_GLmm.Y})
                    Me.DrawNode.Last.XY = New PointF(C_GLmm.X, C_GLmm.Y)
                End If
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Follows the mouse while drawing: it reshapes the part of DrawInfo(0) that is still moving.
    ''' It does nothing before the first click, when DrawInfo is empty.
    ''' </summary>
    Public Sub ShapeNew_UpdatePoint(ByVal C_GLmm As PointF)
        '/*\ shapes - LINE \*\
        If Me.Type = Enum_ObjType.Shape_Line Then
            If ShapeNew_HavePoints() Then
                Me.DrawInfo(0).XYWHR(0).X2 = C_GLmm.X
                Me.DrawInfo(0).XYWHR(0).Y2 = C_GLmm.Y
            End If
            '/*\ shapes - SHAPE STRIP \*\
        ElseIf Me.Type = Enum_ObjType.Shape_LineStrip Then
            If ShapeNew_HavePoints() Then
                Me.DrawInfo(0).LastXYWHR.X1 = C_GLmm.X
                Me.DrawInfo(0).LastXYWHR.Y1 = C_GLmm.Y
            End If
            '/*\ shapes - SHAPE LOOP \*\
        ElseIf Me.Type = Enum_ObjType.Shape_LineLoop Then
            If ShapeNew_HavePoints() Then
                Me.DrawInfo(0).LastXYWHR.X1 = C_GLmm.X
                Me.DrawInfo(0).LastXYWHR.Y1 = C_GLmm.Y
            End If
            '/*\ shapes - SQUARE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Square Then
            If ShapeNew_HavePoints() Then
                ' The axis with the larger cursor distance sets the side length, and the other
                ' axis copies that length with the sign of its own direction. For example, from
                ' the anchor (0,0) with the cursor at (5,-2), the width is 5 and the height is -5.
                If Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1) > Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1) Then
                    Me.DrawInfo(0).XYWHR(0).Width = C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1
                    Me.DrawInfo(0).XYWHR(0).Height = If(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1 >= 0, 1, -1) * Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1)
                Else
                    Me.DrawInfo(0).XYWHR(0).Width = If(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1 >= 0, 1, -1) * Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1)
                    Me.DrawInfo(0).XYWHR(0).Height = C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1
                End If
            End If
            '/*\ shapes - SQUARE ROUNDED \*\
        ElseIf Me.Type = Enum_ObjType.Shape_SquareRounded Then
            If ShapeNew_HavePoints() Then
                If Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1) > Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1) Then
                    Me.DrawInfo(0).XYWHR(0).Width = C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1
                    Me.DrawInfo(0).XYWHR(0).Height = If(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1 >= 0, 1, -1) * Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1)
                Else
                    Me.DrawInfo(0).XYWHR(0).Width = If(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1 >= 0, 1, -1) * Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1)
                    Me.DrawInfo(0).XYWHR(0).Height = C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1
                End If
            End If
            '/*\ shapes - RECTANGLE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Rectangle Then
            If ShapeNew_HavePoints() Then
                Me.DrawInfo(0).XYWHR(0).Width = C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1
                Me.DrawInfo(0).XYWHR(0).Height = C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1
            End If
            '/*\ shapes - RECTANGLE ROUNDED \*\
        ElseIf Me.Type = Enum_ObjType.Shape_RectangleRounded Then
            If ShapeNew_HavePoints() Then
                Me.DrawInfo(0).XYWHR(0).Width = C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1
                Me.DrawInfo(0).XYWHR(0).Height = C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1
            End If
            '/*\ shapes - CIRCLE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Circle Then
            If ShapeNew_HavePoints() Then
                ' The circle radius is the larger of the two axis distances. For example, a cursor
                ' offset of (3,-7) gives RadiusX 7.
                Me.DrawInfo(0).XYWHR(0).RadiusX = If(Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1) > Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1), Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1), Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1))
            End If
            '/*\ shapes - ELLIPSE \*\
        ElseIf Me.Type = Enum_ObjType.Shape_Ellipse Then
            If ShapeNew_HavePoints() Then
                Me.DrawInfo(0).XYWHR(0).RadiusX = Math.Abs(C_GLmm.X - Me.DrawInfo(0).XYWHR(0).X1)
                Me.DrawInfo(0).XYWHR(0).RadiusY = Math.Abs(C_GLmm.Y - Me.DrawInfo(0).XYWHR(0).Y1)
            End If
        ElseIf IsPowerLineSchematic() Then
            If ShapeNew_HavePoints() Then
                ' Schematic power lines stay orthogonal: the moving vertex snaps to a horizontal
                ' or vertical run from the previous vertex, along the dominant axis. For example,
                ' with the previous vertex at (10,10) and the cursor at (18,13), the vertex goes
                ' to (18,10). Equal distances choose vertical.
                If Math.Abs(C_GLmm.X - Me.DrawInfo(0).PreLastXYWHR.X1) > Math.Abs(C_GLmm.Y - Me.DrawInfo(0).PreLastXYWHR.Y1) Then
                    Me.DrawInfo(0).LastXYWHR.X1 = C_GLmm.X
                    Me.DrawInfo(0).LastXYWHR.Y1 = Me.DrawInfo(0).PreLastXYWHR.Y1
                Else
                    Me.DrawInfo(0).LastXYWHR.X1 = Me.DrawInfo(0).PreLastXYWHR.X1
                    Me.DrawInfo(0).LastXYWHR.Y1 = C_GLmm.Y
                End If
                ' The end node tracks the snapped vertex, not the raw cursor position.
                Me.DrawNode.Last.XY = New PointF(Me.DrawInfo(0).LastXYWHR.X1, Me.DrawInfo(0).LastXYWHR.Y1)
            End If
        ElseIf IsPowerLineMounting() Then
            If ShapeNew_HavePoints() Then
                ' Mounting power lines follow the cursor freely, and the end node moves with the
                ' vertex.
                Me.DrawInfo(0).LastXYWHR.X1 = C_GLmm.X
                Me.DrawInfo(0).LastXYWHR.Y1 = C_GLmm.Y
                Me.DrawNode.Last.XY = New PointF(C_GLmm.X, C_GLmm.Y)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes the last click while drawing. Two-click shapes restart by clearing DrawInfo, which
    ''' puts the next click back on the creation path. Vertex shapes drop one vertex while more than
    ''' two remain, and otherwise clear everything.
    ''' </summary>
    Public Sub ShapeNew_RemoveLastPoint()
        If Me.Type = Enum_ObjType.Shape_Line Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_LineStrip Then
            ' After the trailing vertex is removed, the previously fixed vertex becomes the
            ' rubber-band vertex and will follow the next mouse move.
            If Me.DrawInfo(0).XYWHR.Count > 2 Then
                Me.DrawInfo(0).RemoveLastXYWHR()
            Else
                Me.ShapeNew_ClearDrawInfo()
            End If
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_LineLoop Then
            If Me.DrawInfo(0).XYWHR.Count > 2 Then
                Me.DrawInfo(0).RemoveLastXYWHR()
            Else
                Me.ShapeNew_ClearDrawInfo()
            End If
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_Square Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_SquareRounded Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_Rectangle Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_RectangleRounded Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_Circle Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf Me.Type = Enum_ObjType.Shape_Ellipse Then
            Me.ShapeNew_ClearDrawInfo()
            Return
        ElseIf IsPowerLineSchematic() Then
            ' A schematic power line has one node per vertex, so its last node is removed together
            ' with the vertex.
            If Me.DrawInfo(0).XYWHR.Count > 2 Then
                Me.DrawInfo(0).RemoveLastXYWHR()
                Me.DrawNode.RemoveAt(Me.DrawNode.Count - 1)
            Else
                Me.ShapeNew_ClearDrawInfo()
                Me.ShapeNew_ClearDrawNode()
            End If
        ElseIf IsPowerLineMounting() Then
            ' A mounting power line keeps its two nodes, and the end node is moved back onto the
            ' new last vertex.
            If Me.DrawInfo(0).XYWHR.Count > 2 Then
                Me.DrawInfo(0).RemoveLastXYWHR()
                Me.DrawNode.Last.XY = New PointF(Me.DrawInfo(0).LastXYWHR.X1, Me.DrawInfo(0).LastXYWHR.Y1)
            Else
                Me.ShapeNew_ClearDrawInfo()
                Me.ShapeNew_ClearDrawNode()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Finishes a strip, loop or power line by dropping the trailing rubber-band vertex. Returns
    ''' True when enough vertices remain: at least 2 for open lines and 3 for a loop. Returns False
    ''' without ending when there are too few vertices, and always returns False for other types or
    ''' when nothing has been drawn.
    ''' </summary>
    Public Function ShapeNew_EndLineStripLoop() As Boolean
        If ShapeNew_HavePoints() Then
            If Me.Type = Enum_ObjType.Shape_LineStrip Then
                If Me.DrawInfo(0).XYWHR.Count > 2 Then
                    Me.DrawInfo(0).RemoveLastXYWHR()
                    Return True
                Else
                    Return False
                End If
            ElseIf Me.Type = Enum_ObjType.Shape_LineLoop Then
                ' A loop needs more than 3 vertices including the rubber band, so that at least 3
                ' fixed ones remain.
                If Me.DrawInfo(0).XYWHR.Count > 3 Then
                    Me.DrawInfo(0).RemoveLastXYWHR()
                    ' A last fixed vertex placed exactly on the first one is dropped as well,
                    ' because the loop closes itself. For example, 5 vertices give 4 after
                    ' dropping the rubber band, then 3 after dropping the duplicate, and the call
                    ' returns True.
                    If Me.DrawInfo(0).LastXYWHR.X1 = Me.DrawInfo(0).XYWHR.First.X1 AndAlso Me.DrawInfo(0).LastXYWHR.Y1 = Me.DrawInfo(0).XYWHR.First.Y1 Then
                        Me.DrawInfo(0).RemoveLastXYWHR()
                        If Me.DrawInfo(0).XYWHR.Count > 2 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If
            ElseIf IsPowerLineSchematic() Then
                If Me.DrawInfo(0).XYWHR.Count > 2 Then
                    Me.DrawInfo(0).RemoveLastXYWHR()
                    Me.DrawNode.RemoveAt(Me.DrawNode.Count - 1)
                    Return True
                Else
                    Return False
                End If
            ElseIf IsPowerLineMounting() Then
                If Me.DrawInfo(0).XYWHR.Count > 2 Then
                    Me.DrawInfo(0).RemoveLastXYWHR()
                    Me.DrawNode.Last.XY = New PointF(Me.DrawInfo(0).LastXYWHR.X1, Me.DrawInfo(0).LastXYWHR.Y1)
                    Return True
                Else
                    Return False
                End If
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' While drawing, the first click is what adds DrawInfo(0), so an empty DrawInfo means the
    ''' shape has not been started.
    ''' </summary>
    Public Function ShapeNew_HavePoints() As Boolean
        Return (Me.DrawInfo.Count > 0)
    End Function

    Public Sub ShapeNew_ClearDrawInfo()
        Me.DrawInfo.Clear()
    End Sub

    Public Sub ShapeNew_ClearDrawNode()
        Me.DrawNode.Clear()
    End Sub
End Class
