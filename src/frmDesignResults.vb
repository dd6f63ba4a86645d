Option Strict Off
Option Explicit On
''' <summary>
''' Shows the computed spring values and lets the user retype one of the ten text boxes to recompute
''' the design, while the label values are shown only.
''' </summary>
Friend Class frmDesignResults
    Inherits System.Windows.Forms.Form

    Private Sub frmDesignResults_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The Modify subs close this form and show a fresh default instance, so the values are
        ' read from the module each time it loads.
        txtW.Text = Format(W, "0.0000")
        txtD.Text = Format(D, "0.0000")
        txtG.Text = Format(G, "0.00E+00")
        txtP.Text = Format(P, "0.00")
        txtID.Text = Format(ID, "0.0000")
        txtOD.Text = Format(OD, "0.0000")
        txtN.Text = Format(N, "0.00")
        txtF.Text = Format(F, "0.0000")
        txtR.Text = Format(R, "0.00")
        txtM.Text = Format(M, "0.0000")
        lblT.Text = Format(T, "0.00")
        lblH.Text = Format(H, "0.0000")
        lblP2.Text = Format(P2, "0.0000")
        lblC.Text = Format(C, "0.00")
        lblK.Text = Format(K, "0.0000")
        ' S and UCS are shown as whole numbers with no decimals, unlike every other box.
        lblS.Text = Format(S, "0")
        lblUCS.Text = Format(UCS, "0")
        lblH1.Text = Format(H1, "0.00")
    End Sub

    ''' <summary>
    ''' One handler serves all ten boxes, and late binding on sender (Option Strict Off) reads the
    ''' box's Text and Name.
    ''' </summary>
    Private Sub txtValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtW.KeyPress, txtD.KeyPress, txtG.KeyPress, txtP.KeyPress, txtID.KeyPress, txtOD.KeyPress, txtN.KeyPress, txtF.KeyPress, txtR.KeyPress, txtM.KeyPress
        ' Enter takes the new value of the box. Handled keeps the key from reaching the box.
        If e.KeyChar <> Chr(13) Then Exit Sub
        e.Handled = True
        ' A non-numeric entry leaves UserInput and every module value unchanged and only shows
        ' frmError.
        If Not IsNumeric(sender.Text) Then
            Massage = "Enter numeric value only."
            frmError.Show()
            Exit Sub
        End If
        UserInput = CSng(sender.Text)
        ' The case strings must match the control names exactly, because a renamed box would match
        ' no case and its Enter would do nothing.
        Select Case sender.Name
            Case "txtW" : ModifyW()
            Case "txtD" : ModifyD()
            Case "txtG" : ModifyG()
            Case "txtP" : ModifyP()
            Case "txtID" : ModifyID()
            Case "txtOD" : ModifyOD()
            Case "txtN" : ModifyN()
            Case "txtF" : ModifyF()
            Case "txtR" : ModifyR()
            Case "txtM" : ModifyM()
        End Select
    End Sub

    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        Me.Close()
        frmDesignInput.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        End
    End Sub
End Class
