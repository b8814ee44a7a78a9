''' <summary>
''' Holds the program's fixed user-facing message texts as String constants in a module with no
''' access modifier, so code anywhere in the same project can use them by name without naming the
''' module. Multi-line texts are joined with &amp; and vbCrLf, which still counts as a constant
''' expression.
''' </summary>
Module mdl_messagebox
    ' ------------------
    ' Open project
    ' ------------------

    Public Const msg_open_prj_different_version_newer As String = "This project was created with a newer file format that is not supported by this version of the software." & vbCrLf & "Please update the software to open this file."

    ''' <summary>
    ''' Unlike the newer-format text above, this one stays on a single line and does not point the
    ''' user to updating.
    ''' </summary>
    Public Const msg_open_prj_different_version_not_supported As String = "This project cannot be opened because its file format is not supported by the current version of the software."

    ' ------------------
    ' Save on closing
    ' ------------------
    Public Const msg_save_on_closing As String = "The project is not saved." & vbCrLf &
                                             "Do you want to save it?"

    ' ------------------
    ' Save for exporting PDF
    ' ------------------
    Public Const msg_save_for_export_pdf As String = "The project must be saved before exporting to PDF!"

    ' ------------------
    ' messagebox1.vb
    ' ------------------

    ' Export project to PDF file
    Public Const msg_export_error_IOException As String = "The PDF file is currently open." & vbCrLf &
            "Please close it and try again."

    ''' <summary>
    ''' Both this text and the IOException text tell the user to close the PDF; this one also raises
    ''' write permissions.
    ''' </summary>
    Public Const msg_export_error_UnauthorizedAccessException As String = "Unable to save the PDF file." & vbCrLf &
            "Please check that the file is not open and that you have write permissions."

    Public Const msg_export_error_generic As String = "Unable to save the PDF file."

    ''' <summary>
    ''' Ends in a question, so it reads as a yes/no prompt rather than a notice.
    ''' </summary>
    Public Const msg_export_completed_open As String = "The PDF export has been completed successfully." & vbCrLf &
        "Do you want to open the PDF file?"


    ' Sheet
    Public Const msg_sheet_not_selected As String = "Sheet not selected!"
    Public Const msg_sheet_remove_only As String = "The only sheet cannot be removed!"

    Public Const msg_text_empty As String = "Text cannot be empty."

    ' Circuit name

    Public Const msg_name_missing As String = "Name missing."

    ' Time input range
    Public Const msg_time_invalid As String = "Time must be between 1 ms and 3,600,000 ms (1 hour)."

End Module
