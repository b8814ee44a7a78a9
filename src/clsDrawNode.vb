' Represents a numbered point on a drawing with optional label text, visibility and edit flags, a
' link number and two sets of power settings, one for the source and one for simulation. Clone
' copies every member and gives the label the cloned styles; GetXML picks what to write from the
' owning object's kind.
Imports System.Drawing
Imports System.Xml

Public Class clsDrawNode
    Public Property ID As Integer
    Public Property XY As PointF
    Public Property StyleColor As clsStyleColor
    Public Property StyleText As clsStyleText
    Public Property GL_Text As clsGLText
    Public Property Visible As Boolean = True
    Public Property Editable As Boolean = True
    Public Property Link As Integer = 0

    Public Property PowerSourceType As Enum_DrawNode_PowerType = Enum_DrawNode_PowerType.TBD
    Public Property PowerSourceValue As Single = 0
    Public Property PowerSourceGroup As Integer = 0

    Public Property PowerSimuType As Enum_DrawNode_PowerType = Enum_DrawNode_PowerType.TBD
    Public Property PowerSimuValue As Single = 0
    Public Property PowerSimuGroup As Integer = 0

    Public Function Clone() As clsDrawNode
        Dim cloned As New clsDrawNode
        cloned.ID = Me.ID
        cloned.XY = Me.XY

        cloned.StyleColor = Me.StyleColor?.Clone()
        cloned.StyleText = Me.StyleText?.Clone()
        cloned.GL_Text = Me.GL_Text?.Clone(cloned.StyleColor, cloned.StyleText)

        cloned.Visible = Me.Visible
        cloned.Editable = Me.Editable
        cloned.Link = Me.Link

        cloned.PowerSourceType = Me.PowerSourceType
        cloned.PowerSourceValue = Me.PowerSourceValue
        cloned.PowerSourceGroup = Me.PowerSourceGroup

        cloned.PowerSimuType = Me.PowerSimuType
        cloned.PowerSimuValue = Me.PowerSimuValue
        cloned.PowerSimuGroup = Me.PowerSimuGroup

        Return cloned
    End Function

    ''' <summary>
    ''' For power-line schematic or mounting objects only ID and position are written; for all
    ''' others ID, label text (with the {nothing} marker when there is no text object) and
    ''' visibility. Link, Editable and the power settings are not written here.
    ''' </summary>
    Public Function GetXML(xml_doc As XmlDocument, obj As clsObject) As XmlElement
        Dim draw_node As XmlElement = xml_doc.CreateElement("DrawNode")
        draw_node.SetAttribute("ID", Me.ID.ToString)
        If obj.IsPowerLineSchematic OrElse obj.IsPowerLineMounting Then
            draw_node.SetAttribute("XY", ToolXml_SetPointF(Me.XY))
        Else
            If Me.GL_Text Is Nothing Then
                draw_node.SetAttribute("Text", "{nothing}")
            Else
                draw_node.SetAttribute("Text", Me.GL_Text.Text.ToString)
            End If
            draw_node.SetAttribute("Visible", Me.Visible.ToString)
        End If

        Return draw_node
    End Function
End Class
