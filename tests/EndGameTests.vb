''' <summary>
''' End game ends the whole process, so it is played in a child process: this assembly started as a
''' program with the argument "end-game" opens the hangman from the launcher and presses End game.
''' </summary>
Public Class EndGameTests

    Public Shared Function Main(args As String()) As Integer
        If args.Length = 0 OrElse args(0) <> "end-game" Then Return 2
        Dim launcher As New Form15
        launcher.Show()
        launcher.MenuItem3.PerformClick()
        Console.WriteLine("pressing End game")
        CType(launcher.MdiChildren(0), Form2).Button31.PerformClick()
        Return 1
    End Function

    <Fact>
    Public Sub EndGameEndsTheProgram()
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DRANEFEN.Tests.exe") & """ end-game") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program = Process.Start(start)
            Dim output = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            Assert.True(program.WaitForExit(30000))
            Assert.Equal("pressing End game", output.Trim())
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

End Class
