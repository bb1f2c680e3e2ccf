<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub ProgramKeepsRunningWithItsMainWindow()
        Dim app As String = GetType(Global.EvHo.Forms.MainForm).Assembly.Location
        ' Starts the program's own assembly under mono as a separate process, with the path
        ' quoted.
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & app & """") With {.UseShellExecute = False})
        Try
            ' Passes only if the process is still alive after five seconds; it is killed
            ' afterwards.
            Assert.False(p.WaitForExit(5000), "the program exited at start")
        Finally
            If Not p.HasExited Then p.Kill()
        End Try
    End Sub
End Class
