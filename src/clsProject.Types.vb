' Holds shared types for the project: a parameterless delegate and two enums nested in clsProject,
' plus three plain holder classes for mouse state, simulation log entries and a copied set of
' styles.
Imports System
Imports System.Xml.Serialization
Imports System.Drawing
Imports System.Windows.Forms
Imports OpenTK
Imports OpenTK.Graphics
Imports OpenTK.Graphics.OpenGL

Partial Public Class clsProject

    Public Delegate Sub SimuUpdatedEventHandler()

#Region "Visibility"

    ''' <summary>
    ''' None is 0, so a field or variable of this enum that was never assigned reads as None.
    ''' </summary>
    Public Enum Enum_ObjSimuCategory
        None = 0
        SupplySystemMFase = 1
        SupplySystemTFase = 2
        EnergyMeterMFase = 3
        EnergyMeterTFase = 4
        GroundSystem = 5
        Wiring_PowerLine = 6
        Mounting_PowerLine = 7
        ControlUser = 8
        ControlAuto = 9
        Load = 10
    End Enum

#End Region

#Region "SimuLog"

    Public Enum Enum_SimuLog_Level
        'MustCorrespondWithOrder
        [Info] = 0
        [Warning] = 1
        [Error] = 2
    End Enum

#End Region


End Class


Public Class clsMouseInfo

    Property Active As Boolean = False
    Property C_Win As New Drawing.Point(0, 0)
    Property C_GLpx As New Drawing.PointF(0, 0)
    Property C_GLmm As New Drawing.PointF(0, 0)
    Property tC_GLmm As New Drawing.PointF(0, 0)
    Property Sheet As clsSheet
    Property C_SheetMm As New Drawing.PointF(0, 0)
    Property Obj As clsObject
    ''' <summary>
    ''' The default of -1 lies outside any zero-based index range, so no shape point starts out
    ''' selected.
    ''' </summary>
    Property ShapeEdit_IndexPoint As Integer = -1

End Class

Public Class clsSimuLog_Message

    Property Time As DateTime
    Property Level As clsProject.Enum_SimuLog_Level
    Property Text As String

End Class

Public Class clsStyleSnapshot

    Public Property StyleColor As clsStyleColor
    Public Property StyleShape As clsStyleShape
    Public Property StyleText As clsStyleText

    ''' <summary>
    ''' All three arguments must be non-null because Clone is called on each, and the snapshot keeps
    ''' the cloned objects rather than the ones passed in.
    ''' </summary>
    Public Sub New(ByVal style_color As clsStyleColor,
                   ByVal style_shape As clsStyleShape,
                   ByVal style_text As clsStyleText)
        StyleColor = style_color.Clone
        StyleShape = style_shape.Clone
        StyleText = style_text.Clone
    End Sub

End Class
