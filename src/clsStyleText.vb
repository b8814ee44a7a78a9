' Describes text formatting for drawn labels: font family, size, bold, italic, underline and
' horizontal alignment. Each named preset sets all six properties and returns this instance for
' chaining. Font name and size pass through paired dictionaries between enum values and display
' strings. Those strings fill pick lists, feed the setters and are what GetXML writes, so SetXML
' reads them back through the same setters. Alignment is stored by enum name and the flags by
' Boolean.ToString, and any unknown name, size or alignment falls back to Arial, 12 and Left.
Imports System.Xml


Public Class clsStyleText

    ''' <summary>
    ''' Some members differ from their display strings (ArialNarrow is "Arial Narrow"), so stored
    ''' and displayed values must come from FontNameDescriptions, not from ToString.
    ''' </summary>
    Public Enum Enum_StyleText_FontName
        Arial
        ArialNarrow
        CourierNew
    End Enum

    Public Enum Enum_StyleText_AlignmentH
        Left
        Center
        Right
    End Enum

    ''' <summary>
    ''' Ordinals are list positions, not point sizes: Pt12 is 3 and Pt80 is 14. The size in points
    ''' must therefore be read from FontSizeDescriptions, not by converting the enum to a number.
    ''' </summary>
    Public Enum Enum_StyleText_FontSize
        Pt6
        Pt8
        Pt10
        Pt12
        Pt14
        Pt16
        Pt18
        Pt20
        Pt24
        Pt28
        Pt32
        Pt36
        Pt40
        Pt60
        Pt80
    End Enum

    ''' <summary>
    ''' This table and FontNameValues must stay inverse to each other. A name missing here makes
    ''' Item throw in GetXML and in the getters, and one missing from the reverse table loads as
    ''' Arial.
    ''' </summary>
    Private Shared ReadOnly FontNameDescriptions As New Dictionary(Of Enum_StyleText_FontName, String) From {
        {Enum_StyleText_FontName.Arial, "Arial"},
        {Enum_StyleText_FontName.ArialNarrow, "Arial Narrow"},
        {Enum_StyleText_FontName.CourierNew, "Courier New"}
    }

    Private Shared ReadOnly FontNameValues As New Dictionary(Of String, Enum_StyleText_FontName) From {
        {"Arial", Enum_StyleText_FontName.Arial},
        {"Arial Narrow", Enum_StyleText_FontName.ArialNarrow},
        {"Courier New", Enum_StyleText_FontName.CourierNew}
    }

    Private Shared ReadOnly FontSizeDescriptions As New Dictionary(Of Enum_StyleText_FontSize, String) From {
        {Enum_StyleText_FontSize.Pt6, "6"},
        {Enum_StyleText_FontSize.Pt8, "8"},
        {Enum_StyleText_FontSize.Pt10, "10"},
        {Enum_StyleText_FontSize.Pt12, "12"},
        {Enum_StyleText_FontSize.Pt14, "14"},
        {Enum_StyleText_FontSize.Pt16, "16"},
        {Enum_StyleText_FontSize.Pt18, "18"},
        {Enum_StyleText_FontSize.Pt20, "20"},
        {Enum_StyleText_FontSize.Pt24, "24"},
        {Enum_StyleText_FontSize.Pt28, "28"},
        {Enum_StyleText_FontSize.Pt32, "32"},
        {Enum_StyleText_FontSize.Pt36, "36"},
        {Enum_StyleText_FontSize.Pt40, "40"},
        {Enum_StyleText_FontSize.Pt60, "60"},
        {Enum_StyleText_FontSize.Pt80, "80"}
    }

    ''' <summary>
    ''' The keys are the bare numbers that GetXML writes, with no unit. Any other string, such as
    ''' "11" or "12pt", is not found, and SetFontSize turns it into 12.
    ''' </summary>
    Private Shared ReadOnly FontSizeValues As New Dictionary(Of String, Enum_StyleText_FontSize) From {
        {"6", Enum_StyleText_FontSize.Pt6},
        {"8", Enum_StyleText_FontSize.Pt8},
        {"10", Enum_StyleText_FontSize.Pt10},
        {"12", Enum_StyleText_FontSize.Pt12},
        {"14", Enum_StyleText_FontSize.Pt14},
        {"16", Enum_StyleText_FontSize.Pt16},
        {"18", Enum_StyleText_FontSize.Pt18},
        {"20", Enum_StyleText_FontSize.Pt20},
        {"24", Enum_StyleText_FontSize.Pt24},
        {"28", Enum_StyleText_FontSize.Pt28},
        {"32", Enum_StyleText_FontSize.Pt32},
        {"36", Enum_StyleText_FontSize.Pt36},
        {"40", Enum_StyleText_FontSize.Pt40},
        {"60", Enum_StyleText_FontSize.Pt60},
        {"80", Enum_StyleText_FontSize.Pt80}
    }

    ''' <summary>
    ''' These defaults (Arial, 12, plain, left) match the fallbacks used by the setters and by
    ''' SetXML.
    ''' </summary>
    Public Property FontName As Enum_StyleText_FontName = Enum_StyleText_FontName.Arial
    Public Property FontSize As Enum_StyleText_FontSize = Enum_StyleText_FontSize.Pt12
    Public Property Bold As Boolean = False
    Public Property Italic As Boolean = False
    Public Property Underline As Boolean = False
    Public Property AlignmentH As Enum_StyleText_AlignmentH = Enum_StyleText_AlignmentH.Left

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets all six properties directly with no checks, so an enum argument outside the defined
    ''' members makes the later description lookups throw.
    ''' </summary>
    Public Sub New(ByVal font_name As Enum_StyleText_FontName, ByVal font_size As Enum_StyleText_FontSize, ByVal bold As Boolean, ByVal italic As Boolean, ByVal underline As Boolean, ByVal align_h As Enum_StyleText_AlignmentH)
        Me.FontName = font_name
        Me.FontSize = font_size
        Me.Bold = bold
        Me.Italic = italic
        Me.Underline = underline
        Me.AlignmentH = align_h
    End Sub

    ''' <summary>
    ''' Each preset overwrites every property, so no earlier value carries through. This one gives
    ''' the same result as WithTitleBlockStyleInfo: Arial, 28, left.
    ''' </summary>
    Public Function WithSheetStyle() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt28
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    Public Function WithDrawIDStyle_Left() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt14
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    Public Function WithDrawIDStyle_Center() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt14
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Center
        Return Me
    End Function

    Public Function WithDrawIDStyle_Right() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt14
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Right
        Return Me
    End Function
    ''' <summary>
    ''' This has the same values as WithDrawIDStyle_Left and WithDrawNodeStyle1, and each can be
    ''' changed without affecting the others.
    ''' </summary>
    Public Function WithDrawTextStyle() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt14
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    Public Function WithDrawNodeStyle1() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt14
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    Public Function WithDrawNodeStyle2() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt12
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    ''' <summary>
    ''' This is the only preset that uses Arial Narrow or bold.
    ''' </summary>
    Public Function WithDrawNodeStyle3() As clsStyleText
        FontName = Enum_StyleText_FontName.ArialNarrow
        FontSize = Enum_StyleText_FontSize.Pt10
        Bold = True
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    Public Function WithTitleBlockStyleCaption() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt20
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    Public Function WithTitleBlockStyleInfo() As clsStyleText
        FontName = Enum_StyleText_FontName.Arial
        FontSize = Enum_StyleText_FontSize.Pt28
        Bold = False
        Italic = False
        Underline = False
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Return Me
    End Function

    ''' <summary>
    ''' Copies all six properties into a new instance, so presets applied to the copy leave the
    ''' source unchanged.
    ''' </summary>
    Public Function Clone() As clsStyleText
        Return New clsStyleText With {
            .FontName = Me.FontName,
            .FontSize = Me.FontSize,
            .Bold = Me.Bold,
            .Italic = Me.Italic,
            .Underline = Me.Underline,
            .AlignmentH = Me.AlignmentH
        }
    End Function

    ''' <summary>
    ''' The returned strings are exactly the keys SetFontName accepts, so a list filled from here
    ''' maps back to the same values.
    ''' </summary>
    Public Shared Function GetFontNameDescriptions() As List(Of String)
        Return FontNameDescriptions.Values.ToList()
    End Function

    Public Function GetFontNameCurrentDescription() As String
        Return FontNameDescriptions.Item(FontName)
    End Function

    Public Shared Function GetFontNameDefaultDescription() As String
        Return FontNameDescriptions.Item(Enum_StyleText_FontName.Arial)
    End Function

    Public Sub SetFontName(ByVal font_name As String)
        Dim result As Enum_StyleText_FontName = Enum_StyleText_FontName.Arial
        ' On a miss, TryGetValue sets result to the enum default, Arial, which is already the
        ' fallback, so no extra check is needed.
        FontNameValues.TryGetValue(font_name, result)
        FontName = result
    End Sub

    Public Shared Function GetFontSizeDescriptions() As List(Of String)
        Return FontSizeDescriptions.Values.ToList()
    End Function

    ''' <summary>
    ''' Throws KeyNotFoundException if FontSize holds a value with no entry, which only a cast
    ''' outside the defined members can produce.
    ''' </summary>
    Public Function GetFontSizeCurrentDescription() As String
        Return FontSizeDescriptions.Item(FontSize)
    End Function

    Public Shared Function GetFontSizeDefaultDescription() As String
        Return FontSizeDescriptions.Item(Enum_StyleText_FontSize.Pt12)
    End Function

    Public Sub SetFontSize(ByVal font_size As String)
        Dim result As Enum_StyleText_FontSize = Enum_StyleText_FontSize.Pt12
        ' The reset is needed because a miss leaves result at the enum default, Pt6. Without it,
        ' "11" would load as 6 instead of 12.
        If Not FontSizeValues.TryGetValue(font_size, result) Then result = Enum_StyleText_FontSize.Pt12
        FontSize = result
    End Sub

    Public Function GetXML(ByVal doc As XmlDocument, ByVal name As String) As XmlElement
        Dim ele = doc.CreateElement(name)
        ele.SetAttribute("FontName", FontNameDescriptions.Item(FontName))
        ele.SetAttribute("FontSize", FontSizeDescriptions.Item(FontSize))
        ele.SetAttribute("Bold", Bold.ToString())
        ele.SetAttribute("Italic", Italic.ToString())
        ele.SetAttribute("Underline", Underline.ToString())
        ' Writes Left, Center or Right, which are the strings SetXML matches when reading back.
        ele.SetAttribute("AlignmentH", AlignmentH.ToString())
        Return ele
    End Function

    Public Sub SetXML(ByVal xml As XmlElement)
        SetFontName(xml.GetAttribute("FontName"))
        SetFontSize(xml.GetAttribute("FontSize"))
        ' ToolXml_GetBoolean decides how the "True" or "False" strings written by GetXML are
        ' interpreted.
        Bold = ToolXml_GetBoolean(xml.GetAttribute("Bold"))
        Italic = ToolXml_GetBoolean(xml.GetAttribute("Italic"))
        Underline = ToolXml_GetBoolean(xml.GetAttribute("Underline"))
        ' Left is set first and kept by the empty Case Else, so a missing attribute or any string
        ' other than Center or Right gives Left.
        AlignmentH = Enum_StyleText_AlignmentH.Left
        Select Case xml.GetAttribute("AlignmentH")
            Case "Center"
                AlignmentH = Enum_StyleText_AlignmentH.Center
            Case "Right"
                AlignmentH = Enum_StyleText_AlignmentH.Right
            Case Else
        End Select
    End Sub

End Class
