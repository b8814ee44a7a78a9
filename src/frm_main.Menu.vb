Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

#Region "MENU"

#Region "Obj mounting"


#End Region

#End Region

End Class
