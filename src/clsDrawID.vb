' Holds a named drawing label whose shown text is built from Name, UserFunction and ProgFunction,
' and keeps its GL text texture in step with those fields. Update and SetXML both change the two
' user-facing fields, rebuild the label text and reload the texture from the stored styles. Only
' Name and UserFunction go to XML, so ProgFunction, styles and GL_Text must already be set before
' SetXML runs.
Imports System.Drawing
Imports System.Xml

Public Class clsDrawID
    Public Property XY As New PointF(0, 0)
    Public Property Name As String = ""
    Public Property UserFunction As String = ""
    Public Property ProgFunction As String = ""
    Public Property StyleColor As clsStyleColor
    Public Property StyleText As clsStyleText
    Public Property GL_Text As clsGLText

    Public Property HasProperties As Boolean = False

    Public Function Clone() As clsDrawID
        Dim cloned As New clsDrawID
        cloned.XY = Me.XY
        cloned.Name = Me.Name
        cloned.UserFunction = Me.UserFunction
        cloned.ProgFunction = Me.ProgFunction

        cloned.StyleColor = Me.StyleColor?.Clone()
        cloned.StyleText = Me.StyleText?.Clone()
        ' The text copy is handed the cloned style objects rather than the originals, so the
        ' clone's text is tied to its own styles.
        cloned.GL_Text = Me.GL_Text?.Clone(cloned.StyleColor, cloned.StyleText)

        cloned.HasProperties = Me.HasProperties
        Return cloned
    End Function

    Public Sub Update(name As String, user_function As String)
        Me.Name = name
        Me.UserFunction = user_function
        ' GL_Text must be set before calling; the text is rebuilt before the reload so the new
        ' texture shows the new values.
        Me.GL_Text.Text = ToolText_BuildDrawID(Me.Name, Me.UserFunction, Me.ProgFunction)
        Me.GL_Text.ReLoadTexture(Me.StyleColor, Me.StyleText)
    End Sub

    Public Function GetXML(xml_doc As XmlDocument) As XmlElement
        Dim xml_draw_id As XmlElement = xml_doc.CreateElement("DrawID")

        xml_draw_id.SetAttribute("Name", Me.Name.ToString)
        xml_draw_id.SetAttribute("UserFunction", Me.UserFunction.ToString)

        Return xml_draw_id
    End Function

    Public Sub SetXML(xml_draw_id As XmlElement)
        Me.Name = xml_draw_id.GetAttribute("Name")
        Me.UserFunction = xml_draw_id.GetAttribute("UserFunction")

        Me.GL_Text.Text = ToolText_BuildDrawID(Me.Name, Me.UserFunction, Me.ProgFunction)
        Me.GL_Text.ReLoadTexture(Me.StyleColor, Me.StyleText)
    End Sub
End Class
