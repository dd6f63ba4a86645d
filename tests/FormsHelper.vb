Imports System.Reflection

' The forms share the module's values and default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module FormsHelper

    ' Enter in a text box, as the user types it: the box raises its KeyPress event.
    Public Sub PressEnter(box As TextBox)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ' Closes what an earlier test left open and starts from the main window, as the program does.
    Public Function StartProgram() As frmChoice
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
        My.Forms.frmChoice.Show()
        Return My.Forms.frmChoice
    End Function

    ' The message frmError shows, after which its OK closes it.
    Public Function ErrorShown() As String
        Dim message = My.Forms.frmError.lblMessage.Text
        My.Forms.frmError.cmdOk.PerformClick()
        Return message
    End Function

End Module
