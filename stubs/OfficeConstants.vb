' Stand-in for the Office interop enums that frmAutoInput names (the interop packages are not
' served here). Only the members it uses, with Office's own values.

Namespace Microsoft.Office.Interop.Word

    Public Enum XlConstants
        xlCenter = -4108
        xlTop = -4160
        xlNone = -4142
        xlAutomatic = -4105
    End Enum

    Public Enum XlLineStyle
        xlContinuous = 1
    End Enum

    Public Enum XlBorderWeight
        xlThin = 2
    End Enum

End Namespace

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlBordersIndex
        xlDiagonalDown = 5
        xlDiagonalUp = 6
        xlEdgeLeft = 7
        xlEdgeTop = 8
        xlEdgeBottom = 9
        xlEdgeRight = 10
        xlInsideVertical = 11
        xlInsideHorizontal = 12
    End Enum

End Namespace
