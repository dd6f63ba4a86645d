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

End Class
