' Exposes the report's "wtbl" data table as a typed source nested inside the partial report class.
' Each read-only property looks up one column by its literal name through the base indexer and
' passes the raw value to StiReport.ChangeType, which returns it as the property's declared .NET
' type. No values are cached or shared between properties, so every read goes back to the
' underlying source.
Imports Stimulsoft.Report

Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The properties are Overridable, so a subclass can change how one column is read without
    ''' touching the others.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' The first argument is the source name and the second its alias. Both are "wtbl",
            ' which is the name report expressions use to reach this source.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property DATA() As System.DateTime
            Get
                ' Every getter follows this pattern. The string passed to the indexer is the
                ' column name, so it must be kept in step with the table's schema whenever a
                ' column is renamed.
                Return CType(StiReport.ChangeType(Me("DATA"), GetType(System.DateTime), True), System.DateTime)
            End Get
        End Property

        Public Overridable ReadOnly Property ID() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ID"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property AN() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("AN"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property LUNA() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("LUNA"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CONTB() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONTB"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CONTC() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONTC"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA() As Decimal
            Get
                ' SUMA, CURS and SUMA_VALUTA are converted to Decimal rather than a floating type,
                ' so amounts and rates keep their exact decimal digits.
                Return CType(StiReport.ChangeType(Me("SUMA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property TIP_SUMA() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("TIP_SUMA"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property EXPLICATII() As String
            Get
                Return CType(StiReport.ChangeType(Me("EXPLICATII"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property NR_ACT() As String
            Get
                Return CType(StiReport.ChangeType(Me("NR_ACT"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_FACT() As String
            Get
                Return CType(StiReport.ChangeType(Me("ID_FACT"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_DEFALC() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ID_DEFALC"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CURS() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CURS"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_VALUTA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUMA_VALUTA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_CF() As Long
            Get
                ' ID_CF is the only identifier converted to Long, which gives it 64-bit range
                ' where the Integer columns have 32-bit.
                Return CType(StiReport.ChangeType(Me("ID_CF"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                ' DEN_CF is the last column. A new column needs another property written in this
                ' same form.
                Return CType(StiReport.ChangeType(Me("DEN_CF"), GetType(String), True), String)
            End Get
        End Property
    End Class

End Class
