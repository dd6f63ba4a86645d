Friend Class frmChoice
    Inherits System.Windows.Forms.Form


#Region "General Declarations"
#Region "frmChoice constant declarations"

#End Region
#End Region
#Region "Event Procedures"
#Region "cmdAuto"
    '*****************************************************************************************
    '   Purpose:        HIDES the frmChoice form
    '                   SHOWS the frmAutoInput
    '   Arguments:      None
    '   Results:        None
    '   Inputs:         None
    '   Returns:        None
    '   Assumptions:    None
    '   Date Coded:     6/2/97
    '*****************************************************************************************
    Private Sub cmdAuto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAuto.Click
        ' Hide rather than close. The control box is off, so this form stays alive for reuse and
        ' EXIT is the only way to quit.
        Me.Visible = False
        frmAutoInput.Show()
    End Sub
#End Region
#Region "cmdDesign"
    '*****************************************************************************************
    '   Purpose:        HIDES the frmChoice form
    '                   SHOWS the frmDesignInput
    '   Arguments:      None
    '   Results:        None
    '   Inputs:         None
    '   Returns:        None
    '   Assumptions:    None
    '   Date Coded:     6/2/97
    '*****************************************************************************************
    Private Sub cmdDesign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDesign.Click
        Me.Visible = False
        frmDesignInput.Show()
    End Sub
#End Region
    '*****************************************************************************************
    '   Purpose:        Load frmChoice
    '   Arguments:      None
    '   Results:        None
    '   Inputs:         None
    '   Returns:        None
    '   Assumptions:    None
    '   Date Coded:     6/2/97
    '*****************************************************************************************
    Private Sub frmChoice_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Load runs only once per form instance, so hiding and re-showing this screen keeps
        ' whatever TempG holds then. The value is stored as text.
        TempG = "11.5E+06"
    End Sub

    Private Sub frmChoice_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

    End Sub

    Private Sub frmChoice_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' End stops the process at once: the Closing and Closed handlers do not run and open forms are
    ''' not disposed.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        End
    End Sub
#End Region
End Class
