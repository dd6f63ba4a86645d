Option Strict Off
Option Explicit On
Friend Class frmMaterial
    Inherits System.Windows.Forms.Form

    ' Common spring wire materials and their torsional modulus in PSI, written as the G box of
    ' frmDesignInput writes it.
    Private ReadOnly Material() As String = {"Music wire", "Hard drawn", "Oil tempered", "Chrome vanadium", "Chrome silicon", "Stainless steel 302", "Stainless steel 17-7 PH", "Monel 400", "Beryllium copper", "Phosphor bronze"}
    Private ReadOnly Modulus() As String = {"11.5E+06", "11.5E+06", "11.5E+06", "11.5E+06", "11.5E+06", "10.0E+06", "11.0E+06", "9.5E+06", "7.0E+06", "6.25E+06"}

    Private Sub frmMaterial_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To UBound(Material)
            lstMaterial.Items.Add(Material(i) & "   " & Modulus(i))
        Next
    End Sub

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        If lstMaterial.SelectedIndex < 0 Then Exit Sub
        ' FormShow fills the input boxes from the Temp values, which cmdHelp saved from them.
        TempG = Modulus(lstMaterial.SelectedIndex)
        Me.Close()
        frmDesignInput.FormShow()
    End Sub

    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        Me.Close()
    End Sub
End Class
