<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTest

    <Fact>
    Public Sub TheBuiltProgramStartsAndItsMainWindowStaysUp()
        ' CodeBase, as the test runner runs a shadow copy of the program without its config.
        Dim exe As String = New Uri(GetType(MainForm).Assembly.CodeBase).LocalPath
        ' Runs the built program under mono from its own folder, so it reads its own config.
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True, .WorkingDirectory = IO.Path.GetDirectoryName(exe)})
            ' If the program is still running after 5 seconds, it counts as having stayed up, and
            ' it is then killed.
            Dim ended As Boolean = program.WaitForExit(5000)
            If Not ended Then
                program.Kill()
                program.WaitForExit()
            End If
            ' If ended is True, the program quit early, and its error output goes into the failure
            ' message.
            Assert.False(ended, "The program ended on its own: " & program.StandardError.ReadToEnd())
        End Using
    End Sub
End Class
