' Creates dBase IV tables and adds rows to them through the Jet OLE DB provider. Creaza opens a
' connection, creates the table and closes the connection even when creation fails.
' AdaugaInregistrare reuses the connection held in the public field, so a caller must call
' Deschide before a run of inserts and Inchide after it.
Imports System.Data.OleDb

Namespace Data

    Public Class Dbf

        Public dBaseConnection As OleDb.OleDbConnection

        Public Sub Deschide(ByVal Cale As String)
            ' With the dBase provider, Cale names the folder that holds the table files, not a
            ' single file.
            dBaseConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Cale & ";Extended Properties=dBase IV")
            dBaseConnection.Open()

        End Sub
        Public Sub Inchide()
            ' The field is Nothing until Deschide has run, so Deschide must be called first.
            dBaseConnection.Close()
        End Sub
        Public Sub Creaza(ByVal Cale As String, _
                          ByVal NumeTabelExport As String)
            Dim dBasecmd As OleDbCommand
            Dim dBaseSQLcmd As String

            Deschide(Cale)
            Try
                ' The table name is joined straight into the SQL. All four columns are TEXT, so
                ' suma is stored as text rather than as a number.
                dBaseSQLcmd = "CREATE TABLE " & NumeTabelExport & " (ibank TEXT(24),cnp TEXT(15),nume TEXT(50),suma TEXT(20))"
                dBasecmd = New OleDbCommand(dBaseSQLcmd, dBaseConnection)
                dBasecmd.ExecuteNonQuery()
            Finally
                Inchide()
            End Try

        End Sub

        Public Sub AdaugaInregistrare(ByVal NumeTabelExport As String, _
                                      ByVal Ibank As String, _
                                      ByVal CNP As String, _
                                      ByVal Nume As String, _
                                      ByVal Suma As String)
            Dim dBasecmd As OleDbCommand
            Dim dBaseSQLcmd As String

            ' OleDb binds the ? markers by position and ignores the parameter names. The
            ' AddWithValue calls below must therefore follow the column order.
            dBaseSQLcmd = "INSERT INTO " & NumeTabelExport & "(Ibank,Cnp,Nume,Suma) VALUES (?,?,?,?)"
            dBasecmd = New OleDbCommand(dBaseSQLcmd, dBaseConnection)
            ' Nothing is written as an empty string.
            dBasecmd.Parameters.AddWithValue("@Ibank", If(Ibank, ""))
            dBasecmd.Parameters.AddWithValue("@Cnp", If(CNP, ""))
            dBasecmd.Parameters.AddWithValue("@Nume", If(Nume, ""))
            dBasecmd.Parameters.AddWithValue("@Suma", If(Suma, ""))
            dBasecmd.ExecuteNonQuery()

        End Sub

    End Class

End Namespace
