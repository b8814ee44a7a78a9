' Holds a border and fill colour pair for drawing. Its preset methods overwrite both colours on
' this instance and return it for chaining. It also writes the pair to, and reads it from, two
' attributes of an XML element. Because presets change the instance in place, a caller starting
' from a shared instance must call Clone first, or every holder of that instance sees the change.
' GetXML and SetXML use the same attribute names, so SetXML can read an element that GetXML wrote.
Imports System.Xml


Public Class clsStyleColor

    ''' <summary>
    ''' The defaults give a black border on a white fill when the parameterless constructor is used.
    ''' </summary>
    Public Property BorderColor As Color = Color.Black
    Public Property FillColor As Color = Color.White

    Public Sub New()
    End Sub

    Public Sub New(ByVal border_color As Color, ByVal fill_color As Color)
        Me.BorderColor = border_color
        Me.FillColor = fill_color
    End Sub

    Public Function WithSheetStyle() As clsStyleColor
        BorderColor = Color.DarkGreen
        FillColor = Color.DarkGreen
        Return Me
    End Function

    Public Function WithBlackTransparent() As clsStyleColor
        BorderColor = Color.Black
        FillColor = Color.Transparent
        Return Me
    End Function

    Public Function WithBlack() As clsStyleColor
        BorderColor = Color.Black
        FillColor = Color.Black
        Return Me
    End Function

    Public Function WithWhiteTransparent() As clsStyleColor
        BorderColor = Color.White
        FillColor = Color.Transparent
        Return Me
    End Function

    Public Function WithWhite() As clsStyleColor
        BorderColor = Color.White
        FillColor = Color.White
        Return Me
    End Function

    ''' <summary>
    ''' This sets the same pair as WithBlack, so either preset can be changed without affecting the
    ''' other.
    ''' </summary>
    Public Function WithDrawNodeLinkedStyle() As clsStyleColor
        BorderColor = Color.Black
        FillColor = Color.Black
        Return Me
    End Function

    Public Function WithDrawNodeNotLinkedStyle() As clsStyleColor
        BorderColor = CCRed
        FillColor = CCRed
        Return Me
    End Function


    ''' <summary>
    ''' Only the border depends on the object type, and the fill always ends transparent. Wiring and
    ''' mounting types share RGB values: for example, Wiring_PowerLineN and Mounting_PowerLineBlue
    ''' both give 26, 103, 231. Any type not listed gets a black border.
    ''' </summary>
    Public Function WithObjTypeStyle(ByVal type As Enum_ObjType) As clsStyleColor
        Select Case type

            Case Enum_ObjType.Wiring_PowerLineL
                BorderColor = Color.FromArgb(255, 128, 64, 64)

            Case Enum_ObjType.Wiring_PowerLineN
                BorderColor = Color.FromArgb(255, 26, 103, 231)

            Case Enum_ObjType.Wiring_PowerLinePE
                BorderColor = Color.FromArgb(255, 85, 154, 10)

            Case Enum_ObjType.Mounting_PowerLineBlack, Enum_ObjType.Mounting2D_PowerLineBlack
                BorderColor = Color.Black

            Case Enum_ObjType.Mounting_PowerLineBrown, Enum_ObjType.Mounting2D_PowerLineBrown
                BorderColor = Color.FromArgb(255, 128, 64, 64)

            Case Enum_ObjType.Mounting_PowerLineGrey, Enum_ObjType.Mounting2D_PowerLineGrey
                BorderColor = Color.FromArgb(255, 123, 123, 123)

            Case Enum_ObjType.Mounting_PowerLineBlue, Enum_ObjType.Mounting2D_PowerLineBlue
                BorderColor = Color.FromArgb(255, 26, 103, 231)

            Case Enum_ObjType.Mounting_PowerLineGreen, Enum_ObjType.Mounting2D_PowerLineGreen
                BorderColor = Color.FromArgb(255, 85, 154, 10)

            Case Enum_ObjType.Mounting_PowerLineRed, Enum_ObjType.Mounting2D_PowerLineRed
                BorderColor = Color.Crimson

            Case Enum_ObjType.Mounting_PowerLineOrange, Enum_ObjType.Mounting2D_PowerLineOrange
                BorderColor = Color.DarkOrange

            Case Else
                BorderColor = Color.Black
        End Select
        FillColor = Color.Transparent
        Return Me
    End Function

    Public Function WithSelectedStyle() As clsStyleColor
        BorderColor = Color.Crimson
        FillColor = Color.Transparent
        Return Me
    End Function

    Public Function WithSelectionStyle() As clsStyleColor
        BorderColor = Color.RoyalBlue
        ' FromArgb takes alpha first, so an alpha of 31 out of 255 leaves this fill mostly
        ' see-through over whatever lies beneath it.
        FillColor = System.Drawing.Color.FromArgb(31, 30, 144, 255)
        Return Me
    End Function

    Public Function Clone() As clsStyleColor
        Return New clsStyleColor With {
            .BorderColor = Me.BorderColor,
            .FillColor = Me.FillColor
        }
    End Function

    Public Function GetXML(ByVal doc As XmlDocument, ByVal name As String) As XmlElement
        ' CreateElement only creates the node; the caller must append the returned element to
        ' place it in the document.
        Dim ele = doc.CreateElement(name)
        ele.SetAttribute("BorderColor", ToolXml_SetColor(BorderColor))
        ele.SetAttribute("FillColor", ToolXml_SetColor(FillColor))
        Return ele
    End Function

    Public Sub SetXML(ByVal xml As XmlElement)
        ' Both properties are always overwritten from the attributes; ToolXml_GetColor decides
        ' what an absent or malformed value becomes.
        BorderColor = ToolXml_GetColor(xml.GetAttribute("BorderColor"))
        FillColor = ToolXml_GetColor(xml.GetAttribute("FillColor"))
    End Sub

End Class
