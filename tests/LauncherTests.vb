' Starts the built launcher with mono, as a user does, under the X display of xvfb-run.
Public Class LauncherTests
    Private Shared ReadOnly BinDir As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>
    ''' Climbs four levels from the build output folder to the repository's stubs folder, which the
    ''' first test puts ahead of the usual PATH.
    ''' </summary>
    Private Shared ReadOnly StubsDir As String = Path.GetFullPath(Path.Combine(BinDir, "..", "..", "..", "..", "stubs"))

    Private Shared Function Launch(ByVal searchPath As String) As Process
        Dim info As New ProcessStartInfo("mono", Path.Combine(BinDir, "MDToolsStart700.exe"))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        ' PATH is replaced as a whole, so each test decides which folders the launcher can search
        ' for programs.
        info.EnvironmentVariables("PATH") = searchPath
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(info)
    End Function

    Private Shared Function Finish(ByVal launcher As Process) As String
        ' Allows up to 60 seconds; a False return fails the test with this message.
        Assert.True(launcher.WaitForExit(60000), "the splash did not close by itself")
        Assert.Equal(0, launcher.ExitCode)
        Return launcher.StandardOutput.ReadToEnd()
    End Function

    <Fact>
    Public Sub StartsInventorExeFromPath()
        Dim output As String = Finish(Launch(StubsDir & ":" & Environment.GetEnvironmentVariable("PATH")))
        Assert.Contains("Inventor started", output)
        ' No "Visible" line shows the automation object was never made visible when the executable
        ' was found.
        Assert.DoesNotContain("Visible", output)
    End Sub

    <Fact>
    Public Sub FallsBackToAutomationObjectAfterMessage()
        ' Leaves out the stubs folder.
        Dim launcher As Process = Launch(Environment.GetEnvironmentVariable("PATH"))
        ' --sync waits for a window titled exactly MDTools, and %1 sends Return to the first match
        ' to dismiss it.
        Dim okKey As Process = Process.Start("xdotool", "search --sync --name ^MDTools$ key --window %1 Return")
        Assert.True(okKey.WaitForExit(60000), "no message box titled MDTools")
        Dim output As String = Finish(launcher)
        Assert.Contains("Inventor.Application.Visible = True", output)
        Assert.DoesNotContain("Inventor started", output)
    End Sub
End Class
