' Runs an update step from two command-line arguments (args(0) is this program's path). If the
' first argument is "sleep" plus a number, it only pauses. Otherwise it runs the named file from
' the startup folder silently and waits for it, unless a process with that name is still running.
' Then it starts the second argument's ".EXE" from the same folder, unless that is already
' running. fnProcessIsRun re-checks for up to about 14 seconds, so each launch check can block
' that long.
Imports System.Windows.Forms
Module Module1

    Sub Main()

        Dim args() As String = System.Environment.GetCommandLineArgs
        Dim iSleep As Integer
        If args.Length = 3 Then
            If args(1).Contains("sleep") = True Then
                ' For example "sleep5" becomes 5, so the pause is 5000 ms. A non-numeric remainder
                ' makes CInt throw.
                iSleep = CInt(args(1).Replace("sleep", ""))
                Call System.Threading.Thread.Sleep(iSleep * 1000)
            Else
                If System.IO.File.Exists(Application.StartupPath & "\" & args(1)) = True Then
                    Call System.Threading.Thread.Sleep(3500)
                    ' A still-running process after the 14-second wait means the file is not run
                    ' at all.
                    If fnProcessIsRun(System.IO.Path.GetFileNameWithoutExtension(args(1))) = True Then
                    Else
                        Try
                            Dim tProcess As New Process
                            With tProcess.StartInfo
                                .FileName = Application.StartupPath & "\" & args(1)
                                .UseShellExecute = False
                                .WindowStyle = ProcessWindowStyle.Hidden
                                .Arguments = "/S"
                                .WorkingDirectory = Application.StartupPath
                            End With
                            tProcess.Start()
                            ' Waiting here keeps the second program from starting before this one
                            ' finishes.
                            tProcess.WaitForExit()
                            tProcess = Nothing
                        Catch ex As Exception
                            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End If
                End If
            End If
        End If

        ' The name is given without its extension, and ".EXE" is appended for the existence check
        ' and the launch.
        If args.Length >= 3 AndAlso System.IO.File.Exists(Application.StartupPath & "\" & args(2) & ".EXE") = True Then
            Call System.Threading.Thread.Sleep(1500)
            If fnProcessIsRun(args(2)) = True Then
            Else
                Dim tProcess As New Process
                With tProcess.StartInfo
                    .FileName = Application.StartupPath & "\" & args(2) & ".EXE"
                    .UseShellExecute = False
                    .WindowStyle = ProcessWindowStyle.Normal
                    .WorkingDirectory = Application.StartupPath
                End With
                tProcess.Start()
                ' The process is not waited on, so Main returns right after starting it.
                tProcess = Nothing
            End If
        End If
    End Sub

    Private Function fnProcessIsRun(ByVal n As String) As Boolean
        Dim iStart As Long = CLng(System.TimeSpan.FromTicks(System.DateTime.Now.Ticks).TotalSeconds)
        fnProcessIsRun = True
        ' Loops while the last scan found a match and under 14 whole seconds have passed. It
        ' returns False at the first scan with no match, or True at the deadline.
        While (fnProcessIsRun = True) And iStart + 14 > CLng(System.TimeSpan.FromTicks(System.DateTime.Now.Ticks).TotalSeconds)
            Dim tP As Process
            fnProcessIsRun = False
            For Each tP In System.Diagnostics.Process.GetProcesses()
                Try
                    ' ProcessName has no extension, so the comparison is against the bare,
                    ' lower-cased name.
                    If tP.ProcessName.ToLower = n.ToLower Then
                        fnProcessIsRun = True
                        Exit For
                    End If
                Catch ex As InvalidOperationException
                    ' Under Mono the name is read only here, and a process that ended since the list was taken has none.
                End Try
            Next
        End While
    End Function


End Module
