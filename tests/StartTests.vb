''' <summary>
''' Launches the built INSTMENU.exe with StubsDir as its working directory, finding it from a
''' repository root four folders above the test output. The test passes only if the process is still
''' running after 4 seconds, then kills it.
''' </summary>
Public Class StartTests
    Friend Shared ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Friend Shared ReadOnly StubsDir As String = Path.Combine(RepoRoot, "stubs")

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim info As New ProcessStartInfo(Path.Combine(RepoRoot, "src", "bin", "Debug", "net48", "INSTMENU.exe")) With {
            .UseShellExecute = False, .WorkingDirectory = StubsDir}
        Using program = Process.Start(info)
            Try
                Assert.False(program.WaitForExit(4000), "INSTMENU ended at once")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
