' Converts a bitmap to base64 text in a caller-chosen format and back, through memory streams.
Imports System.Drawing.Imaging
Imports System.IO

Module mdl_tool_image

    Public Function ToolImage_ImageToBase64(ByVal img As Bitmap, ByVal format As ImageFormat) As String

        Using stream As New MemoryStream()

            img.Save(stream, format)
            Return Convert.ToBase64String(stream.ToArray())

        End Using

    End Function

    Public Function ToolImage_Base64ToImage(ByVal base64 As String) As Bitmap

        Dim imageBytes As Byte() = Convert.FromBase64String(base64)

        Using ms As New MemoryStream(imageBytes)

            Using img As Bitmap = CType(Image.FromStream(ms), Bitmap)
                ' A bitmap from Image.FromStream needs its stream kept open, so an independent
                ' copy is returned before both are disposed.
                Return New Bitmap(img)
            End Using

        End Using

    End Function

End Module
