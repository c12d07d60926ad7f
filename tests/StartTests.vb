''' <summary>
''' Launches the built assembly under mono and passes only if the process is still running after
''' five seconds.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramStaysUpWithItsMainForm()
        Dim program = Process.Start("mono", """" & GetType(DefineGlobals).Assembly.Location & """")
        Try
            Assert.False(program.WaitForExit(5000))
        Finally
            ' The process is killed here so that a run which stays up does not outlive the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
