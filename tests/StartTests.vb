''' <summary>
''' Checks start-up: the toolbox has buttons, and a new project has one sheet and repaints without
''' unhandled exceptions.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_OpensMainWindowWithToolbox_AndNewProjectPaints()
        Dim buttons = UI.Run(Function() UI.Main.tool_obj.Items.Count)
        Assert.True(buttons > 0)
        Dim prj = UI.NewProject()
        Assert.Equal(1, UI.Run(Function() prj.Project.Sheets.Count))
        UI.Run(Sub() prj.glc.Refresh())
        Assert.Empty(UI.Errors)
    End Sub

End Class
