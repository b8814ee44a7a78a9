' Declares one enumeration of power types, whose first and default member is TBD.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Windows.Forms

Public Module mdlDrawNode

    Public Enum Enum_DrawNode_PowerType
        TBD
        L1
        L2
        L3
        N
        PE
    End Enum

End Module
