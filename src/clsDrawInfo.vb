' Stores one drawing primitive: its state, kind, a list of geometry steps, three style objects and
' optional text and image, and writes them to and reads them from XML. clsDrawInfo owns the XYWHR
' list, whose tail is read and trimmed by the Last, PreLast and Remove helpers. Each
' clsDrawInfoXYWHR carries one set of coordinates, sizes, radii, arc values and an opacity kept
' between 0.1 and 1. GetXML writes styles and geometry as child elements and text and image as
' attributes; SetXML rebuilds the styles first so the text can be created from them.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Xml

Public Class clsDrawInfo
    'State & Primitive
    Public Property State As Enum_DrawInfoState
    Public Property Primitive As Enum_DrawInfoPrimitive

    'XYWHR values
    Public Property XYWHR As List(Of clsDrawInfoXYWHR)

    'StyleColor
    Public Property StyleColor As New clsStyleColor

    'StyleShape
    Public Property StyleShape As New clsStyleShape

    'StyleText
    Public Property StyleText As New clsStyleText

    'Text
    Public Property GL_Text As clsGLText

    'Image
    Public Property GL_Image As clsGLImage

    Public Function Clone() As clsDrawInfo
        Dim cloned As New clsDrawInfo()
        cloned.State = Me.State
        cloned.Primitive = Me.Primitive

        ' XYWHR-Liste klonen
        cloned.XYWHR = Me.XYWHR.[Select](Function(x) x.Clone()).ToList()

        ' Style-Objekte klonen
        cloned.StyleColor = Me.StyleColor.Clone()
        cloned.StyleShape = Me.StyleShape.Clone()
        cloned.StyleText = Me.StyleText.Clone()
        ' Text is bound to the cloned style objects so the copy renders from its own styles.
        cloned.GL_Text = Me.GL_Text?.Clone(cloned.StyleColor, cloned.StyleText)
        cloned.GL_Image = Me.GL_Image?.Clone()

        Return cloned
    End Function

    Public Function LastXYWHR() As clsDrawInfoXYWHR
        Return Me.XYWHR.Last
    End Function

    ''' <summary>
    ''' Needs at least two entries; with five entries it returns index 3, the one before the last.
    ''' </summary>
    Public Function PreLastXYWHR() As clsDrawInfoXYWHR
        Return Me.XYWHR.Item(Me.XYWHR.Count - 2)
    End Function

    Public Sub RemoveLastXYWHR()
        RemoveLastsXYWHR(1)
    End Sub

    ''' <summary>
    ''' Drops the final count entries: with five entries and count 2, RemoveRange(3, 2) removes
    ''' indices 3 and 4; a count above the list size throws.
    ''' </summary>
    Public Sub RemoveLastsXYWHR(count As Integer)
        Me.XYWHR.RemoveRange(Me.XYWHR.Count - count, count)
    End Sub

    Public Function GetXML(xml_doc As XmlDocument) As XmlElement
        Dim xml_draw_info As XmlElement = xml_doc.CreateElement("DrawInfo")

        xml_draw_info.SetAttribute("State", Me.State.ToString)
        xml_draw_info.SetAttribute("Primitive", Me.Primitive.ToString)

        xml_draw_info.AppendChild(Me.StyleColor.GetXML(xml_doc, "StyleColor"))
        xml_draw_info.AppendChild(Me.StyleShape.GetXML(xml_doc, "StyleShape"))
        xml_draw_info.AppendChild(Me.StyleText.GetXML(xml_doc, "StyleText"))

        ' The {nothing} marker lets SetXML tell a missing text object apart from one whose text is
        ' empty.
        If Me.GL_Text Is Nothing Then
            xml_draw_info.SetAttribute("Text", "{nothing}")
        Else
            xml_draw_info.SetAttribute("Text", Me.GL_Text.Text.ToString)
        End If
        ' The image is stored inline as Base64-encoded PNG; an empty attribute means no image.
        xml_draw_info.SetAttribute("Image", If(Me.GL_Image Is Nothing, "", ToolImage_ImageToBase64(Me.GL_Image.Img, ImageFormat.Png)))

        Dim xml_geos As XmlElement = xml_doc.CreateElement("XYWHRs")
        For Each xy_wh_r As clsDrawInfoXYWHR In Me.XYWHR
            xml_geos.AppendChild(xy_wh_r.GetXML(xml_doc))
        Next
        xml_draw_info.AppendChild(xml_geos)

        Return xml_draw_info
    End Function

    Public Sub SetXML(xml_draw_info As XmlElement)
        ' Enum names written by GetXML are parsed back by name; an unknown or missing name makes
        ' Enum.Parse throw.
        Me.State = [Enum].Parse(GetType(Enum_DrawInfoState), xml_draw_info.GetAttribute("State"))
        Me.Primitive = [Enum].Parse(GetType(Enum_DrawInfoPrimitive), xml_draw_info.GetAttribute("Primitive"))

        ' Styles are replaced with fresh instances before the text is built, because the text
        ' object below is created from these new styles.
        Me.StyleColor = New clsStyleColor()
        Me.StyleColor.SetXML(xml_draw_info.SelectSingleNode("StyleColor"))

        Me.StyleShape = New clsStyleShape()
        Me.StyleShape.SetXML(xml_draw_info.SelectSingleNode("StyleShape"))

        Me.StyleText = New clsStyleText()
        Me.StyleText.SetXML(xml_draw_info.SelectSingleNode("StyleText"))

        ' A missing Text attribute reads as an empty string, which is not the marker, so it yields
        ' a text object with empty text.
        If xml_draw_info.GetAttribute("Text") <> "{nothing}" Then
            Me.GL_Text = New clsGLText(xml_draw_info.GetAttribute("Text"), Me.StyleColor, Me.StyleText, clsGLText.Enum_GL_TextPosition.Center_Middle)
        End If

        If xml_draw_info.GetAttribute("Image") <> "" Then
            Me.GL_Image = New clsGLImage(ToolImage_Base64ToImage(xml_draw_info.GetAttribute("Image")), clsGLImage.Enum_GL_ImagePosition.Left_Top)
        End If

        ' The geometry list is replaced only when the XYWHRs element exists; each child element
        ' becomes one entry in document order.
        Dim xml_geos As XmlElement = xml_draw_info.SelectSingleNode("XYWHRs")
        If xml_geos IsNot Nothing Then
            Me.XYWHR = New List(Of clsDrawInfoXYWHR)
            For Each xml_xywhr As XmlElement In xml_geos
                Dim xy_wh_r As New clsDrawInfoXYWHR()
                xy_wh_r.SetXML(xml_xywhr)
                Me.XYWHR.Add(xy_wh_r)
            Next
        End If
    End Sub
End Class

Public Class clsDrawInfoXYWHR
    Public Property X1 As Single
    Public Property Y1 As Single
    Public Property X2 As Single
    Public Property Y2 As Single
    Public Property Width As Single
    Public Property Height As Single
    Public Property RadiusX As Single
    Public Property RadiusY As Single
    Public Property ArcStart As Single
    Public Property ArcSize As Single
    Public Property Opacity As Single

    Public Function Clone() As clsDrawInfoXYWHR
        Return New clsDrawInfoXYWHR With {
            .X1 = Me.X1,
            .Y1 = Me.Y1,
            .X2 = Me.X2,
            .Y2 = Me.Y2,
            .Width = Me.Width,
            .Height = Me.Height,
            .RadiusX = Me.RadiusX,
            .RadiusY = Me.RadiusY,
            .ArcStart = Me.ArcStart,
            .ArcSize = Me.ArcSize,
            .Opacity = Me.Opacity
        }
    End Function

    ''' <summary>
    ''' Steps up by 0.1 and caps at 1: 0.95 becomes 1.05 and is clamped to 1.
    ''' </summary>
    Public Sub IncreaseOpacity()
        Me.Opacity += 0.1F
        If Me.Opacity > 1 Then Me.Opacity = 1
    End Sub

    ''' <summary>
    ''' Steps down by 0.1 but never below 0.1, so a shape never becomes fully transparent: 0.15
    ''' becomes 0.05 and is raised to 0.1.
    ''' </summary>
    Public Sub DecreaseOpacity()
        Me.Opacity -= 0.1F
        If Me.Opacity < 0.1F Then Me.Opacity = 0.1F
    End Sub

    ''' <summary>
    ''' Numbers are written with the current culture, matching the culture-based conversion in
    ''' SetXML.
    ''' </summary>
    Public Function GetXML(doc As XmlDocument) As XmlElement
        Dim xml_xy_wh_r As XmlElement = doc.CreateElement("XYWHR")

        xml_xy_wh_r.SetAttribute("X1", Me.X1.ToString)
        xml_xy_wh_r.SetAttribute("Y1", Me.Y1.ToString)
        xml_xy_wh_r.SetAttribute("X2", Me.X2.ToString)
        xml_xy_wh_r.SetAttribute("Y2", Me.Y2.ToString)
        xml_xy_wh_r.SetAttribute("Width", Me.Width.ToString)
        xml_xy_wh_r.SetAttribute("Height", Me.Height.ToString)
        xml_xy_wh_r.SetAttribute("RadiusX", Me.RadiusX.ToString)
        xml_xy_wh_r.SetAttribute("RadiusY", Me.RadiusY.ToString)
        xml_xy_wh_r.SetAttribute("ArcStart", Me.ArcStart.ToString)
        xml_xy_wh_r.SetAttribute("ArcSize", Me.ArcSize.ToString)
        xml_xy_wh_r.SetAttribute("Opacity", Me.Opacity.ToString)

        Return xml_xy_wh_r
    End Function

    Public Sub SetXML(xml_xy_wh_r As XmlElement)
        ' String attributes are converted to Single implicitly, so a missing or non-numeric value
        ' makes the conversion throw.
        Me.X1 = xml_xy_wh_r.GetAttribute("X1")
        Me.Y1 = xml_xy_wh_r.GetAttribute("Y1")
        Me.X2 = xml_xy_wh_r.GetAttribute("X2")
        Me.Y2 = xml_xy_wh_r.GetAttribute("Y2")
        Me.Width = xml_xy_wh_r.GetAttribute("Width")
        Me.Height = xml_xy_wh_r.GetAttribute("Height")
        Me.RadiusX = xml_xy_wh_r.GetAttribute("RadiusX")
        Me.RadiusY = xml_xy_wh_r.GetAttribute("RadiusY")
        Me.ArcStart = xml_xy_wh_r.GetAttribute("ArcStart")
        Me.ArcSize = xml_xy_wh_r.GetAttribute("ArcSize")

        ' Opacity alone is parsed tolerantly: an absent or unreadable value gives full opacity 1,
        ' and a readable one is clamped into 0.1 to 1, so 1.7 becomes 1 and 0 becomes 0.1.
        If Not Single.TryParse(xml_xy_wh_r.GetAttribute("Opacity"), Me.Opacity) Then
            Me.Opacity = 1.0F
        Else
            Me.Opacity = Math.Max(0.1F, Math.Min(1.0F, Me.Opacity))
        End If
    End Sub
End Class
