' Exposes the columns of a report data source named "stat" as typed, read-only properties that
' report code can use directly. The nested class derives from the Stimulsoft data-table source and
' fixes its name in the constructor. Each property looks up its column by a literal name through
' the base StiDataSource indexer. It then passes the raw value to StiReport.ChangeType with the
' target type and a True flag, and narrows the result with CType. No value is kept in the class:
' every read goes back to the source, so a property returns whatever the source holds at its
' current position when it is read.
Imports System.Windows.Forms
Imports System
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport
''' <summary>
''' Each property below passes a column name string identical to its own name, and the lookup uses
''' that string, not the property name. A mistyped string breaks only that one column. The
''' properties are Overridable, so a derived source may change how any single column is read without
''' touching the rest.
''' </summary>
Public Class statDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Takes no arguments, so the identity of the source is fixed here rather than chosen by
        ''' the caller.
        ''' </summary>
        Public Sub New()
            ' The same text "stat" is passed for both base constructor arguments, so the source
            ' carries a single identifier.
            MyBase.New("stat", "stat")
        End Sub

        Public Overridable ReadOnly Property NUME() As String
            Get
                ' Casting Me to StiDataSource makes the call resolve to that base type's default
                ' indexer, which takes a column name and returns an Object. ChangeType converts
                ' that Object to the requested type, and the outer CType only narrows its static
                ' type to String.
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("NUME"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property MARCA() As String
            Get
                ' Because nothing is cached, two reads of this property at different source
                ' positions can return different strings.
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("MARCA"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property FUNCTIE() As String
            Get
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("FUNCTIE"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SAL_INC() As Decimal
            Get
                ' The target type is Decimal, so the column value is converted rather than
                ' required to already be Decimal. For example, a column holding the integer 1500
                ' is read back as 1500D.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SAL_INC"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ZILE_LUCRATE() As Decimal
            Get
                ' Read as Decimal rather than Integer, so a fractional value such as 20.5 comes
                ' through without truncation.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ZILE_LUCRATE"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ORE_LUCRATE() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ORE_LUCRATE"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property Z_CM_U() As Decimal
            Get
                ' This property and Z_CM_A differ only in the column string. Both are Decimal, so
                ' swapping the two strings would swap the values with no type error to reveal it.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("Z_CM_U"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property Z_CM_A() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("Z_CM_A"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property Z_CO() As Decimal
            Get
                ' Same lookup-then-convert pattern. The conversion flag True is passed to
                ' ChangeType for every column, so all properties share one conversion rule.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("Z_CO"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SUM_REALIZ() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SUM_REALIZ"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property S_ADAOS_BR() As Decimal
            Get
                ' Decimal keeps exact base-ten fractions, so sums of this column built in report
                ' code do not pick up binary rounding error the way Double would.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("S_ADAOS_BR"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property S_CM_U() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("S_CM_U"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property S_CM_A() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("S_CM_A"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property BRUT_CO() As Decimal
            Get
                ' Reading any property moves nothing. Only the source's own position decides which
                ' row's value is returned, so report code reads a whole row by calling several
                ' properties at one position.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("BRUT_CO"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property PRIMA() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("PRIMA"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_ACORD() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SUMA_ACORD"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property BRUT() As Decimal
            Get
                ' Decimal, like the other amount columns near it. A maintainer changing this to
                ' Double would alter how totals built from it are rounded.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("BRUT"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SOMAJ() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SOMAJ"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property PENSIE() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("PENSIE"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SANATATE() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SANATATE"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property VENIT_NET() As Decimal
            Get
                ' Each getter converts on every read. Reading the same property many times per row
                ' repeats the lookup and conversion each time rather than reusing a stored value.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("VENIT_NET"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property DEDUCERI() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("DEDUCERI"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property VENIT_IMPOZABIL() As Decimal
            Get
                ' Converted to Decimal independently of the columns it may relate to. Nothing in
                ' this class derives one property from another; every value is read straight from
                ' its own column.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("VENIT_IMPOZABIL"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property IMPOZIT() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("IMPOZIT"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property NTREALZ() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("NTREALZ"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property REST_PLATA() As Decimal
            Get
                ' A Decimal read like the others, with no check on sign or range here. Whatever
                ' the column holds is returned after conversion.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("REST_PLATA"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property CARD() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("CARD"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ID_SUBUNIT() As String
            Get
                ' Converted to String, so comparisons on it in report code are text comparisons:
                ' "10" sorts before "9" under an ordinal compare.
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ID_SUBUNIT"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_SUBUNIT() As String
            Get
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("DEN_SUBUNIT"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property CNP() As String
            Get
                ' Kept as String, so content that looks numeric is not parsed, and characters such
                ' as leading zeros survive.
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("CNP"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ORE_NEMOTIV() As Integer
            Get
                ' Unlike ORE_LUCRATE, this column is converted to Integer and cannot carry a
                ' fractional part. When report code adds the two, Visual Basic widens the Integer
                ' and the result is Decimal.
                Dim temp As Integer = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ORE_NEMOTIV"), GetType(Integer), True), Integer)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property LUNA() As Integer
            Get
                ' One of the whole-number columns converted to 32-bit Integer, together with
                ' ORE_NEMOTIV, AN and ZLUNA.
                Dim temp As Integer = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("LUNA"), GetType(Integer), True), Integer)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ALTE_SUME_IMPOZ() As Decimal
            Get
                ' Decimal conversion as for the other amount columns. The property adds nothing
                ' beyond the lookup and type change.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ALTE_SUME_IMPOZ"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ID() As Long
            Get
                ' The only property converted to Long, which gives this column a 64-bit range
                ' where the other whole-number columns use Integer.
                Dim temp As Long = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ID"), GetType(Long), True), Long)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SNOAPTE() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SNOAPTE"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ADRESA() As String
            Get
                ' String like the other text columns. The value is returned as converted, with no
                ' trimming or formatting applied here.
                Dim temp As String = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ADRESA"), GetType(String), True), String)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property PRIMA_NETA() As Decimal
            Get
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("PRIMA_NETA"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property DATA_NAST() As Date
            Get
                ' One of two Date properties, with DATA_ANG. Date is a value type in Visual Basic,
                ' so the getter returns a Date value to the caller and never a null reference.
                Dim temp As Date = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("DATA_NAST"), GetType(Date), True), Date)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property DATA_ANG() As Date
            Get
                ' Same Date conversion as DATA_NAST. Any formatting for display is left to the
                ' report that uses the value.
                Dim temp As Date = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("DATA_ANG"), GetType(Date), True), Date)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property AN() As Integer
            Get
                ' Integer conversion like LUNA. This class does not combine AN and LUNA into a
                ' date; report code that needs one must build it.
                Dim temp As Integer = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("AN"), GetType(Integer), True), Integer)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property ZLUNA() As Integer
            Get
                ' Integer, so any arithmetic on it in report code is whole-number until it meets a
                ' Decimal operand.
                Dim temp As Integer = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("ZLUNA"), GetType(Integer), True), Integer)
                Return temp
            End Get
        End Property

        Public Overridable ReadOnly Property SUM_SOMTEH() As Decimal
            Get
                ' Last mapped column. Typed access to a further column of the table needs a new
                ' property built the same way, with its own exact column string and target type.
                Dim temp As Decimal = CType(Stimulsoft.Report.StiReport.ChangeType(CType(Me, Stimulsoft.Report.Dictionary.StiDataSource)("SUM_SOMTEH"), GetType(Decimal), True), Decimal)
                Return temp
            End Get
        End Property

    End Class
End Class
