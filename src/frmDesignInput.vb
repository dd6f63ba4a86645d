' Reads four numbers from text boxes, checks them, and on success runs SubShared and shows
' frmDesignResults in place of this form. The entries are kept in TempW, TempD, TempG and TempP
' across a visit to frmMaterial, and FormShow puts them back into the boxes when the form loads.
' Any failed check sets Massage and shows frmError instead of raising an exception.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmDesignInput
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
		Me.Close()
		frmChoice.Visible = True
	End Sub
	
	''' <summary>
	''' End stops the whole application at once, without returning to frmChoice.
	''' </summary>
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		End
	End Sub
	
	Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
		' The typed values are saved first so that FormShow can restore them the next time this
		' form loads.
		TempW = txtW.Text
		TempD = txtD.Text
		TempG = txtG.Text
		TempP = txtP.Text
		frmMaterial.Show()
	End Sub
	
	Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
		Calculate()
	End Sub
	
	Private Sub Calculate()
		' And does not short-circuit, so all four checks run. An empty or non-numeric box exits
		' here, before CSng could throw.
		If IsNumeric(txtW.Text) And IsNumeric(txtG.Text) And IsNumeric(txtD.Text) And IsNumeric(txtP.Text) Then
		Else
			Massage = "Enter numeric value only."
			frmError.Show()
			Exit Sub
		End If
		
		W = CSng(txtW.Text)
		G = CSng(txtG.Text)
		D = CSng(txtD.Text)
		P = CSng(txtP.Text)
		
		' Zero and negative values are rejected here, since IsNumeric accepts them.
		If W <= 0.0# Or G <= 0.0# Or D <= 0.0# Or P <= 0.0# Then
			Massage = "All values must be greater than 0"
			frmError.Show()
		Else
			
			' The ratio D/W must lie in 4 to 16. For example, W=2 and D=10 give 5 and pass, while
			' D=40 gives 20, which is reported as the current value.
			If D < 4 * W Or D > 16 * W Then
				Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
				frmError.Show()
			Else
				' SubShared runs only once every check has passed. The form is hidden rather than
				' closed.
				SubShared()
				Me.Visible = False
				frmDesignResults.Show()
			End If
		End If
	End Sub
	
    Private Sub frmDesignInput_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
		FormShow()
	End Sub
	
	Public Sub FormShow()
		' N is set back to 1 on every load.
		N = 1
		txtW.Text = TempW
		txtD.Text = TempD
		txtG.Text = TempG
		txtP.Text = TempP
		txtW.Select()
	End Sub
	
    Private Sub txtD_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtD.Enter
        ' All of the text is selected on focus, so typing replaces the old value.
        txtD.SelectionStart = 0
        txtD.SelectionLength = Len(txtD.Text)
    End Sub

    Private Sub txtG_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtG.Enter
        txtG.SelectionStart = 0
        txtG.SelectionLength = Len(txtG.Text)
    End Sub

    Private Sub txtP_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP.Enter
        txtP.SelectionStart = 0
        txtP.SelectionLength = Len(txtP.Text)
    End Sub

    Private Sub txtW_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtW.Enter
        txtW.SelectionStart = 0
        txtW.SelectionLength = Len(txtW.Text)
    End Sub

    Private Sub txtP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP.KeyPress

        ' Pressing Enter (character 13) in the last box runs the same Calculate as OK. Handled
        ' stops the key's default handling.
        If e.KeyChar = Chr(13) Then
            Call Calculate()
            e.Handled = True

        End If


    End Sub

    Private Sub txtP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP.TextChanged

    End Sub

    Private Sub frmDesignInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
      
    End Sub

    Private Sub frmDesignInput_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
       
    End Sub
End Class
