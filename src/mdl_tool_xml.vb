' Formats and parses the text forms of booleans, points and colors stored as semicolon-separated
' values.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Drawing
Imports System.Globalization

Module mdl_tool_xml

    Public Function ToolXml_GetBoolean(ByVal xml_boolean As String) As Boolean

        ' Anything Boolean.TryParse rejects, including Nothing, yields False.
        Dim result As Boolean = False
        Boolean.TryParse(xml_boolean, result)

        Return result

    End Function

    Public Function ToolXml_SetPointF(ByVal pt As PointF) As String
        ' Invariant culture keeps the decimal point a period, so the semicolon separator never
        ' clashes with a decimal comma.
        Return String.Format(CultureInfo.InvariantCulture, "{0};{1}", pt.X, pt.Y)
    End Function

    Public Function ToolXml_GetPointF(ByVal xml_pointf As String) As PointF

        Dim pointf As String() = xml_pointf.Split(CChar(";"))

        Return New PointF(Single.Parse(pointf(0), System.Globalization.CultureInfo.InvariantCulture), _
                            Single.Parse(pointf(1), System.Globalization.CultureInfo.InvariantCulture))

    End Function

    Public Function ToolXml_SetColor(ByVal color As Color) As String
        Return String.Format("{0};{1};{2};{3}", color.A, color.R, color.G, color.B)
    End Function

    Public Function ToolXml_GetColor(ByVal xml_color As String) As Color

        Dim parts As String() = xml_color.Split(CChar(";"))

        ' Expects four parts in A;R;G;B order, as ToolXml_SetColor writes them.
        Return Color.FromArgb(CInt(parts(0)), CInt(parts(1)), CInt(parts(2)), CInt(parts(3)))

    End Function

End Module
