Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the program once, through its own Main, on a thread of its own, and runs test code on
''' that thread. Modal dialogs and message boxes are answered by polling the open forms.
''' </summary>
Public Module UI

    Public ReadOnly Errors As New List(Of Exception)
    Private _main As frm_main

    Public ReadOnly Property Main As frm_main
        Get
            If _main Is Nothing Then Start()
            Return _main
        End Get
    End Property

    Private Sub Start()
        Dim about = Answer(Function(f) TypeOf f Is frm_main_info_about, Sub(f) f.Close())
        Dim t As New Thread(Sub() ValleTro.My.MyApplication.Main(New String() {}))
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Assert.True(about.Wait(60000), "the About box never opened")
        _main = FindForm(Function(f) TypeOf f Is frm_main)
        _main.Invoke(Sub() AddHandler ValleTro.My.MyProject.Application.UnhandledException,
                         Sub(s, e)
                             Errors.Add(e.Exception)
                             e.ExitApplication = False
                         End Sub)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() _main.Invoke(Sub() Application.ExitThread())
    End Sub

    ''' <summary>
    ''' Under Mono a form's handle shows a moment before the form knows its thread; until then
    ''' Invoke would run on the waiting thread, so such a form is not found yet. A dialog is found
    ''' once it shows, so an answer is neither lost before its modal loop starts nor given to one
    ''' that is closing.
    ''' </summary>
    Private Function FindForm(match As Func(Of Form, Boolean)) As Form
        For i = 1 To 1200
            Dim found = Application.OpenForms.Cast(Of Form).ToList().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso f.InvokeRequired AndAlso f.Visible AndAlso match(f))
            If found IsNot Nothing Then Return found
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("no such form opened")
    End Function

    ''' <summary>Waits in the background for a form that matches, then runs the action on it.</summary>
    Public Function Answer(match As Func(Of Form, Boolean), action As Action(Of Form)) As Task
        Return Task.Run(Sub()
                            Dim f = FindForm(match)
                            f.Invoke(Sub() action(f))
                        End Sub)
    End Function

    ''' <summary>Answers the next message box with the given result.</summary>
    Public Function AnswerMessageBox(result As DialogResult) As Task
        Return Answer(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.DialogResult = result)
    End Function

    ''' <summary>Calls a control's protected event method, as the window system does.</summary>
    Public Sub Raise(target As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Moves to a window point of the drawing, then presses and releases the button there, through glc's own mouse handlers.</summary>
    Public Sub Click(prj As frm_project, p As Point, Optional button As MouseButtons = MouseButtons.Left)
        Raise(prj.glc, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, p.X, p.Y, 0))
        Raise(prj.glc, "OnMouseDown", New MouseEventArgs(button, 1, p.X, p.Y, 0))
        Raise(prj.glc, "OnMouseUp", New MouseEventArgs(button, 1, p.X, p.Y, 0))
    End Sub

    Public Sub Run(action As Action)
        Main.Invoke(action)
    End Sub

    Public Function Run(Of T)(func As Func(Of T)) As T
        Return DirectCast(Main.Invoke(func), T)
    End Function

    ''' <summary>File &gt; New through its dialog, with the format button given; returns the new window.</summary>
    Public Function NewProject(Optional format As String = "opt_a4landtop") As frm_project
        Dim dialog = Answer(Function(f) TypeOf f Is frm_main_project_new,
                            Sub(f)
                                CType(f.Controls.Find(format, True)(0), RadioButton).Checked = True
                                CType(f, frm_main_project_new).btt_set.PerformClick()
                            End Sub)
        Run(Sub() Main.mnu_file_project_new.PerformClick())
        dialog.Wait()
        Return Run(Function() CType(Main.ActiveMdiChild, frm_project))
    End Function

End Module
