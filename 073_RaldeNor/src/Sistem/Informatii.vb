' Reports the platform: whether the process runs 64-bit, judged by an 8-byte pointer, and a
' readable OS name, service pack and version.
Namespace Sistem
    Public Class Informatii
        Public Shared Function is64bit() As Boolean
            Return IntPtr.Size = 8
        End Function

        Public Shared Function getSistemOperare() As String
            Return String.Format("Sistem de operare : {0} ({1})", My.Computer.Info.OSFullName & " " & System.Environment.OSVersion.ServicePack, My.Computer.Info.OSVersion)
        End Function
    End Class
End Namespace
