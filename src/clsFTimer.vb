''' <summary>
''' Counts down from Interval using scan times supplied by the caller: Start arms it, UpdateMs adds
''' milliseconds, and reaching Interval stops it and sets Elapsed until Start or Stop clears it.
''' Clone, GetXML and SetXML carry only ID and Interval, not run state.
''' </summary>
Public Class clsFTimer
    Public Property ID As Integer
    Public Property Interval As Long = 1000
    Public Property Running As Boolean = False
    Public Property Elapsed As Boolean = False
    Public Property ElapsedMs As Long = 0
    Public Sub New()

    End Sub
    Public Function Clone() As clsFTimer
        Dim n As New clsFTimer
        n.ID = Me.ID
        n.Interval = Me.Interval
        Return n
    End Function
    Public Sub [Start]()
        ' A Start call while already running is ignored, so the count does not restart; call Stop
        ' first.
        If Not Running Then
            Running = True
            Elapsed = False
            ElapsedMs = 0
        End If
    End Sub
    Public Sub [Stop]()
        Me.Running = False
        Me.Elapsed = False
        ElapsedMs = 0
    End Sub
    Public Sub UpdateMs(scan_ms As Long)
        If Running Then
            ElapsedMs += scan_ms
            ' With Interval 1000 and 300 ms scans, the fourth call reaches 1200 and elapses, and
            ' the overshoot stays in ElapsedMs.
            If ElapsedMs >= Interval Then
                Running = False
                Elapsed = True
            End If
        End If
    End Sub
    Public Function GetXML(doc As Xml.XmlDocument) As Xml.XmlElement
        Dim n_element As Xml.XmlElement = doc.CreateElement("FTimer")
        n_element.SetAttribute("ID", ID.ToString)
        n_element.SetAttribute("Interval", Interval.ToString)
        Return n_element
    End Function
    Public Sub SetXML(xml_ftimer As Xml.XmlElement)
        ' Conversion throws if an attribute is missing or not numeric.
        ID = CInt(xml_ftimer.GetAttribute("ID"))
        Interval = CLng(xml_ftimer.GetAttribute("Interval"))
    End Sub
End Class
