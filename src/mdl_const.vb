''' <summary>
''' Holds program-wide values shared by other modules: the title and file-dialog filter strings,
''' page sizes, the millimetre-to-drawing-unit scale, shape radii in millimetres, and a colour
''' palette.
''' </summary>
Module mdl_const

    Public Const AppTitle As String = "ValleTro"
    ''' <summary>
    ''' Filter strings alternate description and pattern, separated by pipes, in the form file
    ''' dialogs expect.
    ''' </summary>
    Public Const AppFileExtension As String = "File ValleTro|*.KabCAD"
    Public Const ImgFileExtension As String = "JPEG|*.jpg|GIF|*.gif|PNG|*.png"

    ''' <summary>
    ''' Widths exceed heights, so both sheets are given in landscape, in millimetres.
    ''' </summary>
    Public Const A4_Width As Single = 297
    Public Const A4_Height As Single = 210
    Public Const A3_Width As Single = 420
    Public Const A3_Height As Single = 297
    ''' <summary>
    ''' Millimetre coordinates are multiplied by this, as in clsGLText.Draw; 12.5 mm becomes 125
    ''' units.
    ''' </summary>
    Public Const PxInMm As Integer = 10

    Public Const RoundedShapeRadiusMm As Single = 1.5
    Public Const NodeRadiusMm As Single = 0.3

    ''' <summary>
    ''' Colours are fields rather than Const because a Color structure cannot be a constant, so
    ''' other code can reassign them at runtime.
    ''' </summary>
    Public CCBackgroundGL As Color = Color.DarkGray

    'STANDARD COLORS
    Public CCRed As Color = Color.FromArgb(255, 231, 78, 78)
    Public CCYellow As Color = Color.FromArgb(255, 251, 248, 104)
    Public CCGreen As Color = Color.LimeGreen
    Public CCBlue As Color = Color.RoyalBlue
    Public CCWhite As Color = Color.FromArgb(255, 230, 230, 230)

    'OTHER COLORS
    Public CCGoldLight As Color = Color.FromArgb(255, 255, 219, 102)
    Public CCGold As Color = Color.FromArgb(255, 212, 175, 55)
    Public CCCopper As Color = Color.FromArgb(255, 184, 115, 51)
    Public CCSilver As Color = Color.FromArgb(255, 192, 192, 192)

    'GRAYSCALE
    Public CCGrey05 As Color = Color.FromArgb(255, 65, 65, 65)
    Public CCGrey10 As Color = Color.FromArgb(255, 90, 90, 90)
    Public CCGrey20 As Color = Color.FromArgb(255, 123, 123, 123)
    Public CCGrey30 As Color = Color.FromArgb(255, 148, 148, 148)
    Public CCGrey40 As Color = Color.FromArgb(255, 168, 168, 168)
    Public CCGrey50 As Color = Color.FromArgb(255, 186, 186, 186)
    Public CCGrey60 As Color = Color.FromArgb(255, 202, 202, 202)
    Public CCGrey70 As Color = Color.FromArgb(255, 217, 217, 217)
    Public CCGrey80 As Color = Color.FromArgb(255, 230, 230, 230)
    Public CCGrey90 As Color = Color.FromArgb(255, 243, 243, 243)

End Module
