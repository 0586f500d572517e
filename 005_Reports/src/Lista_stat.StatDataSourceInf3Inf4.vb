' Adds read-only String properties for the INF3 and INF4 columns to the report's data source, each
' reading its column's value by name and converting it to String.
Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class statDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Overridable ReadOnly Property INF3() As String
            Get
                Dim _tmpstring As String = CType(Stimulsoft.Report.StiReport.ChangeType(Me("INF3"),GetType(System.String),true),String)
                Return _tmpstring
            End Get
        End Property
        ''' <summary>
        ''' Same lookup-and-convert pattern as INF3, with only the column name changed.
        ''' </summary>
        Public Overridable ReadOnly Property INF4() As String
            Get
                Dim _tmpstring As String = CType(Stimulsoft.Report.StiReport.ChangeType(Me("INF4"),GetType(System.String),true),String)
                Return _tmpstring
            End Get
        End Property
    End Class
End Class
