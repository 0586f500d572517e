' Defines a Stimulsoft report with a nested typed data source for table "wtbl". Each read-only
' property reads the named column from the source's current row and converts it with
' StiReport.ChangeType.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub


        Public Overridable ReadOnly Property NUME() As String
            Get
                ' Me("NUME") reads the column by name, so the string must match the column in the
                ' data table.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NUME"), GetType(String), True), String)

            End Get
        End Property

        Public Overridable ReadOnly Property CNP() As Int64
            Get
                ' Int64 rather than Integer lets values above 2,147,483,647 convert without
                ' overflow.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CNP"), GetType(Int64), True), Int64)

            End Get
        End Property

        Public Overridable ReadOnly Property ZILE_LUCRATE() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ZILE_LUCRATE"), GetType(Integer), True), Integer)

            End Get
        End Property

        Public Overridable ReadOnly Property NRBONURI() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NRBONURI"), GetType(Integer), True), Integer)

            End Get
        End Property

    End Class

End Class
