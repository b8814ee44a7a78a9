' Two file lookups: one returns a folder-plus-name path only when that file exists, the other
' loads a bitmap from the dres folder under the application directory.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.IO

Module mdl_tool_file

    Public Function ToolFile_BuildExistFullPath(ByVal file_path As String, ByVal file_name As String) As String

        ' Trailing backslashes are stripped so exactly one separator joins folder and name.
        While file_path.EndsWith("\")
            file_path = file_path.Substring(0, file_path.Length - 1)
        End While

        Dim full_path As String = file_path + "\" + file_name

        If IO.File.Exists(full_path) Then
            Return full_path
        End If

        Return ""

    End Function

    Public Function ToolFile_LoadDRes(ByVal file_name As String) As Bitmap

        Dim full_path As String = My.Application.Info.DirectoryPath + "\dres\" + file_name

        If IO.File.Exists(full_path) Then
            Return CType(Image.FromFile(full_path), Bitmap)
        End If

        Return Nothing

    End Function

End Module
