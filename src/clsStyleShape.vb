' Describes how a shape's border is drawn: a width from none to five pixels and a line pattern.
' Its presets overwrite both values and return this instance for chaining. Each enum has a pair of
' dictionaries that map values to display strings and back. Those strings are what pick lists show
' and what the XML attributes store, so SetXML reads through the same setters that take a user's
' choice. Unknown strings fall back to 1 px and Solid.
Imports System.Xml


Public Class clsStyleShape

    ''' <summary>
    ''' Each member's ordinal equals its width in pixels, with None as 0, and GetBorderSize relies
    ''' on this; inserting or reordering members changes the drawn width.
    ''' </summary>
    Public Enum Enum_StyleShape_BorderSize
        None
        Px1
        Px2
        Px3
        Px4
        Px5
    End Enum

    Public Enum Enum_StyleShape_BorderStyle
        Solid
        Dotted
        Dashed
        Mixed
    End Enum

    ''' <summary>
    ''' This table and BorderSizeValues must hold the same pairs in opposite directions. A
    ''' description missing here makes Item throw in GetXML, and one missing from the reverse table
    ''' makes a saved value load as 1 px.
    ''' </summary>
    Private Shared ReadOnly BorderSizeDescriptions As New Dictionary(Of Enum_StyleShape_BorderSize, String) From {
        {Enum_StyleShape_BorderSize.None, "None"},
        {Enum_StyleShape_BorderSize.Px1, "1 px"},
        {Enum_StyleShape_BorderSize.Px2, "2 px"},
        {Enum_StyleShape_BorderSize.Px3, "3 px"},
        {Enum_StyleShape_BorderSize.Px4, "4 px"},
        {Enum_StyleShape_BorderSize.Px5, "5 px"}
    }

    Private Shared ReadOnly BorderSizeValues As New Dictionary(Of String, Enum_StyleShape_BorderSize) From {
        {"None", Enum_StyleShape_BorderSize.None},
        {"1 px", Enum_StyleShape_BorderSize.Px1},
        {"2 px", Enum_StyleShape_BorderSize.Px2},
        {"3 px", Enum_StyleShape_BorderSize.Px3},
        {"4 px", Enum_StyleShape_BorderSize.Px4},
        {"5 px", Enum_StyleShape_BorderSize.Px5}
    }

    Private Shared ReadOnly BorderStyleDescriptions As New Dictionary(Of Enum_StyleShape_BorderStyle, String) From {
        {Enum_StyleShape_BorderStyle.Solid, "Solid"},
        {Enum_StyleShape_BorderStyle.Dotted, "Dotted"},
        {Enum_StyleShape_BorderStyle.Dashed, "Dashed"},
        {Enum_StyleShape_BorderStyle.Mixed, "Mixed"}
    }

    Private Shared ReadOnly BorderStyleValues As New Dictionary(Of String, Enum_StyleShape_BorderStyle) From {
        {"Solid", Enum_StyleShape_BorderStyle.Solid},
        {"Dotted", Enum_StyleShape_BorderStyle.Dotted},
        {"Dashed", Enum_StyleShape_BorderStyle.Dashed},
        {"Mixed", Enum_StyleShape_BorderStyle.Mixed}
    }

    Public Property BorderSize As Enum_StyleShape_BorderSize = Enum_StyleShape_BorderSize.Px1
    Public Property BorderStyle As Enum_StyleShape_BorderStyle = Enum_StyleShape_BorderStyle.Solid

    Public Sub New()
    End Sub

    Public Sub New(ByVal border_size As Enum_StyleShape_BorderSize, ByVal border_style As Enum_StyleShape_BorderStyle)
        Me.BorderSize = border_size
        Me.BorderStyle = border_style
    End Sub

    Public Function WithSheetStyle() As clsStyleShape
        BorderSize = Enum_StyleShape_BorderSize.Px1
        BorderStyle = Enum_StyleShape_BorderStyle.Solid
        Return Me
    End Function

    Public Function WithSelectedStyle() As clsStyleShape
        BorderSize = Enum_StyleShape_BorderSize.Px1
        BorderStyle = Enum_StyleShape_BorderStyle.Dashed
        Return Me
    End Function

    Public Function WithSelectionStyle() As clsStyleShape
        BorderSize = Enum_StyleShape_BorderSize.Px1
        BorderStyle = Enum_StyleShape_BorderStyle.Solid
        Return Me
    End Function

    Public Function WithoutBorder() As clsStyleShape
        BorderSize = Enum_StyleShape_BorderSize.None
        BorderStyle = Enum_StyleShape_BorderStyle.Solid
        Return Me
    End Function

    ''' <summary>
    ''' Returns a new instance with both values copied, so presets applied to the copy leave this
    ''' one unchanged.
    ''' </summary>
    Public Function Clone() As clsStyleShape
        Return New clsStyleShape With {
            .BorderSize = Me.BorderSize,
            .BorderStyle = Me.BorderStyle
        }
    End Function

    Public Shared Function GetBorderSizeDescriptions() As List(Of String)
        Return BorderSizeDescriptions.Values.ToList()
    End Function

    Public Function GetBorderSizeCurrentDescription() As String
        Return BorderSizeDescriptions.Item(BorderSize)
    End Function

    Public Shared Function GetBorderSizeDefaultDescription() As String
        Return BorderSizeDescriptions.Item(Enum_StyleShape_BorderSize.Px1)
    End Function

    ''' <summary>
    ''' Converts by ordinal: for example, Px3 gives 3 and None gives 0.
    ''' </summary>
    Public Function GetBorderSize() As Integer
        Return CInt(BorderSize)
    End Function

    Public Sub SetBorderSize(ByVal border_size As String)
        Dim value As Enum_StyleShape_BorderSize = Enum_StyleShape_BorderSize.Px1
        ' On a miss, TryGetValue sets value to the enum default None. The explicit reset is what
        ' makes an unknown string such as "6 px" become 1 px instead of no border.
        If Not BorderSizeValues.TryGetValue(border_size, value) Then value = Enum_StyleShape_BorderSize.Px1
        BorderSize = value
    End Sub

    Public Shared Function GetBorderStyleDescriptions() As List(Of String)
        Return BorderStyleDescriptions.Values.ToList()
    End Function

    Public Function GetBorderStyleCurrentDescription() As String
        Return BorderStyleDescriptions.Item(BorderStyle)
    End Function

    Public Shared Function GetBorderStyleDefaultDescription() As String
        Return BorderStyleDescriptions.Item(Enum_StyleShape_BorderStyle.Solid)
    End Function

    Public Sub SetBorderStyle(ByVal border_style As String)
        Dim value As Enum_StyleShape_BorderStyle = Enum_StyleShape_BorderStyle.Solid
        ' No reset is needed here, because on a miss TryGetValue sets value to the enum default,
        ' Solid, which is the intended fallback.
        BorderStyleValues.TryGetValue(border_style, value)
        BorderStyle = value
    End Sub

    Public Function GetXML(ByVal doc As XmlDocument, ByVal name As String) As XmlElement
        Dim ele = doc.CreateElement(name)
        ' Stores the display strings instead of enum names, because those are the strings
        ' SetBorderSize and SetBorderStyle accept.
        ele.SetAttribute("BorderSize", BorderSizeDescriptions.Item(BorderSize))
        ele.SetAttribute("BorderStyle", BorderStyleDescriptions.Item(BorderStyle))
        Return ele
    End Function

    Public Sub SetXML(ByVal xml As XmlElement)
        ' Reading through the setters means a missing or unrecognised attribute gives 1 px and
        ' Solid instead of throwing.
        SetBorderSize(xml.GetAttribute("BorderSize"))
        SetBorderStyle(xml.GetAttribute("BorderStyle"))
    End Sub

End Class
