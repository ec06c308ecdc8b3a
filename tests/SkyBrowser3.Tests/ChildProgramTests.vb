''' <summary>
''' Close Window, the beta dialog's "No" and Downloads, in a child process of the program's main window (ChildProgram):
''' End ends the whole process, and Mono reads the user's profile folder once, at its start.
''' </summary>
Public Class ChildProgramTests
    Private Shared Function RunChild(scenario As String, Optional profile As String = Nothing) As (ExitCode As Integer, Output As String)
        Dim start As New ProcessStartInfo("mono", $"""{Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SkyBrowser3.Tests.exe")}"" {scenario}") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        If profile IsNot Nothing Then start.EnvironmentVariables("HOME") = profile
        Using child = Process.Start(start)
            Dim output = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000))
            Return (child.ExitCode, output)
        End Using
    End Function

    <Theory>
    <InlineData("close-window")>
    <InlineData("dont-add-tab")>
    Public Sub EndEndsTheProgram(scenario As String)
        Assert.Equal(0, RunChild(scenario).ExitCode)
    End Sub

    <Fact>
    Public Sub DownloadsListsTheFilesOfTheDownloadsFolder()
        Dim profile = Path.Combine(Path.GetTempPath(), "SkyBrowser3.Tests.profile")
        If Directory.Exists(profile) Then Directory.Delete(profile, True)
        Directory.CreateDirectory(Path.Combine(profile, "Downloads"))
        File.WriteAllText(Path.Combine(profile, "Downloads", "a.txt"), "a")
        File.WriteAllText(Path.Combine(profile, "Downloads", "b.zip"), "b")
        Dim listed = RunChild("downloads", profile).Output.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal({"a.txt", "b.zip"}, listed.OrderBy(Function(name) name))
        Directory.Delete(Path.Combine(profile, "Downloads"), True)
        Assert.Equal("", RunChild("downloads", profile).Output)
    End Sub
End Class
