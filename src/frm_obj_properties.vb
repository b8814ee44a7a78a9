''' <summary>
''' Lets the user view and edit one clsObject's name, user function, terminal texts and visibility,
''' and timer intervals. PrjForm and obj must be set before the form is shown. On Shown,
''' Properties_Clear hides and blanks every control, then Properties_Load fills and reveals only
''' what obj uses. It removes tab_terminal or tab_timing when they do not apply, and later steps
''' decide what to save by checking whether those tabs remain. btt_set runs Properties_Check, which
''' normalizes and validates the controls, then writes them back into obj, notifies PrjForm and
''' closes the form.
''' </summary>
Public Class frm_obj_properties

#Region "Properties"

    ''' <summary>
    ''' Owning project form; btt_set calls FormTitleUpdate(True) on it after a save, so it must be
    ''' assigned before Set is clicked.
    ''' </summary>
    Private _PrjForm As frm_project
    Public Property PrjForm() As frm_project
        Get
            Return _PrjForm
        End Get
        Set(ByVal value As frm_project)
            _PrjForm = value
        End Set
    End Property

    ''' <summary>
    ''' Object being edited; Properties_Load dereferences it on Shown, so it must be assigned before
    ''' the form is displayed.
    ''' </summary>
    Private _obj As clsObject = Nothing
    Public Property obj() As clsObject
        Get
            Return _obj
        End Get
        Set(ByVal value As clsObject)
            _obj = value
        End Set
    End Property

    ''' <summary>
    ''' Number of chk_terminal_N/txt_terminal_N control pairs, numbered 1 to 12; every loop finds
    ''' them by name, and Find(...).First throws if a numbered control is absent.
    ''' </summary>
    Const Terminals As Integer = 12

#End Region

#Region "Form events"

    '-> Load all infor when the screen is shown
    Private Sub frm_obj_properties_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Clear runs first so every terminal and timer control starts hidden; Load then reveals
        ' only those the object actually uses.
        Properties_Clear()
        Properties_Load()
    End Sub

    '-> Capture KeyUp
    Private Sub frm_obj_properties_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub TxtNumber_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_timer1.KeyPress, txt_timer0.KeyPress
        ' Lets through digits, backspace (Chr(8)) and "."; a text such as "1.5" passes this filter
        ' but fails Long.TryParse in Properties_Check and becomes 0.
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> Chr(8) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

#End Region

#Region "Form cotrol events"

    '-> Above all: check ok properties
    Private Sub btt_set_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btt_set.Click
        ' Nothing reaches obj unless the check passes; the check also rewrites the textboxes, so
        ' the values saved below are the normalized ones.
        If Properties_Check() = True Then
            With obj
                .DrawID.Update(txt_general_name.Text, txt_general_function.Text)

                ' Properties_Load removes this tab when no node has GL_Text. Otherwise all 12
                ' indices are written, and hidden ones carry the empty text and False set by
                ' Properties_Clear.
                If tab.TabPages.Contains(tab_terminal) = True Then
                    For i As Integer = 1 To Terminals
                        Dim chk As CheckBox = CType(Me.Controls.Find("chk_terminal_" & i.ToString, True).First, CheckBox)
                        Dim txt As TextBox = CType(Me.Controls.Find("txt_terminal_" & i.ToString, True).First, TextBox)
                        .DrawNode_Update(i, txt.Text, chk.Checked)
                    Next
                End If

                ' These two type groups match the cases in Properties_Load and Properties_Check; a
                ' type added there but not here would be shown and validated yet never saved.
                If tab.TabPages.Contains(tab_timing) = True Then
                    Select Case obj.Type
                        ' One-timer types write only FTimers(0); Properties_Check has already
                        ' replaced the text with a parsed Long in 1..3,600,000, so CLng converts
                        ' it directly.
                        Case mdl_Object.Enum_ObjType.Wiring_CoilOnDelay, _
                            mdl_Object.Enum_ObjType.Wiring_CoilOffDelay, _
                            mdl_Object.Enum_ObjType.Wiring_CoilIntermittent, _
                             mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2, _
                            mdl_Object.Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                            '-> 1 Timer
                            .FTimers(0).Interval = CLng(txt_timer0.Text)
                        Case mdl_Object.Enum_ObjType.Wiring_CoilOnOffDelay, _
                            mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, _
                            mdl_Object.Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2, _
                            mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1

                            '-> 2 Timers
                            .FTimers(0).Interval = CLng(txt_timer0.Text)
                            ' Only two-timer types reach this line, so FTimers(1) is written just
                            ' for them.
                            .FTimers(1).Interval = CLng(txt_timer1.Text)
                    End Select
                End If
            End With

            ' Called after obj has been changed, before the dialog closes.
            PrjForm.FormTitleUpdate(True)
            Me.Close()
        End If
    End Sub

    '-> Close form
    Private Sub btt_cancel_Click(sender As Object, e As System.EventArgs) Handles btt_cancel.Click
        ' Closes without touching obj; edits exist only in the controls until Set succeeds.
        Me.Close()
    End Sub

#End Region

#Region "Form events"

    '-> Clear form
    Private Sub Properties_Clear()
        '-> General tab
        txt_general_name.Text = ""
        txt_general_function.Text = ""

        '-> Terminal tab
        For i As Integer = 1 To Terminals
            Dim chk As CheckBox = CType(Me.Controls.Find("chk_terminal_" & i.ToString, True).First, CheckBox)
            Dim txt As TextBox = CType(Me.Controls.Find("txt_terminal_" & i.ToString, True).First, TextBox)
            With chk
                ' Unchecked and hidden, so terminals the object lacks stay invisible and save as
                ' unchecked empty text.
                .Checked = False : .Visible = False
            End With

            With txt
                .Text = "" : .Visible = False
            End With
        Next

        '-> Timing tab
        lbl_timer0.Text = "Timer0" : lbl_timer0.Visible = False
        ' Timer texts reset to "0", not empty; for one-timer types txt_timer1 stays "0", parses
        ' cleanly in the check and is never range-tested.
        txt_timer0.Text = "0" : txt_timer0.Visible = False
        lbl_timer0_ms.Visible = False
        lbl_timer1.Text = "Timer1" : lbl_timer1.Visible = False
        txt_timer1.Text = "0" : txt_timer1.Visible = False
        lbl_timer1_ms.Visible = False

    End Sub

    '-> Load properties
    Private Sub Properties_Load()
        ' Fills controls from obj; whether each tab is removed here decides what btt_set and
        ' Properties_Check later process.
        With obj

            '-> General tab
            txt_general_name.Text = .DrawID.Name
            txt_general_function.Text = .DrawID.UserFunction

            '-> Terminal tab
            If .DrawNode.Count > 0 Then
                Dim terminal As Integer = 0
                ' A running count of nodes that have text decides whether the terminal tab
                ' survives. For example, three nodes with one GL_Text give terminal = 1 and the
                ' tab stays.
                For Each node In .DrawNode
                    With node
                        ' Nodes without GL_Text are skipped; for the rest, the node's ID picks the
                        ' control pair, so it must lie in 1..12 for Find(...).First to succeed.
                        If Not .GL_Text Is Nothing Then
                            Dim chk As CheckBox = CType(Me.Controls.Find("chk_terminal_" & .ID.ToString, True).First, CheckBox)
                            ' The checkbox mirrors the node's Visible flag, and btt_set writes it
                            ' back through DrawNode_Update.
                            chk.Checked = .Visible : chk.Visible = True

                            Dim txt As TextBox = CType(Me.Controls.Find("txt_terminal_" & .ID.ToString, True).First, TextBox)
                            txt.Text = .GL_Text.Text : txt.Visible = True
                            ' Non-editable nodes still show their text, but the box is disabled.
                            txt.Enabled = .Editable

                            terminal += 1
                        End If
                    End With
                Next
                ' No node had text, so the tab is dropped and btt_set skips the terminal loop.
                If terminal = 0 Then
                    tab.TabPages.Remove(tab_terminal)
                End If
            Else
                tab.TabPages.Remove(tab_terminal)
            End If

            '-> Timing tab
            Select Case obj.Type
                ' The case only changes the label wording. For example, CoilOnDelay shows
                ' FTimers(0) as "On delay", while StarDelta types show two boxes, "Star time" and
                ' "Transition delay".
                Case mdl_Object.Enum_ObjType.Wiring_CoilOnDelay, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2
                    '-> 1 Timer: On Delay
                    lbl_timer0.Text = "On delay" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                Case mdl_Object.Enum_ObjType.Wiring_CoilOffDelay, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1
                    '-> 1 Timer: Off Delay
                    lbl_timer0.Text = "Off delay" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                Case mdl_Object.Enum_ObjType.Wiring_CoilOnOffDelay
                    '-> 2 Timers
                    lbl_timer0.Text = "On delay" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                    lbl_timer1.Text = "Off delay" : lbl_timer1.Visible = True
                    txt_timer1.Text = .FTimers(1).Interval.ToString : txt_timer1.Visible = True
                    lbl_timer1_ms.Visible = True
                Case mdl_Object.Enum_ObjType.Wiring_CoilIntermittent
                    '-> 1 Timer: Intermittent
                    lbl_timer0.Text = "Interval" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1
                    '-> 1 Timer: OnOffDelay
                    lbl_timer0.Text = "On/Off delay" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2
                    '-> 2 Timers
                    lbl_timer0.Text = "On delay" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                    lbl_timer1.Text = "Off delay" : lbl_timer1.Visible = True
                    txt_timer1.Text = .FTimers(1).Interval.ToString : txt_timer1.Visible = True
                    lbl_timer1_ms.Visible = True

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1
                    '-> 1 Timer: On time
                    lbl_timer0.Text = "On time" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True

                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1
                    '-> 2 Timers: Star - delay
                    lbl_timer0.Text = "Star time" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                    lbl_timer1.Text = "Transition delay" : lbl_timer1.Visible = True
                    txt_timer1.Text = .FTimers(1).Interval.ToString : txt_timer1.Visible = True
                    lbl_timer1_ms.Visible = True
                Case mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                    '-> 1 Timer: Flasher
                    lbl_timer0.Text = "Flasher interval" : lbl_timer0.Visible = True
                    txt_timer0.Text = .FTimers(0).Interval.ToString : txt_timer0.Visible = True
                    lbl_timer0_ms.Visible = True
                ' Removing tab_timing makes Properties_Check skip timer parsing and makes btt_set
                ' skip writing FTimers.
                Case Else
                    '-> Timing is not used
                    tab.TabPages.Remove(tab_timing)
            End Select
        End With
    End Sub

    '-> Properties checkup
    Private Function Properties_Check() As Boolean
        '-> Clear all spaces
        ToolText_ClearSpaces(txt_general_name)
        ' Each edited text goes through ToolText_ClearSpaces before the empty-name test, so that
        ' test sees the processed text.
        ToolText_ClearSpaces(txt_general_function)

        ' Terminal texts are processed only while the terminal tab exists, matching the write loop
        ' in btt_set.
        If tab.TabPages.Contains(tab_terminal) = True Then
            For i As Integer = 1 To Terminals
                Dim txt As TextBox = CType(Me.Controls.Find("txt_terminal_" & i.ToString, True).First, TextBox)
                ToolText_ClearSpaces(txt)
            Next
        End If

        '-> Check numeric values
        If tab.TabPages.Contains(tab_timing) = True Then
            Dim result As Long = 0
            ' Any unparsable text becomes 0. For example, "" or "12.5" is rewritten as "0" and
            ' then fails the lower bound below. Both timers are normalized even for one-timer
            ' types.
            If Long.TryParse(txt_timer0.Text, result) = False Then result = 0
            txt_timer0.Text = result.ToString
            If Long.TryParse(txt_timer1.Text, result) = False Then result = 0
            txt_timer1.Text = result.ToString
        End If

        Dim CanContinue As Boolean = True
        Dim Msg As String = ""
        ' One hour in milliseconds: 60 * 60 * 1000 = 3,600,000.
        Dim TimeMax As Integer = 60 * 60 * 1000

        '-> General check: name cannot be null
        If txt_general_name.Text = "" Then
            ' Messages are collected with a "|" separator so every problem is reported in one box.
            Msg = Msg & "Name missing.|"
            CanContinue = False
        End If


        If tab.TabPages.Contains(tab_timing) = True Then
            Select Case obj.Type
                Case mdl_Object.Enum_ObjType.Wiring_CoilOnDelay, mdl_Object.Enum_ObjType.Wiring_CoilOffDelay, _
                    mdl_Object.Enum_ObjType.Wiring_CoilIntermittent, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnDelay1Mt2, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerOffDelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerPulseOnRelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting_DINDevTimerFlasherOff1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnDelay1Mt2, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOffDelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerPulseOnRelay1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOn1Mt1, mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerFlasherOff1Mt1
                    '-> 1 Timer
                    If CType(txt_timer0.Text, Long) <= 0 OrElse CType(txt_timer0.Text, Long) > TimeMax Then
                        ' Bounds are inclusive of 1 and TimeMax. For example, 3,600,000 passes,
                        ' while 0 or 3,600,001 fails. CType parses cleanly because the text was
                        ' normalized above.
                        Msg = Msg & "Time must be between 1 ms and 3,600,000 ms (1 hour).|"
                        CanContinue = False
                    End If

                Case mdl_Object.Enum_ObjType.Wiring_CoilOnOffDelay, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerOnOffDelay1Mt2, _
                    mdl_Object.Enum_ObjType.Mounting_DINDevTimerStarDelta1Mt1, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerOnOffDelay1Mt2, _
                    mdl_Object.Enum_ObjType.Mounting2D_DINDevTimerStarDelta1Mt1
                    '-> 2 Timers
                    If CType(txt_timer0.Text, Long) <= 0 OrElse CType(txt_timer0.Text, Long) > TimeMax _
                        OrElse CType(txt_timer1.Text, Long) <= 0 OrElse CType(txt_timer1.Text, Long) > TimeMax Then
                        ' A single message covers either timer being out of range.
                        Msg = Msg & "Time must be between 1 ms and 3,600,000 ms (1 hour).|"
                        CanContinue = False
                    End If

            End Select
        End If


        If CanContinue = False Then
            ' Every path that sets CanContinue False also appends a message, so Msg is non-empty
            ' here. The trailing "|" is cut off and the rest become line breaks, so "Name
            ' missing.|Time must...|" shows as two lines.
            Msg = Msg.Substring(0, Msg.Length - 1).Replace("|", Environment.NewLine)
            MessageBox.Show(Msg, "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' True lets btt_set write the controls into obj and close the form; False leaves the form
        ' open for correction.
        Return CanContinue
    End Function

#End Region

End Class
