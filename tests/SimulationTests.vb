Imports System.Threading
Imports T = ValleTro.mdl_Object.Enum_ObjType
Imports S = ValleTro.mdlDrawInfo.Enum_DrawInfoState

''' <summary>
''' The simulation started from the toolbar, driven by mouse clicks on the drawing, with
''' its rules, faults, start checks and log window. Objects are placed as a user places them:
''' toolbox button, then a click in the drawing raised as glc mouse events.
''' </summary>
Public Class SimulationTests

#Region "Helpers"

    ''' <summary>
    ''' Cache from each object type to the toolbox button that arms it. It is shared by every test
    ''' in the class and filled on the first Tool call from the main form's toolbox, drop-down
    ''' children included.
    ''' </summary>
    Private Shared _tools As Dictionary(Of T, ToolStripItem)

    ''' <summary>The toolbox button that arms this type, found by clicking every button once.</summary>
    Private Shared Function Tool(type As T) As ToolStripItem
        ' Each button is clicked with nothing armed, so whatever NewObject holds afterwards was
        ' armed by that button. When two buttons arm the same type, the first one met keeps the
        ' entry.
        If _tools Is Nothing Then
            _tools = New Dictionary(Of T, ToolStripItem)
            Dim project = UI.Main.GetCurrentProject.Project
            ' ToList walks the whole item tree before any click, so the recursive iterator is not
            ' still enumerating while the clicks run.
            For Each item In AllItems(UI.Main.tool_obj.Items).ToList()
                project.ClearNewObject()
                item.PerformClick()
                If project.NewObject IsNot Nothing AndAlso Not _tools.ContainsKey(project.NewObject.Type) Then _tools.Add(project.NewObject.Type, item)
            Next
            ' Leaves nothing armed, so the last button clicked here does not place an object on
            ' the next drawing click.
            project.ClearNewObject()
        End If
        ' A type that no button arms throws KeyNotFoundException here, and the calling test fails
        ' at that point.
        Return _tools(type)
    End Function

    ''' <summary>
    ''' Depth-first: each item comes before the items of its drop-down, to any depth.
    ''' </summary>
    Private Shared Iterator Function AllItems(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each item As ToolStripItem In items
            Yield item
            If TypeOf item Is ToolStripDropDownItem Then
                For Each child In AllItems(CType(item, ToolStripDropDownItem).DropDownItems)
                    Yield child
                Next
            End If
        Next
    End Function

    ''' <summary>The window point of a drawing position in millimetres.</summary>
    Private Shared Function Win(prj As frm_project, x As Single, y As Single) As Point
        ' Millimetres become pixels at 10 times the Zoom percent, measured from the centre of glc
        ' plus the pan shift, with y growing downward. Example: glc 800 by 600, no shift, Zoom
        ' 100: (10, 10) mm gives (400 + 100, 300 + 100) = (500, 400).
        Return New Point(CInt(prj.glc.Width / 2.0F + prj.ShiftGL.X + x * 10 * prj.Zoom / 100),
                         CInt(prj.glc.Height / 2.0F + prj.ShiftGL.Y + y * 10 * prj.Zoom / 100))
    End Function

    ''' <summary>
    ''' Raises a single handler, unlike Click, so a test can press without releasing and keep a push
    ''' button held.
    ''' </summary>
    Private Shared Sub Mouse(prj As frm_project, handler As String, x As Single, y As Single, Optional button As MouseButtons = MouseButtons.Left)
        Dim p = Win(prj, x, y)
        Raise(prj.glc, handler, New MouseEventArgs(button, 1, p.X, p.Y, 0))
    End Sub

    ''' <summary>
    ''' A full move, press and release at the point, as one user click.
    ''' </summary>
    Private Shared Sub Click(prj As frm_project, x As Single, y As Single)
        UI.Click(prj, Win(prj, x, y))
    End Sub

    ''' <summary>
    ''' Arms the type, then clicks, and takes the new object as the last one in Objects. A Nothing
    ''' name keeps the name the program gave the object.
    ''' </summary>
    Private Shared Function Place(prj As frm_project, type As T, x As Single, y As Single, name As String) As clsObject
        Tool(type).PerformClick()
        Click(prj, x, y)
        Dim obj = prj.Project.Objects.Last
        If name IsNot Nothing Then obj.DrawID.Name = name
        Return obj
    End Function

    ''' <summary>A power line point by point, ended with Space.</summary>
    Private Shared Sub Wire(prj As frm_project, type As T, ParamArray xy() As Single)
        Tool(type).PerformClick()
        ' Coordinates come in x, y pairs and each click adds a point to the line; an odd count
        ' throws IndexOutOfRangeException on the last pair.
        For i = 0 To xy.Length - 1 Step 2
            Click(prj, xy(i), xy(i + 1))
        Next
        ' Space on the project window ends the line, so the next click starts a new object instead
        ' of adding a point.
        Raise(prj, "OnKeyUp", New KeyEventArgs(Keys.Space))
    End Sub

    ''' <summary>Wiring supply L-N with an L bus at y 0 and an N bus at y 60, from x 0 to 100.</summary>
    Private Shared Sub Supply(prj As frm_project)
        ' Supply E1 sits above the buses, and its terminals are wired from x -2.5 (L) and 2.5 (N)
        ' at y -10.
        Place(prj, T.Wiring_SupplySystemLN, 0, -10, "E1")
        ' L drops to y 0 and runs right to x 100, forming the L bus.
        Wire(prj, T.Wiring_PowerLineL, -2.5, -10, -2.5, 0, 100, 0)
        ' N goes up to y -5, right to x 110 past the end of the L bus, down to y 60 and back to x
        ' 5. It reaches the N bus without touching the L bus at y 0.
        Wire(prj, T.Wiring_PowerLineN, 2.5, -10, 2.5, -5, 110, -5, 110, 60, 5, 60)
    End Sub

    ''' <summary>
    ''' Two-terminal objects in series at column x, from the L bus to the N bus, each named; the
    ''' objects are returned in order.
    ''' </summary>
    Private Shared Function Column(prj As frm_project, x As Single, ParamArray parts() As Object) As List(Of clsObject)
        Dim placed As New List(Of clsObject)
        ' y is where the wire to the next object's node 1 starts; it begins on the L bus.
        Dim y As Single = 0
        ' parts alternates type and name; an odd count fails on the missing name.
        For i = 0 To parts.Length - 1 Step 2
            Tool(CType(parts(i), T)).PerformClick()
            ' Arming the tool first exposes the armed object's node offsets from the click point,
            ' read before the object is placed.
            Dim top = prj.Project.NewObject.DrawNode.First(Function(n) n.ID = 1).XY
            Dim bottom = prj.Project.NewObject.DrawNode.First(Function(n) n.ID = 2).XY
            ' The click point is shifted so node 1 lands at (x, y + 5). Example: with node 1 at
            ' (0, -5) and node 2 at (0, 5), the first object is clicked at (x, 10) while y is 0.
            Dim obj = Place(prj, CType(parts(i), T), x - top.X, y + 5 - top.Y, CStr(parts(i + 1)))
            ' A 5 mm L line joins the previous point, either the bus or the last node 2, to node
            ' 1.
            Wire(prj, T.Wiring_PowerLineL, x, y, x, y + 5)
            ' The next start is node 2's y; in the example above that is 0 + 5 + 5 - (-5) = 15.
            y += 5 + bottom.Y - top.Y
            placed.Add(obj)
        Next
        ' Closes the column from the last node 2 down to the N bus at y 60.
        Wire(prj, T.Wiring_PowerLineN, x, y, x, 60)
        Return placed
    End Function

    Private Shared Sub Run(prj As frm_project)
        ' Pressed on the main form's thread through the toolbar, as a user starts a run.
        UI.Run(Sub() UI.Main.tool_project_runstart.PerformClick())
    End Sub

    Private Shared Sub [Stop](prj As frm_project)
        UI.Run(Sub() UI.Main.tool_project_runstop.PerformClick())
    End Sub

    ''' <summary>Waits for the simulation loop, polling, at most 5 s.</summary>
    Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        ' Polls from the test thread every 20 ms, while the program runs on its own thread.
        Dim sw = Stopwatch.StartNew
        Do Until condition()
            ' Checked only after a failed condition. A condition that is already true returns True
            ' with no wait, and the last check falls just past 5 s.
            If sw.ElapsedMilliseconds > 5000 Then Return False
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>True when the loop finishes two more passes within 5 s.</summary>
    Private Shared Function LoopAlive(prj As frm_project) As Boolean
        Dim passes = 0
        ' Interlocked, because the event may be raised on a thread other than the one WaitFor
        ' reads passes on.
        Dim counter As clsProject.SimuUpdatedEventHandler = Sub() Interlocked.Increment(passes)
        AddHandler prj.Project.SimuUpdated, counter
        ' Two passes are needed, so that at least one whole pass starts after the handler is
        ' attached, not just the end of a pass already running.
        Dim alive = WaitFor(Function() passes >= 2)
        RemoveHandler prj.Project.SimuUpdated, counter
        Return alive
    End Function

    Private Shared Function Logged(prj As frm_project, level As clsProject.Enum_SimuLog_Level, text As String) As Boolean
        ' Matches both level and text exactly; any number of such messages counts.
        Return prj.Project.SimuLog_Messages.Any(Function(m) m.Level = level AndAlso m.Text = text)
    End Function

#End Region

    <Fact>
    Public Sub Run_LampLightsOnlyWhileTheBreakerIsClickedOn_AndStopResets()
        Dim prj = UI.NewProject()
        ' Set inside the UI.Run lambda and read afterwards on the test thread.
        Dim breaker As clsObject = Nothing, lamp As clsObject = Nothing, rotatedLamp As clsObject = Nothing
        UI.Run(Sub()
                   Supply(prj)
                   ' Q1 then H1 in series at x 10, so H1 can only light through the breaker.
                   Dim parts = Column(prj, 10, T.Wiring_MiniatureCircuitBreaker1P, "Q1", T.Wiring_SignalingLampRed, "H1")
                   breaker = parts(0) : lamp = parts(1)
                   ' A thermal relay anywhere in the project once ended the loop on its first pass.
                   Place(prj, T.Wiring_ProtectionThermalRelay3P, 60, 30, "F1")
                   ' A switch turned clockwise: common "L" at 15,10 and contact 1 at 25,5, as drawn.
                   Tool(T.Wiring_SwitchSPDT).PerformClick()
                   ' Rotating while the tool is armed turns the next placed switch clockwise.
                   UI.Main.tool_stylerotate_cw.PerformClick()
                   Click(prj, 20, 10)
                   prj.Project.Objects.Last.DrawID.Name = "S1"
                   Wire(prj, T.Wiring_PowerLineL, 15, 0, 15, 10)
                   Wire(prj, T.Wiring_PowerLineL, 25, 5, 30, 5, 30, 20)
                   ' H2 hangs from the contact 1 line, so it lights only if the simulation finds
                   ' the rotated terminals where they are drawn.
                   rotatedLamp = Place(prj, T.Wiring_SignalingLampRed, 30, 25, "H2")
                   Wire(prj, T.Wiring_PowerLineN, 30, 30, 30, 60)
               End Sub)
        Run(prj)
        ' Running is already set when the toolbar click returns.
        Assert.True(prj.Project.Running)
        ' The loop keeps running with the thermal relay in the project.
        Assert.True(LoopAlive(prj))
        Assert.Equal(S.State0, lamp.DrawInfoState)
        ' H2 lights with no click, through the switch as it was placed.
        Assert.True(WaitFor(Function() rotatedLamp.DrawInfoState = S.State1))

        ' (10, 10) falls on Q1 between its nodes, and each click toggles it.
        UI.Run(Sub() Click(prj, 10, 10))
        ' The breaker's own state changes within the click, while the lamp follows on a later
        ' pass, hence WaitFor.
        Assert.Equal(S.State1, breaker.DrawInfoState)
        Assert.True(WaitFor(Function() lamp.DrawInfoState = S.State1))
        UI.Run(Sub() Click(prj, 10, 10))
        Assert.True(WaitFor(Function() lamp.DrawInfoState = S.State0))

        ' Switched on again, so that Stop is tested with power flowing.
        UI.Run(Sub() Click(prj, 10, 10))
        Assert.True(WaitFor(Function() lamp.DrawInfoState = S.State1))
        [Stop](prj)
        Assert.False(prj.Project.Running)
        Assert.True(UI.Run(Function() UI.Main.tool_project_runstart.Enabled AndAlso Not UI.Main.tool_project_runstop.Enabled))
        ' Stop returns the breaker and lamp to State0 rather than leaving them as they were.
        Assert.Equal(S.State0, breaker.DrawInfoState)
        Assert.Equal(S.State0, lamp.DrawInfoState)
        Assert.Equal(0, prj.Project.SimuLog_ErrorCount)
    End Sub

    <Fact>
    Public Sub Rules_CoilDrivesItsNamedContact_PushButtonHeld_OnDelayWaits_StarMotor()
        Dim prj = UI.NewProject()
        Dim push As clsObject = Nothing, contactLamp As clsObject = Nothing, timerLamp As clsObject = Nothing, offLamp As clsObject = Nothing
        UI.Run(Sub()
                   Supply(prj)
                   ' Named K1, the coil drives the contact that also bears K1.
                   push = Column(prj, 10, T.Wiring_PushButtonNO, "S1", T.Wiring_CoilStandard, "K1")(0)
                   contactLamp = Column(prj, 20, T.Wiring_AuxContactNO, "K1", T.Wiring_SignalingLampGreen, "H1")(1)
                   Dim timer = Column(prj, 30, T.Wiring_SwitchSPST, "S2", T.Wiring_CoilOnDelay, "KT1")(1)
                   ' The value 300 is matched by the 300 ms stopwatch check further on.
                   timer.FTimers(0).Interval = 300
                   timerLamp = Column(prj, 40, T.Wiring_AuxContactNOOnDelay, "KT1", T.Wiring_SignalingLampWhite, "H2")(1)
                   ' Extends the L bus from x -2.5 left to -20, for the columns at -10 and -20.
                   Wire(prj, T.Wiring_PowerLineL, -2.5, 0, -20, 0)
                   ' Extends the N bus from x 5 left to -20 in the same way.
                   Wire(prj, T.Wiring_PowerLineN, 5, 60, -20, 60)
                   Column(prj, -10, T.Wiring_SwitchSPST, "S4", T.Wiring_CoilOffDelay, "KT2")(1).FTimers(0).Interval = 200
                   offLamp = Column(prj, -20, T.Wiring_AuxContactNOOffDelay, "KT2", T.Wiring_SignalingLampBlue, "H3")(1)
               End Sub)
        Run(prj)

        ' The push button holds while the left button is down and lets go on release.
        UI.Run(Sub()
                   ' Hovers first with no button, as UI.Click does, so the press lands on the
                   ' object under the point.
                   Mouse(prj, "OnMouseMove", 10, 10, MouseButtons.None)
                   ' Press only, with no release, so the push button stays held.
                   Mouse(prj, "OnMouseDown", 10, 10)
               End Sub)
        Assert.True(WaitFor(Function() contactLamp.DrawInfoState = S.State1))
        Assert.Equal(S.State1, push.DrawInfoState)
        ' The release lets the button go at once; the contact lamp follows on a later pass.
        UI.Run(Sub() Mouse(prj, "OnMouseUp", 10, 10))
        Assert.Equal(S.State0, push.DrawInfoState)
        Assert.True(WaitFor(Function() contactLamp.DrawInfoState = S.State0))

        ' Started before the click, so the measured time covers the whole delay.
        Dim sw = Stopwatch.StartNew
        UI.Run(Sub() Click(prj, 30, 10))
        Assert.True(WaitFor(Function() timerLamp.DrawInfoState = S.State1))
        Assert.True(sw.ElapsedMilliseconds >= 300, "the on-delay contact closed after " & sw.ElapsedMilliseconds & " ms")

        ' Power back during the off delay, held past it, then off again: the whole delay runs anew.
        UI.Run(Sub() Click(prj, -10, 10))
        Assert.True(WaitFor(Function() offLamp.DrawInfoState = S.State1))
        ' S4 off starts the 200 ms off delay.
        UI.Run(Sub() Click(prj, -10, 10))
        Thread.Sleep(100)
        ' Power comes back after 100 ms, within the delay.
        UI.Run(Sub() Click(prj, -10, 10))
        ' Held for 600 ms, well past the 200 ms delay.
        Thread.Sleep(600)
        ' Off again; the delay is timed from here.
        UI.Run(Sub() Click(prj, -10, 10))
        Thread.Sleep(100)
        ' This check comes 100 ms after the last release, under 200 ms, so H3 must still be lit.
        ' Had the first release's timing carried on, about 800 ms would have passed and H3 would
        ' be dark.
        Assert.Equal(S.State1, offLamp.DrawInfoState)
        Assert.True(WaitFor(Function() offLamp.DrawInfoState = S.State0))
        [Stop](prj)

        ' A six-terminal motor fed on 1-3 runs once a contact ties 4-6 together (star).
        prj = UI.NewProject()
        Dim motor As clsObject = Nothing
        UI.Run(Sub()
                   Place(prj, T.Wiring_SupplySystemLLL, 0, 0, "E2")
                   motor = Place(prj, T.Wiring_ActuatorMAT6T, 0, 20, "M1")
                   Place(prj, T.Wiring_PowerContact3P, 0, 45, "KM")
                   ' One line per phase at x -5, 0 and 5. Each runs from the supply to the motor's
                   ' top terminals (y 0 to 10) and from the motor's lower terminals to the contact
                   ' (y 30 to 40).
                   For Each x In {-5.0F, 0.0F, 5.0F}
                       Wire(prj, T.Wiring_PowerLineL, x, 0, x, 10)
                       Wire(prj, T.Wiring_PowerLineL, x, 30, x, 40)
                   Next
                   ' Joins the three contact outputs at y 50; with KM closed this ties 4-6 into a
                   ' star point.
                   Wire(prj, T.Wiring_PowerLineL, -5, 50, 5, 50)
                   ' A separate single-phase control circuit, whose coil shares the name KM with
                   ' the power contact.
                   Place(prj, T.Wiring_SupplySystemLN, 50, 0, "E3")
                   Place(prj, T.Wiring_SwitchSPST, 47.5, 10, "S3")
                   Place(prj, T.Wiring_CoilStandard, 47.5, 25, "KM")
                   Wire(prj, T.Wiring_PowerLineL, 47.5, 0, 47.5, 5)
                   Wire(prj, T.Wiring_PowerLineL, 47.5, 15, 47.5, 20)
                   ' Leads from the coil bottom around the side, back to E3's N terminal at x
                   ' 52.5.
                   Wire(prj, T.Wiring_PowerLineN, 47.5, 30, 47.5, 35, 52.5, 35, 52.5, 0)
               End Sub)
        Run(prj)
        Assert.True(LoopAlive(prj))
        Assert.Equal(S.State0, motor.DrawInfoState)
        ' S3 closes, the KM coil energizes and the contact closes the star.
        UI.Run(Sub() Click(prj, 47.5, 10))
        Assert.True(WaitFor(Function() motor.DrawInfoState = S.State1))
        [Stop](prj)
    End Sub

    <Fact>
    Public Sub Faults_ShortCircuitAndSetResetReported_LoopKeepsRunning()
        Dim prj = UI.NewProject()
        Dim latchLamp As clsObject = Nothing
        UI.Run(Sub()
                   Supply(prj)
                   ' S1 alone between the L bus and the N bus, so closing it shorts L to N.
                   Column(prj, 10, T.Wiring_SwitchSPST, "S1")
                   ' Latched coil: set input 1 through S2, reset input 2 through S3, common 3 to N.
                   Place(prj, T.Wiring_SwitchSPST, 20, 10, "S2")
                   Place(prj, T.Wiring_SwitchSPST, 30, 10, "S3")
                   Place(prj, T.Wiring_CoilLatchedMagnetic1, 25, 40, "KL1")
                   Wire(prj, T.Wiring_PowerLineL, 20, 0, 20, 5)
                   Wire(prj, T.Wiring_PowerLineL, 30, 0, 30, 5)
                   Wire(prj, T.Wiring_PowerLineL, 20, 15, 20, 30, 23.5, 30, 23.5, 35)
                   Wire(prj, T.Wiring_PowerLineL, 30, 15, 30, 30, 26.5, 30, 26.5, 35)
                   Wire(prj, T.Wiring_PowerLineN, 25, 45, 25, 60)
                   latchLamp = Column(prj, 50, T.Wiring_AuxContactNO, "KL1", T.Wiring_SignalingLampRed, "H1")(1)
               End Sub)
        Run(prj)

        ' S2 feeds set input 1, which latches KL1 and closes its contact.
        UI.Run(Sub() Click(prj, 20, 10))
        Assert.True(WaitFor(Function() latchLamp.DrawInfoState = S.State1))
        UI.Run(Sub() Click(prj, 20, 10))
        ' Passes run after the release before the lamp is checked, so the check is not early.
        Assert.True(LoopAlive(prj))
        Assert.Equal(S.State1, latchLamp.DrawInfoState)
        ' S2 back on, then S3 as well, so set and reset are energized together.
        UI.Run(Sub() Click(prj, 20, 10))
        UI.Run(Sub() Click(prj, 30, 10))
        Assert.True(WaitFor(Function() Logged(prj, clsProject.Enum_SimuLog_Level.Error, "Component 'KL1' has coils energized simultaneously.")))

        ' Closing S1 puts L straight onto N, and the short is reported on S1.
        UI.Run(Sub() Click(prj, 10, 10))
        Assert.True(WaitFor(Function() Logged(prj, clsProject.Enum_SimuLog_Level.Error, "Short circuit detected on 'S1'.")))
        [Stop](prj)

        ' A wire straight from L to N: the short is reported and the loop goes on.
        prj = UI.NewProject()
        UI.Run(Sub()
                   Supply(prj)
                   Wire(prj, T.Wiring_PowerLineL, 20, 0, 20, 60)
               End Sub)
        Run(prj)
        ' With no switch in the path, the short is reported on the supply E1.
        Assert.True(WaitFor(Function() Logged(prj, clsProject.Enum_SimuLog_Level.Error, "Short circuit detected on 'E1'.")))
        ' The loop's log messages reach the toolbar's count.
        Assert.True(WaitFor(Function() UI.Run(Function() UI.Main.tool_project_runlog.Text).EndsWith($"E:{prj.Project.SimuLog_ErrorCount})")))
        ' The fault does not end the loop.
        Assert.True(LoopAlive(prj))
        [Stop](prj)
    End Sub

    <Fact>
    Public Sub StartChecks_WarnOrRefuse_LogWindowFilters()
        Dim prj = UI.NewProject()
        UI.Run(Sub()
                   Supply(prj)
                   ' No coil is named K5, which gives a warning, but the run goes ahead.
                   Column(prj, 10, T.Wiring_AuxContactNO, "K5", T.Wiring_SignalingLampRed, "H1")
                   ' Outgoing names are unique per terminal count, so a 1T and a 5T may share one.
                   Place(prj, T.Wiring_PowerLineOutgoing1T, 60, 30, "X")
                   Place(prj, T.Wiring_PowerLineOutgoing5T, 80, 30, "X")
               End Sub)
        Run(prj)
        Assert.True(prj.Project.Running)
        ' These messages are present as soon as the run starts.
        Assert.True(Logged(prj, clsProject.Enum_SimuLog_Level.Warning, "Auxiliary contact 'K5' has no controlling coil."))
        Assert.True(Logged(prj, clsProject.Enum_SimuLog_Level.Info, "Simulation may not work as expected."))

        UI.Run(Sub()
                   ' Opens the log window; Single requires exactly one such window.
                   UI.Main.tool_project_runlog.PerformClick()
                   Dim log = Application.OpenForms.OfType(Of frm_project_simulog).Single
                   ' Three lines: two Info, one Warning and no Error, matching the counts in the
                   ' button text.
                   Assert.Equal(3, log.lst_log.Items.Count)
                   Assert.Equal("Simulation Log (I:2 - W:1 - E:0)", UI.Main.tool_project_runlog.Text)
                   log.chk_info.Checked = False
                   ' The second column holds the level; with info hidden only the warning remains.
                   Assert.Equal({"Warning"}, log.lst_log.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
                   log.chk_warning.Checked = False
                   ' With info and warning hidden and no errors, the list is empty.
                   Assert.Equal(0, log.lst_log.Items.Count)
                   log.chk_info.Checked = True
                   log.chk_warning.Checked = True
                   Assert.Equal(3, log.lst_log.Items.Count)
                   log.Close()
               End Sub)
        ' Opening and closing the log does not stop the run.
        Assert.True(prj.Project.Running)
        [Stop](prj)

        ' One contact named after two coils: the duplicate name is an error and the run is refused.
        prj = UI.NewProject()
        UI.Run(Sub()
                   Supply(prj)
                   Column(prj, 10, T.Wiring_CoilStandard, "K1")
                   ' A standard coil and an on-delay coil are both named K1.
                   Column(prj, 20, T.Wiring_CoilOnDelay, "K1")
                   Column(prj, 30, T.Wiring_AuxContactNO, "K1", T.Wiring_SignalingLampRed, "H1")
               End Sub)
        Run(prj)
        ' The start checks found an error, so the run is refused and the start button stays
        ' enabled.
        Assert.False(prj.Project.Running)
        Assert.True(UI.Run(Function() UI.Main.tool_project_runstart.Enabled AndAlso Not UI.Main.tool_project_runstop.Enabled))
        Assert.True(Logged(prj, clsProject.Enum_SimuLog_Level.Error, "'K1' name is defined more than once for the same object."))
        Assert.True(Logged(prj, clsProject.Enum_SimuLog_Level.Warning, "Auxiliary contact 'K1' has more than one controlling coil."))
        Assert.True(Logged(prj, clsProject.Enum_SimuLog_Level.Info, "Simulation aborted."))
    End Sub

    ''' <summary>
    ''' The node IDs the simulation reads for each Mounting2D type (by-in/by-out cases, checks,
    ''' coils, loads, supplies, cross-references): every listed type has nodes 1 to n.
    ''' </summary>
    Private Shared ReadOnly Mounting2DNodeIDs As New Dictionary(Of Integer, T()) From {
        {1, {T.Mounting2D_GroundingEarthArtificial, T.Mounting2D_GroundingEarthNatural, T.Mounting2D_GroundingEarthTerminal5, T.Mounting2D_GroundingEarthTerminal10}},
        {2, {T.Mounting2D_DINDevAccessNeutralLink, T.Mounting2D_DINDevFUSELBSD1M1P, T.Mounting2D_DINDevMCB1M1P, T.Mounting2D_PanelDevLampBlue, T.Mounting2D_PanelDevLampGreen, T.Mounting2D_PanelDevLampRed, T.Mounting2D_PanelDevLampWhite, T.Mounting2D_PanelDevLampYellow, T.Mounting2D_PanelDevPushEmergency, T.Mounting2D_WallDevLightBulb, T.Mounting2D_WallDevPushButton, T.Mounting2D_WallDevSPST}},
        {3, {T.Mounting2D_FieldDevSwitchLimitSPDT, T.Mounting2D_WallDevRelay1P2St1, T.Mounting2D_WallDevSPDT, T.Mounting2D_WallDevSocket1016A_L, T.Mounting2D_WallDevSocketSchuko_F}},
        {4, {T.Mounting2D_DINDevFUSELBSD1M1PN, T.Mounting2D_DINDevFUSELBSD2M2P, T.Mounting2D_DINDevIndContactorAux1NO1NC, T.Mounting2D_DINDevIndContactorAux2NC, T.Mounting2D_DINDevIndContactorAux2NO, T.Mounting2D_DINDevMCB1M1PN, T.Mounting2D_DINDevMCB1M2P, T.Mounting2D_DINDevMCB2M1PN, T.Mounting2D_DINDevMCB2M2P, T.Mounting2D_DINDevRCCB1M2P, T.Mounting2D_DINDevRCCB2M2P, T.Mounting2D_DINDevTrafoMonoACAC4M, T.Mounting2D_EnergyMetLN,
             T.Mounting2D_PanelDevPushButtonBlack, T.Mounting2D_PanelDevPushButtonBlue, T.Mounting2D_PanelDevPushButtonGreen, T.Mounting2D_PanelDevPushButtonGrey, T.Mounting2D_PanelDevPushButtonRed, T.Mounting2D_PanelDevPushButtonWhite, T.Mounting2D_PanelDevPushButtonYellow, T.Mounting2D_WallDevDPDT, T.Mounting2D_WallDevDPST, T.Mounting2D_WallDevPushButtonInterlocked, T.Mounting2D_WallDevRelay1P2St2, T.Mounting2D_WallDevRelay2P4St1}},
        {5, {T.Mounting2D_CrossRefInc5T, T.Mounting2D_CrossRefOut5T, T.Mounting2D_DINDevTimerFlasherOff1Mt1, T.Mounting2D_DINDevTimerFlasherOn1Mt1, T.Mounting2D_DINDevTimerOffDelay1Mt1, T.Mounting2D_DINDevTimerOnDelay1Mt1, T.Mounting2D_DINDevTimerOnDelay1Mt2, T.Mounting2D_DINDevTimerOnOffDelay1Mt1, T.Mounting2D_DINDevTimerOnOffDelay1Mt2, T.Mounting2D_DINDevTimerPulseOnRelay1Mt1, T.Mounting2D_DINDevTimerStarDelta1Mt1}},
        {6, {T.Mounting2D_DINDevFUSELBSD3M3P, T.Mounting2D_DINDevMCB3M3P, T.Mounting2D_WallDevRelay2P4St2}},
        {7, {T.Mounting2D_ActuatorMAT6T, T.Mounting2D_DINDevIndContactor3PTH1NO1NC}},
        {8, {T.Mounting2D_DINDevFUSELBSD3M3PN, T.Mounting2D_DINDevFUSELBSD4M4P, T.Mounting2D_DINDevMCB2M3PN, T.Mounting2D_DINDevMCB2M4P, T.Mounting2D_DINDevMCB3M3PN, T.Mounting2D_DINDevMCB3M4P, T.Mounting2D_DINDevMCB4M3PN, T.Mounting2D_DINDevMCB4M4P, T.Mounting2D_DINDevRCCB4M4P, T.Mounting2D_DINDevRelayPlug2Change, T.Mounting2D_EnergyMetLLLN}},
        {12, {T.Mounting2D_DINDevIndContactor3P1NO1NC}},
        {14, {T.Mounting2D_DINDevRelayPlug4Change}}}

    <Fact>
    Public Sub Mounting2D_EveryPlacedTypeHasTheNodeIDsTheSimulationReads()
        Dim prj = UI.NewProject()
        Dim missing As New List(Of String)
        UI.Run(Sub()
                   Dim x As Single = 0
                   For Each entry In Mounting2DNodeIDs
                       For Each type In entry.Value
                           ' Each type is placed 100 mm to the right of the last one, at y 0.
                           Dim obj = Place(prj, type, x, 0, Nothing)
                           x += 100
                           Dim ids = obj.DrawNode.Select(Function(n) n.ID).ToList()
                           ' Also fails when Place picked up an object of another type. Every ID
                           ' from 1 to the key must be present, and extra IDs are allowed; for
                           ' example, key 3 needs IDs 1, 2 and 3.
                           If obj.Type <> type OrElse Enumerable.Range(1, entry.Key).Any(Function(id) Not ids.Contains(id)) Then
                               ' Failures are collected with the IDs found, so one run lists them
                               ' all.
                               missing.Add(type.ToString & ": " & String.Join(",", ids))
                           End If
                       Next
                   Next
               End Sub)
        ' A type with no toolbox button throws in Tool instead of being listed here.
        Assert.Empty(missing)
    End Sub

    <Fact>
    Public Sub Mounting2D_IncomingLineFeedsBreakerAndLamp_AndSocketsInChain()
        Dim prj = UI.NewProject()
        Dim breaker As clsObject = Nothing, lamp As clsObject = Nothing, plate As clsObject = Nothing
        UI.Run(Sub()
                   ' Wiring side: the supply feeds the outgoing cross-reference X1 (L1, N and PE).
                   Place(prj, T.Wiring_SupplySystemLLLNPE, 0, 0, "E1")
                   ' Outgoing X1, whose L, N and PE terminals are met at (30, 15), (30, 22.5) and
                   ' (30, 25).
                   Place(prj, T.Wiring_PowerLineOutgoing5T, 30, 20, "X1")
                   Wire(prj, T.Wiring_PowerLineL, -10, 0, -10, 15, 30, 15)
                   Wire(prj, T.Wiring_PowerLineN, 5, 0, 5, 22.5, 30, 22.5)
                   Wire(prj, T.Wiring_PowerLinePE, 10, 0, 10, 25, 30, 25)
                   ' Mounting2D side: incoming X1, breaker and lamp joined by Mounting2D lines.
                   Place(prj, T.Mounting2D_CrossRefInc5T, 100, 0, "X1")
                   breaker = Place(prj, T.Mounting2D_DINDevMCB1M1P, 120, 30, "Q1")
                   lamp = Place(prj, T.Mounting2D_PanelDevLampRed, 120, 70, "H1")
                   ' L runs from the incoming point at (103, -6) to the breaker's top terminal.
                   Wire(prj, T.Mounting2D_PowerLineBrown, 103, -6, 120, -6, 120, 9.5)
                   Wire(prj, T.Mounting2D_PowerLineBrown, 120, 50.5, 120, 61)
                   ' N runs from (103, 3) around to the lamp's other terminal.
                   Wire(prj, T.Mounting2D_PowerLineBlue, 103, 3, 110, 3, 110, 85, 120, 85, 120, 79)
                   ' Two sockets in chain: the second is fed from the second node of each terminal
                   ' (L 1, N 2, PE 3) of the first, and its front plate shows it powered.
                   Place(prj, T.Mounting2D_WallDevSocket1016A_L, 150, 30, "XS1")
                   Place(prj, T.Mounting2D_WallDevSocket1016A_L, 180, 30, "XS2")
                   ' The front plate shares the spot and the name XS2 with the second socket.
                   plate = Place(prj, T.Mounting2D_WallDevFrontSocket1016A_L, 180, 30, "XS2")
                   ' L, N and PE reach XS1 straight from the incoming point, not through Q1.
                   Wire(prj, T.Mounting2D_PowerLineBrown, 103, -6, 146, -6, 146, 20)
                   Wire(prj, T.Mounting2D_PowerLineBlue, 103, 3, 140, 3, 140, 45, 152, 45, 152, 40)
                   Wire(prj, T.Mounting2D_PowerLineGreen, 103, 6, 130, 6, 130, 30, 152, 30)
                   ' Links the second L node of XS1, at x 148, on to the L terminal of XS2.
                   Wire(prj, T.Mounting2D_PowerLineBrown, 148, 20, 148, 15, 176, 15, 176, 20)
                   Wire(prj, T.Mounting2D_PowerLineBlue, 154, 40, 154, 47, 182, 47, 182, 40)
                   Wire(prj, T.Mounting2D_PowerLineGreen, 154, 30, 182, 30)
               End Sub)
        Run(prj)
        Assert.True(LoopAlive(prj))
        Assert.Equal(S.State0, lamp.DrawInfoState)
        ' A click at the breaker's placement point switches it on.
        UI.Run(Sub() Click(prj, 120, 30))
        Assert.Equal(S.State1, breaker.DrawInfoState)
        Assert.True(WaitFor(Function() lamp.DrawInfoState = S.State1))
        ' XS2 is fed through XS1, and its plate shows State1.
        Assert.Equal(S.State1, plate.DrawInfoState)
        Assert.Equal(0, prj.Project.SimuLog_ErrorCount)
        [Stop](prj)
    End Sub

End Class
