Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        ' Started as the README starts it: the built exe under Mono, on this display.
        Dim exe = New Uri(GetType(CTC_for_PRIVILIN.Main).Assembly.CodeBase).LocalPath
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim ended = program.WaitForExit(6000)
            If Not ended Then program.Kill()
            Assert.False(ended, program.StandardError.ReadToEnd())
        End Using
    End Sub
End Class
