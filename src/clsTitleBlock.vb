''' <summary>
''' Holds the text of a drawing title block twice: as plain string properties and as clsGLText
''' render objects that all share one StyleColor and StyleText instance. SetValues fills only the
''' strings. ReloadGL pushes the strings into the GL objects and rebuilds their textures, while
''' Restore copies the GL objects' last displayed text back into the strings. SetCoordinates
''' computes each field's anchor point from the sheet size, measured back from the sheet's
''' bottom-right corner.
''' </summary>
Public Class clsTitleBlock

    'cls data type for Title Block data obj

    'PROPERTIES
    Public StyleColor As clsStyleColor = New clsStyleColor().WithBlackTransparent()
    Public StyleText As clsStyleText = New clsStyleText().WithTitleBlockStyleInfo()
    ''' <summary>
    ''' Anchor points for each field; they stay at (0,0) until SetCoordinates is called.
    ''' </summary>
    Public TitlePtF, OrganizationPtF, ClientPtF, AuthorPtF, DatePtF, DrawingNoPtF, RevPtF, SheetPtF As PointF

    Public Property Title As String = ""
    ''' <summary>
    ''' The GL objects receive the StyleColor and StyleText instances above, and field initializers
    ''' run in declaration order, so those two declarations must stay before these properties.
    ''' Left-column fields anchor Left_Top and the small bottom-row fields anchor Center_Top.
    ''' </summary>
    Public Property TitleGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
    Public Property Organization As String = ""
    Public Property OrganizationGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
    Public Property Client As String = ""
    Public Property ClientGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
    Public Property Author As String = ""
    Public Property AuthorGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Left_Top)
    Public Property [Date] As String = ""
    Public Property DateGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
    Public Property DrawingNo As String = ""
    Public Property DrawingNoGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
    Public Property Rev As String = ""
    Public Property RevGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)
    Public Property Sheet As String = ""
    Public Property SheetGL As New clsGLText("", StyleColor, StyleText, clsGLText.Enum_GL_TextPosition.Center_Top)

    'SUB TO SET TITLE BLOCK COORDINATES
    Public Sub SetCoordinates(ByVal sheet_size As SizeF)
        ' Each point is a fixed offset back from the sheet's bottom-right corner, so the block
        ' follows any sheet size; for a 420 by 297 sheet, Title lands at (230, 261.5). Rows sit
        ' 35.5, 25.5 and 15.5 up from the bottom edge.
        TitlePtF.X = sheet_size.Width - 190
        TitlePtF.Y = sheet_size.Height - 35.5

        OrganizationPtF.X = sheet_size.Width - 190
        OrganizationPtF.Y = sheet_size.Height - 25.5

        ClientPtF.X = sheet_size.Width - 100
        ClientPtF.Y = sheet_size.Height - 25.5

        AuthorPtF.X = sheet_size.Width - 190
        AuthorPtF.Y = sheet_size.Height - 15.5

        ' Date, DrawingNo, Rev and Sheet share the bottom row, centred 89, 66, 42 and 20 in from
        ' the right edge.
        DatePtF.X = sheet_size.Width - 89
        DatePtF.Y = sheet_size.Height - 15.5

        DrawingNoPtF.X = sheet_size.Width - 66
        DrawingNoPtF.Y = sheet_size.Height - 15.5

        RevPtF.X = sheet_size.Width - 42
        RevPtF.Y = sheet_size.Height - 15.5

        SheetPtF.X = sheet_size.Width - 20
        SheetPtF.Y = sheet_size.Height - 15.5
    End Sub
    ''' <summary>
    ''' Only the strings change here; nothing is redrawn until ReloadGL is called.
    ''' </summary>
    Public Sub SetValues(_title As String, _organization As String, _client As String, _author As String, _date As String, _drawingno As String, _rev As String, _sheet As String)
        Title = _title
        Organization = _organization
        Client = _client
        Author = _author
        [Date] = _date
        DrawingNo = _drawingno
        Rev = _rev
        Sheet = _sheet
    End Sub
    ''' <summary>
    ''' Reverts the strings to whatever the GL objects currently show, discarding string edits not
    ''' yet applied through ReloadGL.
    ''' </summary>
    Public Sub Restore()
        Title = TitleGL.Text
        Organization = OrganizationGL.Text
        Client = ClientGL.Text
        Author = AuthorGL.Text
        [Date] = DateGL.Text
        DrawingNo = DrawingNoGL.Text
        Rev = RevGL.Text
        Sheet = SheetGL.Text
    End Sub
    ''' <summary>
    ''' Each field's text is assigned before its texture is rebuilt so the texture shows the new
    ''' text, and the shared styles are passed every time so style changes take effect too.
    ''' </summary>
    Public Sub ReloadGL()
        TitleGL.Text = Title
        TitleGL.ReLoadTexture(StyleColor, StyleText)
        OrganizationGL.Text = Organization
        OrganizationGL.ReLoadTexture(StyleColor, StyleText)
        ClientGL.Text = Client
        ClientGL.ReLoadTexture(StyleColor, StyleText)
        AuthorGL.Text = Author
        AuthorGL.ReLoadTexture(StyleColor, StyleText)
        DateGL.Text = [Date]
        DateGL.ReLoadTexture(StyleColor, StyleText)
        DrawingNoGL.Text = DrawingNo
        DrawingNoGL.ReLoadTexture(StyleColor, StyleText)
        RevGL.Text = Rev
        RevGL.ReLoadTexture(StyleColor, StyleText)
        SheetGL.Text = Sheet
        SheetGL.ReLoadTexture(StyleColor, StyleText)
    End Sub

End Class
