Imports ClosedXML.Excel

''' <summary>
''' Drives frmAutoInput from the main window, answering its modal dialogs from a timer, and checks
''' the workbook written to a temporary folder that belongs to this test instance alone.
''' </summary>
Public Class AutoTests
    Implements IDisposable

    ''' <summary>
    ''' The Guid keeps each test's folder apart from any other, and Dispose deletes it with
    ''' everything in it.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "HelicalSpringTest_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and the message loop of a modal dialog keeps
    ''' pumping, so Tick still runs while cmdOk.PerformClick is blocked inside a dialog.
    ''' </summary>
    Private WithEvents Answer As New Timer With {.Interval = 200}
    Private FolderAnswer As DialogResult
    ''' <summary>
    ''' A set, so a dialog that is still open on a later tick counts only once.
    ''' </summary>
    Private ReadOnly Asked As New Collections.Generic.HashSet(Of Form)

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answer.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub

    ' Answers the modal dialogs that OK opens, as the user would: the folder dialog with the test's
    ' folder, and the closing question with No.
    Private Sub Answer_Tick(sender As Object, e As EventArgs) Handles Answer.Tick
        ' ToList takes a copy, because setting DialogResult closes the dialog and would change
        ' OpenForms during the loop.
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Asked.Add(dialog)
            ' Every modal form that is not a message box is answered as the folder dialog.
            If dialog.GetType().FullName.Contains("MessageBox") Then
                dialog.DialogResult = DialogResult.No
            Else
                ' The path is set before the result, so frmAutoInput finds the test folder once
                ' the dialog returns.
                My.Forms.frmAutoInput.FolderBrowserDialog1.SelectedPath = Folder
                dialog.DialogResult = FolderAnswer
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each run starts again from the main window, and the timer runs only around the OK click, so
    ''' nothing from a previous run is answered.
    ''' </summary>
    Private Function RunAuto(stress As String, load As String, folderAnswer As DialogResult) As frmAutoInput
        StartProgram().cmdAuto.PerformClick()
        Dim auto = My.Forms.frmAutoInput
        auto.txtSDesired.Text = stress
        auto.txtPDesired.Text = load
        Me.FolderAnswer = folderAnswer
        Answer.Start()
        auto.cmdOk.PerformClick()
        Answer.Stop()
        Return auto
    End Function

    <Fact>
    Public Sub AutoGeneratorWritesWorkbook()
        RunAuto("100000", "100", DialogResult.OK)

        Dim files = IO.Directory.GetFiles(Folder, "HelicalSpring_*.xlsx")
        Assert.Equal(1, files.Length)
        Assert.Matches("HelicalSpring_\d{8}_\d{6}\.xlsx$", files(0))
        Using book As New XLWorkbook(files(0))
            Dim sheet = book.Worksheet(1)
            Assert.Equal("Spring Index", sheet.Cell("A1").GetString())
            Assert.Equal("Uncorrected", sheet.Cell("H3").GetString())
            Assert.True(sheet.Cell("C1").IsMerged())
            ' 121 rows, for indexes 4.0 to 16.0.
            Assert.Equal(4.0, sheet.Cell("A5").GetDouble(), 3)
            Assert.Equal(16.0, sheet.Cell("A125").GetDouble(), 3)
            Assert.True(sheet.Cell("A126").IsEmpty())
            Assert.Equal("0.000", sheet.Cell("B5").Style.NumberFormat.Format)
            Assert.Equal(0.359, sheet.Cell("B5").GetDouble(), 3)
            Assert.Equal(0.478, sheet.Cell("C5").GetDouble(), 3)
            Assert.Equal(0.598, sheet.Cell("D5").GetDouble(), 3)
            Assert.Equal(0.1196, sheet.Cell("E5").GetDouble(), 4)
            Assert.Equal(100, sheet.Cell("F5").GetDouble(), 2)
            Assert.Equal(100000, sheet.Cell("G5").GetDouble(), 0)
            Assert.Equal(71238, sheet.Cell("H5").GetDouble(), 0)
            Assert.StartsWith("The spring index is the ratio", sheet.Cell("A129").GetString())
            Assert.True(sheet.Cell("H134").IsMerged())
        End Using
        Assert.False(My.Forms.frmWait.Visible)
        ' Two dialogs: the folder dialog and the closing question.
        Assert.Equal(2, Asked.Count)

        ' Auto.AutoGenerate, the older copy of the loop, fills a new workbook down to index 16.0.
        AutoGenerate()
        ' The counter stops one step past the last row written, and since it is a Single it is
        ' compared to three places.
        Assert.Equal(16.1, CAuto, 3)
    End Sub

    <Fact>
    Public Sub WrongValuesOrCancelSaveNothing()
        RunAuto("", "100", DialogResult.OK)
        Assert.Equal("ENTER VALUES GREATER THAN 0", ErrorShown())
        RunAuto("100000", "abc", DialogResult.OK)
        Assert.Equal("ENTER NUMERIC VALUES ONLY", ErrorShown())
        RunAuto("-5", "100", DialogResult.OK)
        Assert.Equal("ENTER VALUES GREATER THAN 0", ErrorShown())
        ' Rejected input never reaches a dialog.
        Assert.Empty(Asked)

        ' Cancelling the folder dialog asks nothing more and leaves the folder empty.
        RunAuto("100000", "100", DialogResult.Cancel)
        Assert.Single(Asked)
        Assert.Empty(IO.Directory.GetFileSystemEntries(Folder))
    End Sub

End Class
