' Saves, opens and exports a project and reorders its selected objects. Save and SaveAs first call
' ClearNewObject, then write the XML tree that GetXML builds from the form's view settings, three
' style sets, Sheets and Objects. Open points FullPath at the new file before SetXML reads that
' same tree back, and falls back to the old path if the version check fails. ExportPdf relies on
' Save, so the PDF path always comes from a saved project file.
Imports System.Linq
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Xml
Imports System.IO
Imports OpenTK
Imports OpenTK.Graphics
Imports OpenTK.Graphics.OpenGL

Partial Public Class clsProject

    ''' <summary>
    ''' Moves every selected object to the front of Objects. Selected objects are handled in list
    ''' order and each goes to index 0, so their relative order flips: [A, B*, C, D*] becomes [B, A,
    ''' C, D] and then [D, B, A, C].
    ''' </summary>
    Public Sub SendBackSelectedObjects()
        Dim selected = Objects.Where(Function(o) o.Selected).ToList()
        For Each o In selected
            Dim index As Integer = Objects.IndexOf(o)
            Objects.RemoveAt(index)
            Objects.Insert(0, o)
            ' The title is flagged as modified once per moved object. With nothing selected, the
            ' loop does not run and the title is left alone.
            PrjForm.FormTitleUpdate(True)
        Next
    End Sub

#Region "XML"

    Public Sub Open(full_path As String)
        Dim previous_path As String = FullPath
        ' SetXML reads FullPath, so it must be set before the call.
        FullPath = full_path
        ' A rejected file version puts the previous path back, so later saves still go to the old
        ' file.
        If Not SetXML() Then FullPath = previous_path
    End Sub

    Public Function Save() As Boolean

        ClearNewObject()

        Dim result As Boolean = False
        ' With no path, or a file that no longer exists, Save goes through the dialog instead. If
        ' the user cancels, it returns False.
        If FullPath = "" OrElse IO.File.Exists(FullPath) = False Then
            result = SaveAs()
        Else
            GetXML.Save(FullPath)
            PrjForm.FormTitleUpdate(False)
            result = True
        End If
        Return result
    End Function

    Public Function SaveAs() As Boolean

        ClearNewObject()

        Dim result As Boolean = False
        Dim Dialog As New SaveFileDialog
        Dialog.Title = "ValleTro"
        Dialog.Filter = "File ValleTro|*.KabCAD"
        If Dialog.ShowDialog = DialogResult.OK Then
            ' FullPath changes only when the user confirms the dialog. A cancel keeps the old path
            ' and returns False.
            FullPath = Dialog.FileName
            GetXML.Save(Dialog.FileName)
            PrjForm.FormTitleUpdate(False)
            result = True
        End If
        Dialog.Dispose()
        Return result
    End Function

    Public Sub ExportPdf()
        ' Save may open the dialog. A cancel ends the export here.
        If Save() = False Then
            MessageBox.Show("The project must be saved before exporting to PDF!", "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The extension is added, not swapped: "a.KabCAD" becomes "a.KabCAD.pdf".
        Dim pdf_path As String = FullPath & ".pdf"

        Dim renderer As New clsPdfRenderer()
        renderer.Render(Me)

        Dim saved As Boolean = renderer.Save(pdf_path)

        If saved Then
            Dim result = MessageBox.Show(
        "The PDF export has been completed successfully." & vbCrLf &
        "Do you want to open the PDF file?",
        "ValleTro",
        MessageBoxButtons.YesNo,
        MessageBoxIcon.Information
    )

            If result = DialogResult.Yes Then
                ' Opens the file with the application associated with PDF. Mono hands no document to
                ' one, so on Linux the desktop's opener, xdg-open, is given the path.
                If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", """" & pdf_path & """") Else Process.Start(pdf_path)
            End If
        End If
    End Sub

#Region "XML Project"

    ''' <summary>
    ''' Builds a ValleTro root holding Project, Sheets and Objects. SetXML reads back this same
    ''' layout.
    ''' </summary>
    Private Function GetXML() As XmlDocument

        Dim xml_doc As New XmlDocument

        Dim elm_valletro = xml_doc.CreateElement("ValleTro")
        ' SetXML accepts only this exact string.
        elm_valletro.SetAttribute("DocVersion", "1.0")

        xml_doc.AppendChild(elm_valletro)

        Dim elm_project = xml_doc.CreateElement("Project")

        elm_project.SetAttribute("Zoom", PrjForm.Zoom.ToString)
        elm_project.SetAttribute("ShiftGL", ToolXml_SetPointF(PrjForm.ShiftGL))
        elm_project.SetAttribute("ShowTerminals", PrjForm.ShowTerminals.ToString)

        elm_project.AppendChild(StyleColor_Sheet.GetXML(xml_doc, "StyleColor_Sheet"))
        elm_project.AppendChild(StyleShape_Sheet.GetXML(xml_doc, "StyleShape_Sheet"))
        elm_project.AppendChild(StyleText_Sheet.GetXML(xml_doc, "StyleText_Sheet"))

        elm_valletro.AppendChild(elm_project)

        Dim elm_sheets = xml_doc.CreateElement("Sheets")
        For Each sheet In Sheets
            elm_sheets.AppendChild(sheet.GetXML(xml_doc))
        Next
        elm_valletro.AppendChild(elm_sheets)

        Dim elm_objects = xml_doc.CreateElement("Objects")
        ' Objects are written in list order, and SetXML adds them back in the same order.
        For Each obj In Objects
            elm_objects.AppendChild(obj.GetXML(xml_doc))
        Next
        elm_valletro.AppendChild(elm_objects)

        Return xml_doc
    End Function

    ''' <summary>
    ''' False when the file format version is not accepted and nothing was loaded.
    ''' </summary>
    Private Function SetXML() As Boolean

        Dim xml_doc As New XmlDocument
        xml_doc.Load(FullPath)

        Dim root = xml_doc.DocumentElement
        ' A missing attribute gives an empty string, so that file is rejected too.
        If root.GetAttribute("DocVersion") <> "1.0" Then
            MessageBox.Show("This project cannot be opened because its file format is not supported by the current version of the software.", "ValleTro", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        Dim elm_project As XmlElement
        elm_project = root.SelectSingleNode("Project")

        ' The stored text is converted implicitly, then shown in the toolbar with a "%" suffix.
        PrjForm.Zoom = elm_project.GetAttribute("Zoom")
        PrjForm.MainForm.tool_project_zoomtext.Text = PrjForm.Zoom.ToString & "%"
        PrjForm.ShiftGL = ToolXml_GetPointF(elm_project.GetAttribute("ShiftGL"))
        PrjForm.ShowTerminals = ToolXml_GetBoolean(elm_project.GetAttribute("ShowTerminals"))
        PrjForm.MainForm.tool_project_showterminals.Checked = PrjForm.ShowTerminals

        ' Each style set is rebuilt as a fresh instance before its XML is applied.
        StyleColor_Sheet = New clsStyleColor
        StyleColor_Sheet.SetXML(elm_project.SelectSingleNode("StyleColor_Sheet"))
        StyleShape_Sheet = New clsStyleShape
        StyleShape_Sheet.SetXML(elm_project.SelectSingleNode("StyleShape_Sheet"))
        StyleText_Sheet = New clsStyleText
        StyleText_Sheet.SetXML(elm_project.SelectSingleNode("StyleText_Sheet"))

        Dim xml_sheets = root.SelectSingleNode("Sheets")
        For Each sheet As XmlElement In xml_sheets
            Dim newSheet = New clsSheet
            newSheet.SetXML(sheet)
            AddSheet(newSheet)
        Next

        Dim xml_objs = root.SelectSingleNode("Objects")
        For Each xml_obj As XmlElement In xml_objs
            Dim ObjType As Enum_ObjType
            ' An element whose Type does not parse as Enum_ObjType is skipped without any message.
            If [Enum].TryParse(xml_obj.GetAttribute("Type"), ObjType) Then
                Dim newObj = New clsObject(Me, ObjType)
                newObj.SetXML(xml_obj)
                AddObject(newObj, False)
            End If
        Next

        Return True
    End Function

#End Region

#End Region

End Class
