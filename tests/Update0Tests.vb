''' <summary>
''' 064_UPDATE0 run as a user would, under Mono, from a folder of its own that also holds the
''' stand-in installer SETUP.EXE and program APP.EXE (shell scripts noting their start in "log").
''' </summary>
Public Class Update0Tests
    Private Shared ReadOnly Data064 As String = System.IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "data", "064")

    ' Lays UPDATE0.exe and the stand-ins in a new temporary folder.
    Private Shared Function Folder() As String
        Dim dir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "update0-" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(dir)
        System.IO.File.Copy(System.IO.Path.Combine(AppContext.BaseDirectory, "UPDATE0.exe"), System.IO.Path.Combine(dir, "UPDATE0.exe"))
        For Each f As String In {"SETUP.EXE", "APP.EXE"}
            System.IO.File.Copy(System.IO.Path.Combine(Data064, f), System.IO.Path.Combine(dir, f))
        Next
        Return dir
    End Function

    ' Runs UPDATE0 from another working folder and returns the seconds it took.
    Private Shared Function Run(ByVal dir As String, ByVal args As String) As Double
        Dim p As New Process
        With p.StartInfo
            .FileName = "mono"
            .Arguments = """" & System.IO.Path.Combine(dir, "UPDATE0.exe") & """ " & args
            .UseShellExecute = False
            .WorkingDirectory = System.IO.Path.GetTempPath()
            .EnvironmentVariables("MONO_IOMAP") = "all"
        End With
        Dim watch As Stopwatch = Stopwatch.StartNew()
        p.Start()
        If Not p.WaitForExit(30000) Then p.Kill()
        Assert.True(p.HasExited AndAlso p.ExitCode = 0, "UPDATE0 did not end well")
        Return watch.Elapsed.TotalSeconds
    End Function

    ' The lines of the log once it holds n of them (the program is started without waiting for it).
    Private Shared Function Log(ByVal dir As String, ByVal n As Integer) As String()
        Dim file As String = System.IO.Path.Combine(dir, "log")
        System.Threading.SpinWait.SpinUntil(Function() System.IO.File.Exists(file) AndAlso System.IO.File.ReadAllLines(file).Length >= n, 5000)
        Return If(System.IO.File.Exists(file), System.IO.File.ReadAllLines(file), New String() {})
    End Function

    <Fact>
    Public Sub InstallerRunsSilentlyThenProgramStarts()
        Dim dir As String = Folder()
        Run(dir, "SETUP.EXE APP")
        Assert.Equal({"setup /S", "app"}, Log(dir, 2))
        System.IO.Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub SleepWaitsThenStartsOnlyTheProgram()
        Dim dir As String = Folder()
        Assert.True(Run(dir, "sleep2 APP") >= 2 + 1.5)
        Assert.Equal({"app"}, Log(dir, 1))
        System.IO.Directory.Delete(dir, True)
    End Sub

    ' An installer still running (a process named SETUP: a copy of sleep, as a script's process
    ' bears its shell's name) is awaited before the installer is run again.
    <Fact>
    Public Sub RunningInstallerIsAwaited()
        Dim dir As String = Folder()
        System.IO.File.Copy("/bin/sleep", System.IO.Path.Combine(dir, "SETUP"))
        Dim running As Process = Process.Start(New ProcessStartInfo(System.IO.Path.Combine(dir, "SETUP"), "9") With {.UseShellExecute = False})
        Try
            Run(dir, "SETUP.EXE APP")
            Assert.True(running.HasExited, "the installer ran while another was still running")
            Assert.Equal({"setup /S", "app"}, Log(dir, 2))
        Finally
            If Not running.HasExited Then running.Kill()
        End Try
        System.IO.Directory.Delete(dir, True)
    End Sub
End Class
