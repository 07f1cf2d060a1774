''' <summary>
''' Runs the built program under mono with the webkit browser engine and passes only if the process
''' is still running five seconds later.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub StartsAndKeepsItsWindowOpen()
        Dim info As New ProcessStartInfo("mono", "WindowsApplication1.exe")
        info.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        info.UseShellExecute = False
        info.EnvironmentVariables("MONO_BROWSER_ENGINE") = "webkit"
        Using program As Process = Process.Start(info)
            Dim exited As Boolean = program.WaitForExit(5000)
            ' Kills a still-running process so it does not outlive the test.
            If Not exited Then program.Kill()
            Assert.False(exited)
        End Using
    End Sub
End Class
