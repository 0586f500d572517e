' Exposes the rows of a report data table named wtbl as strongly typed, read-only properties, so
' report expressions can use them without casting. Each getter looks up one column by a literal
' name through the base data source's indexer, which reads the row the report is currently
' positioned on. It then passes the raw value to StiReport.ChangeType with the target type and
' casts the result. No getter keeps state of its own, so values change only as the report engine
' moves the source from row to row. The class is nested inside the partial Report class, so other
' parts of that class can reach it by name.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Every property is Overridable, so a derived source can replace how a single column is read
    ''' or converted without touching the others.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Both base-constructor arguments are the literal wtbl, and the data dictionary needs
            ' a table under that name for the column lookups below to resolve.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property SUMA1() As Decimal
            Get
                ' The string passed to the indexer has to match the column name exactly, and
                ' renaming the property does not rename the lookup. If ChangeType hands back
                ' Nothing, CType turns it into 0D for this Decimal, so an empty cell and a real
                ' zero look alike here. The same pattern, with only the column name changing,
                ' repeats for SUMA2 through SUMA12.
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA1"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA2() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA2"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA3() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA3"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA4() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA4"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA5() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA5"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA6() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA6"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA7() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA7"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA8() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA8"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA9() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA9"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA10() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA10"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA11() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA11"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA12() As Decimal
            Get
                ' SUMA12 closes the twelve SUMA columns and, unlike SUMASEMN12 further down, keeps
                ' a plain Decimal type, so it never returns Nothing.
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA12"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' For a String target, CType leaves Nothing as Nothing. If conversion yields
                ' Nothing, the report therefore sees Nothing rather than an empty string, and
                ' expressions that concatenate or measure this value should allow for that.
                Dim value As String = CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property TIP() As Integer
            Get
                ' Integer conversion follows the same route. A Nothing result from ChangeType
                ' becomes 0, so a row with no type code cannot be told apart from a code of 0.
                Dim value As Integer = CType(Stimulsoft.Report.StiReport.ChangeType(Me("TIP"), GetType(Integer), True), Integer)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_TIP() As String
            Get
                ' DEN_TIP is read independently of TIP, and nothing here checks that the text and
                ' the numeric code belong to each other.
                Dim value As String = CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_TIP"), GetType(String), True), String)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property ORDINE() As Integer
            Get
                ' This getter does no ordering itself; it only converts the stored ORDINE value to
                ' Integer, with a Nothing result becoming 0 as for TIP.
                Dim value As Integer = CType(Stimulsoft.Report.StiReport.ChangeType(Me("ORDINE"), GetType(Integer), True), Integer)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN1() As Decimal
            Get
                ' SUMASEMN1 through SUMASEMN11 mirror the SUMA getters column for column, each
                ' reading its own column and converting it to Decimal.
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN1"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN2() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN2"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN3() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN3"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN4() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN4"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN5() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN5"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN6() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN6"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN7() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN7"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN8() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN8"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN9() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN9"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN10() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN10"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN11() As Decimal
            Get
                Dim value As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN11"), GetType(Decimal), True), Decimal)
                Return value
            End Get
        End Property

        Public Overridable ReadOnly Property SUMASEMN12() As Nullable(Of Decimal)
            Get
                ' Unlike every other sum column, this one converts to Nullable(Of Decimal), so a
                ' Nothing from ChangeType stays Nothing instead of collapsing to 0. Report
                ' expressions that add it to the other sums need to handle the missing case, for
                ' example with GetValueOrDefault.
                Dim value As Nullable(Of Decimal) = CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMASEMN12"), GetType(Nullable(Of Decimal)), True), Nullable(Of Decimal))
                Return value
            End Get
        End Property

    End Class

End Class
