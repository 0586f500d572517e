' File helpers built on System.IO streams and the VB FileOpen/FilePut calls. Each method opens,
' uses and closes its own file within one call, so they share no state and need no call order. All
' are Shared except ScrieFisierTemporar, which needs an instance.
Namespace Sistem
    Public Class Fisiere
        Public Function ScrieFisierTemporar(ByVal Data As String) As String
            ' GetTempFileName creates an empty file and returns its path, so Append starts at
            ' offset zero and the text becomes the file's whole content.
            Dim CaleFisier As String = System.IO.Path.GetTempFileName
            Dim fsFisierDeScris As New System.IO.FileStream(CaleFisier, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            Dim wrScriitor As New System.IO.StreamWriter(fsFisierDeScris)
            With wrScriitor
                .BaseStream.Seek(0, System.IO.SeekOrigin.End)
                .WriteLine(Data)
                .Flush()
                .Close()
            End With

            Return CaleFisier
        End Function

        Public Shared Function CitesteFisierText(ByVal NumeFisier As String) As String
            ' Reads the whole file into one string.
            Dim objComplete As New System.IO.StreamReader(NumeFisier)
            Dim sText As String = objComplete.ReadToEnd
            objComplete.Close()

            Return sText
        End Function

        Public Shared Function getNumarLiniiFisier(ByVal FisierSursa As String) As Integer
            Dim citeste As New System.IO.StreamReader(FisierSursa)
            Dim NumarLinii As Integer = 0
            ' Counts lines read, so an empty file gives 0 and a final trailing newline adds no
            ' extra line.
            While Not citeste.EndOfStream
                citeste.ReadLine()
                NumarLinii += 1
            End While
            citeste.Close()

            Return NumarLinii
        End Function

        Public Shared Function ScrieFisier(ByVal Fisier As String, ByVal DateText As String) As Exception
            Try
                ' Creating the file first empties any existing one, so a shorter text leaves no
                ' old bytes behind it.
                System.IO.File.Create(Fisier).Close()
                Dim NumarFisier As Integer = FreeFile()
                FileOpen(NumarFisier, Fisier, OpenMode.Binary, OpenAccess.Write, OpenShare.LockRead)
                FilePut(NumarFisier, DateText)
                ' Reset closes every file opened with FileOpen, not only this one.
                Reset()

                ' Errors come back as the return value, Nothing meaning success.
                Return Nothing
            Catch ex As Exception
                Return ex
            End Try
        End Function

        Public Shared Sub StergeFisiere(ByVal ParamArray fisiere As String())
            Try
                For Each fisier As String In fisiere
                    ' The first failing delete ends the loop, so later files stay, and the error
                    ' is swallowed.
                    IO.File.Delete(fisier)
                Next
            Catch ex As Exception
            End Try
        End Sub
    End Class
End Namespace
