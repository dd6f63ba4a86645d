Public Class StartTest

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        ' Started as the README starts it: a missing form or resource would end it at once.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HelicalSpring.exe")
        Using program = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim ended = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended, "the program ended at once with code " & If(ended, program.ExitCode, 0))
        End Using
    End Sub

    <Fact>
    Public Sub MainWindowLoadsDefaultModulus()
        Dim choice = StartProgram()
        Assert.Equal("Helical Spring Rev. 7.0", choice.Text)
        Assert.Equal("11.5E+06", TempG)
    End Sub

End Class
