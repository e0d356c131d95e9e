''' <summary>
''' Runs DotNet35.exe under mono in a new temporary folder with an empty sxs subfolder and the stubs
''' folder first on PATH. It checks that the program exits by itself once its input is closed, and
''' that it reports enabling NetFx3 from that sxs folder.
''' </summary>
Public Class DotNET35Tests

    ''' <summary>
    ''' CallerFilePath supplies this source file's path at compile time, so stubs resolves beside
    ''' the tests folder whatever the current directory is.
    ''' </summary>
    Private Shared Function StubsFolder(<CallerFilePath> Optional thisFile As String = "") As String
        Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(thisFile), "..", "stubs"))
    End Function

    <Fact>
    Public Sub EnablesNetFx3FromSxsInTheWorkingFolderAndEnds()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "sxs"))
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DotNet35.exe") & """") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        ' Prepending means an executable found in stubs wins over a same-named one later on PATH.
        start.EnvironmentVariables("PATH") = StubsFolder() & Path.PathSeparator & start.EnvironmentVariables("PATH")
        Try
            Using program = Process.Start(start)
                ' Closing input gives any read end-of-stream instead of waiting.
                program.StandardInput.Close()
                Assert.True(program.WaitForExit(60000), "the program did not end by itself")
                Dim output = program.StandardOutput.ReadToEnd()
                Assert.Contains("Enabling feature NetFx3 from " & Path.Combine(folder, "sxs"), output)
            End Using
        Finally
            ' The recursive delete runs even when an assertion fails.
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
