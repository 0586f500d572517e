' Extends the Stimulsoft StiReport with a nested typed data source whose properties expose the
' columns of one table as .NET values. Each property reads its column by name through the base
' indexer and passes the raw object to StiReport.ChangeType with the target type. CType then casts
' the result, so callers get String, Decimal or Long values without converting them themselves.
' The properties hold no state of their own, and every call reads the column again. Because the
' class is Partial, Report can gain more members in other declarations.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' A typed wrapper over a StiDataTableSource. Each getter finds its column by a string literal,
    ''' and the compiler does not check that literal against the property name or the table. Every
    ''' literal must therefore match a real column exactly.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' Passes the same string "wtbl" for both constructor arguments of the base source, so
            ' the two names it takes are identical.
            MyBase.New("wtbl", "wtbl")
        End Sub
        ''' <summary>
        ''' This is a text column read as String. If the column is renamed in the data, the literal
        ''' passed to Me(...) must change with it.
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' Me("DENUMIRE") fetches the raw Object for the column, and ChangeType converts it
                ' to the requested type. CType only narrows the returned Object to String, so the
                ' conversion rules come from ChangeType rather than from Visual Basic.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CIF() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CIF"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Decimal keeps exact base-ten digits, so a stored value such as 0.10 stays 0.10 instead
        ''' of becoming a binary approximation.
        ''' </summary>
        Public Overridable ReadOnly Property SOLD() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SOLD"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' Returned as Long, a 64-bit integer, so values beyond the Int32 range still fit.
        ''' </summary>
        Public Overridable ReadOnly Property ID_CF() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_CF"), GetType(Long), True), Long)
            End Get
        End Property
        ''' <summary>
        ''' R1 through R12 follow the same pattern, each converting its own column to Decimal. R8 to
        ''' R12 appear further down, after D1 to D7.
        ''' </summary>
        Public Overridable ReadOnly Property R1() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R1"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property R2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R2"), GetType(Decimal), True), Decimal)
            End Get
        End Property


        Public Overridable ReadOnly Property R3() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property R4() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property R5() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R5"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property R6() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R6"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property R7() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R7"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' D1 through D12 match the R series in count, twelve each, and are all read as String.
        ''' These getters do no parsing beyond that conversion.
        ''' </summary>
        Public Overridable ReadOnly Property D1() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D2() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D3() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D3"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D4() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D4"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D5() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D5"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D6() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D6"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D7() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D7"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Continues the Decimal series begun by R1 to R7. Adding another R column means writing
        ''' another property like this one with its own column literal.
        ''' </summary>
        Public Overridable ReadOnly Property R8() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R8"), GetType(Decimal), True), Decimal)
            End Get
        End Property


        Public Overridable ReadOnly Property R9() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R9"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property R10() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R10"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property R11() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R11"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property R12() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("R12"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' D8 to D12 continue the String series. Each literal, for example "D8", must name a column
        ''' the table really has.
        ''' </summary>
        Public Overridable ReadOnly Property D8() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D8"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D9() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D9"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D10() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D10"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D11() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D11"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property D12() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("D12"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The last column exposed is read as Decimal, like SOLD and the R series.
        ''' </summary>
        Public Overridable ReadOnly Property RESTANTA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("RESTANTA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class


End Class
