Option Strict Off
Option Explicit On
Friend Class frmError
    Inherits System.Windows.Forms.Form

    Private Sub frmError_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The caller leaves its message in Massage before it shows this form.
        lblMessage.Text = Massage
    End Sub

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
End Class
