' Gives a Stimulsoft report class a typed data source for a table called "wtbl". Each read-only
' property reads one named column from the source's current row through the base indexer. It then
' converts the value to a fixed .NET type with StiReport.ChangeType. The report can use these
' columns as Date, String and Decimal values instead of raw objects.
Partial Public Class Lista_Cl_Fr
    Inherits Stimulsoft.Report.StiReport

#Region "Dati"
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' Both base-constructor arguments are the same text, so this source's name and its
            ' name in the underlying data are both "wtbl".
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' ChangeType returns an Object, so CType then unboxes it to Date. The other
                ' properties use the same two-step pattern with their own target type.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("DATA"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property EXPLIC() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("EXPLIC"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The column key is a plain string that has to match the column name in the data exactly.
        ''' Renaming a column means updating this literal too.
        ''' </summary>
        Public Overridable ReadOnly Property INNU() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("INNU"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property NR_ACT() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("NR_ACT"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property INBA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("INBA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PLNU() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("PLNU"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PLBA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("PLBA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class
#End Region

End Class
