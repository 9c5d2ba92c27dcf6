''' <summary>
''' Launches the built executable under mono and checks that it stays running.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "clickerGame.exe") & """")
        Try
            ' WaitForExit returns False on timeout, so an exit within 5000 ms fails the test.
            Assert.False(program.WaitForExit(5000), "the program ended at its start")
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

End Class
