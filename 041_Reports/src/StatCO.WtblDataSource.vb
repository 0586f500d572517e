' Exposes the columns of a table named wtbl as typed, read-only properties that StatCO report
' expressions can use. The nested class derives from the Stimulsoft table data source, so the
' report engine positions it on a row. Each getter then reads that row's column by its string name
' through the inherited indexer. It hands the raw cell to StiReport.ChangeType with a target type
' and True, then casts and returns the result. The class keeps no state beyond what the base
' source holds, and values are only meaningful while the engine has a current row.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports System.Windows.Forms
Imports System.Data.SqlClient

Partial Public Class StatCO
    Inherits Stimulsoft.Report.StiReport


    #Region " Designer generated code - do not modify "

    ''' <summary>
    ''' Each property name equals the column string it reads, but the getter binds only by the
    ''' string, so a rename must change both together.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Both constructor arguments are the literal "wtbl", so the source is registered under
            ' the same name it uses to find its table; report text that refers to wtbl depends on
            ' this string.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property NUME() As String
            Get
                ' The cell comes back as Object, and ChangeType turns it into a String before the
                ' CType cast, so the cast itself only narrows the static type. The same pattern,
                ' with only the column string and target type changed, repeats in each getter
                ' below.
                Dim a As String = CType(StiReport.ChangeType(Me("NUME"), GetType(String), True), String)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property DATA_I() As Date
            Get
                ' Dates go through the same conversion. DATA_I and DATA_F are read separately, so
                ' any span between them is left to report expressions.
                Dim a As Date = CType(StiReport.ChangeType(Me("DATA_I"), GetType(Date), True), Date)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property DATA_F() As Date
            Get
                Dim a As Date = CType(StiReport.ChangeType(Me("DATA_F"), GetType(Date), True), Date)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property PRIMA() As Decimal
            Get
                ' A numeric cell held as Integer 5 would come out as Decimal 5 here, keeping money
                ' fields in Decimal rather than floating point.
                Dim a As Decimal = CType(StiReport.ChangeType(Me("PRIMA"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property SAL_INC() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SAL_INC"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_VECHIME() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SUMA_VECHIME"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property NR_ZILE() As Integer
            Get
                ' NR_ZILE converts to Integer, so report arithmetic that mixes it with the Decimal
                ' fields above widens it to Decimal.
                Dim a As Integer = CType(StiReport.ChangeType(Me("NR_ZILE"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_SPORURI() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SUMA_SPORURI"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property IND_ZI() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("IND_ZI"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property BRUT() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("BRUT"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property SOMAJ() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SOMAJ"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property SANATATE() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SANATATE"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property PENSIE() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("PENSIE"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property NET() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("NET"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property DEDUCERE() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("DEDUCERE"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property IMPOZIT() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("IMPOZIT"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property ALTE_RETINERI() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("ALTE_RETINERI"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property REST_CALCULAT() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("REST_CALCULAT"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property VENIT_IMPOZ() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("VENIT_IMPOZ"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property MARCA() As String
            Get
                ' MARCA is read as a String even if the column holds digits, so comparisons on it
                ' follow text order: "10" comes before "9".
                Dim a As String = CType(StiReport.ChangeType(Me("MARCA"), GetType(String), True), String)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property ZI_1() As Integer
            Get
                ' ZI_1 to ZI_3 are parallel Integer columns read by separate getters; adding a
                ' fourth means a new property with its own column string.
                Dim a As Integer = CType(StiReport.ChangeType(Me("ZI_1"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property ZI_2() As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("ZI_2"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property ZI_3() As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("ZI_3"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property VEN_1() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("VEN_1"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        Public Overridable ReadOnly Property VEN_2() As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("VEN_2"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property

        ''' <summary>
        ''' Unlike VEN_1 and VEN_2, this getter converts to Double, so an expression such as VEN_1 +
        ''' VEN_3 is evaluated in Double rather than Decimal; for example, 0.1 held here is only a
        ''' binary approximation.
        ''' </summary>
        Public Overridable ReadOnly Property VEN_3() As Double
            Get
                Dim a As Double = CType(StiReport.ChangeType(Me("VEN_3"), GetType(Double), True), Double)
                Return a
            End Get
        End Property
    End Class

    #End Region


End Class
