' Toolbox click handlers for the 2D mounting items on the main form. Each handler answers the
' Click of one toolbox control and passes one fixed Enum_ObjType value to SetNewObject, which
' handles everything after that. The handlers keep no state and ignore sender and e, so a handler
' differs from the others only in its control and its enum value. A Handles clause works only if
' the named control is a WithEvents field of frm_main, so renaming a control means renaming it in
' that clause too.
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Drawing.Printing
Imports OpenTK
Imports OpenTK.Graphics.OpenGL


Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In the timer handlers the variant suffix of the control carries over to the enum value: _t1
    ''' becomes ...Mt1. A new timer variant therefore needs three things: a toolbox control, an enum
    ''' value, and a handler that pairs the two.
    ''' </summary>
    Private Sub tool_obj2d_mounting_dinraild_timer_1moffdelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1moffdelay_t1.Click  'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1)
    End Sub
    Private Sub tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1monoffdelay_t1.Click  'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1)
    End Sub
    ''' <summary>
    ''' This is the only handler in the file that selects a second variant (_t2 maps to ...Mt2). A
    ''' copied handler that kept the Mt1 value would still compile, but it would place the first
    ''' on/off-delay timer.
    ''' </summary>
    Private Sub tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1monoffdelay_t2.Click  'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2)
    End Sub
    Private Sub tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1mpulseonrelay_t1.Click  'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1)
    End Sub
    Private Sub tool_obj2d_mounting_dinraild_timer_1mstardelta_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1mstardelta_t1.Click   'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1)
    End Sub
    Private Sub tool_obj2d_mounting_dinraild_timer_1mflasheron_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1mflasheron_t1.Click  'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1)
    End Sub
    Private Sub tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_timer_1mflasheroff_t1.Click  'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1)
    End Sub
    ''' <summary>
    ''' The transformer handler follows the same pattern: the click places one fixed object type,
    ''' and the sender is not consulted.
    ''' </summary>
    Private Sub tool_obj2d_mounting_dinraild_trafomono_acac_4m_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_trafomono_acac_4m.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M)
    End Sub

    ''' <summary>
    ''' The three access rail handlers map their numbers one to one: rail1 maps to AccessRail1,
    ''' rail2 to AccessRail2 and rail3 to AccessRail3.
    ''' </summary>
    Private Sub tool_obj2d_mounting_dinraild_access_rail1_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_access_rail1.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevAccessRail1)
    End Sub

    Private Sub tool_obj2d_mounting_dinraild_access_rail2_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_access_rail2.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevAccessRail2)
    End Sub

    Private Sub tool_obj2d_mounting_dinraild_access_rail3_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_access_rail3.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevAccessRail3)
    End Sub

    ''' <summary>
    ''' The neutral link shares the access prefix with the rails, but it has its own enum value
    ''' rather than a number.
    ''' </summary>
    Private Sub tool_obj2d_mounting_dinraild_access_neutrallink_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_dinraild_access_neutrallink.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_DINDevAccessNeutralLink)
    End Sub

    ''' <summary>
    ''' In the push-button handlers, a control named pushb plus a colour maps to PanelDevPushButton
    ''' plus the same colour. For example, pushbred maps to PanelDevPushButtonRed.
    ''' </summary>
    Private Sub tool_obj2d_mounting_paneld_pushbred_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbred.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonRed)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_pushbyellow_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbyellow.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonYellow)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_pushbgreen_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbgreen.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonGreen)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_pushbblue_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbblue.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonBlue)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_pushbwhite_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbwhite.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonWhite)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_pushbgrey_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbgrey.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonGrey)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_pushbblack_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbblack.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushButtonBlack)
    End Sub

    ''' <summary>
    ''' The emergency button breaks the colour pattern. Its enum value is PanelDevPushEmergency,
    ''' with no "Button", so a search-and-replace built on that pattern would miss this handler.
    ''' </summary>
    Private Sub tool_obj2d_mounting_paneld_pushbemergency_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_pushbemergency.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevPushEmergency)
    End Sub

    ''' <summary>
    ''' The lamp handlers follow the colour pattern too: lamp plus a colour maps to PanelDevLamp
    ''' plus the same colour.
    ''' </summary>
    Private Sub tool_obj2d_mounting_paneld_lampred_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_lampred.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevLampRed)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_lampyellow_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_lampyellow.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevLampYellow)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_lampgreen_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_lampgreen.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevLampGreen)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_lampblue_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_lampblue.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevLampBlue)
    End Sub

    Private Sub tool_obj2d_mounting_paneld_lampwhite_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_paneld_lampwhite.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_PanelDevLampWhite)
    End Sub

    ''' <summary>
    ''' The one field-device handler maps switchlimitspdt to FieldDevSwitchLimitSPDT, keeping the
    ''' name as it stands.
    ''' </summary>
    Private Sub tool_obj2d_mounting_fieldd_switchlimitspdt_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_fieldd_switchlimitspdt.Click 'DEVICE: 
        SetNewObject(Enum_ObjType.Mounting2D_FieldDevSwitchLimitSPDT)
    End Sub

    ''' <summary>
    ''' The actuator handlers use the actuators_ prefix on the control and the Actuator prefix on
    ''' the enum value.
    ''' </summary>
    Private Sub tool_obj2d_mounting_actuators_mat6t_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_actuators_mat6t.Click 'ACTUATOR:
        SetNewObject(Enum_ObjType.Mounting2D_ActuatorMAT6T)
    End Sub

    ''' <summary>
    ''' The control name ends in matj, but the enum value is ActuatorMATTerminalLink. Here the
    ''' pairing cannot be read from the control name, so a change to either name has to keep this
    ''' handler in step.
    ''' </summary>
    Private Sub tool_obj2d_mounting_actuators_matj_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_actuators_matj.Click 'ACTUATOR: TERMINAL BLOCK
        SetNewObject(Enum_ObjType.Mounting2D_ActuatorMATTerminalLink)
    End Sub
    ''' <summary>
    ''' The accessory handler sits outside the dinraild, paneld and fieldd groups. The control name
    ''' accwireconn carries straight over to AccWireConn.
    ''' </summary>
    Private Sub tool_obj2d_mounting_accwireconn_Click(sender As Object, e As EventArgs) Handles tool_obj2d_mounting_accwireconn.Click 'ACCESSORY: WIRE TERMINAL
        SetNewObject(Enum_ObjType.Mounting2D_AccWireConn)
    End Sub


End Class
