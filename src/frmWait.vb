Option Strict Off
Option Explicit On
''' <summary>
''' The wait message that frmAutoInput shows while it fills the workbook, and closes after.
''' </summary>
Friend Class frmWait
    Inherits System.Windows.Forms.Form
End Class
