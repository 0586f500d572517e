' Gives the report typed, read-only access to two tabular data sources, one bound under the name
' "wtbl" and one under "rec". Each nested class derives from the Stimulsoft table source and
' exposes one property per column. Every getter reads the column of the row the source is
' currently on through the base indexer, converts it with StiReport.ChangeType, and casts the
' result to the property's type. Nothing is cached or shared between the two classes, so each read
' re-fetches and re-converts the value, and the row it sees depends on where the report engine has
' positioned the source.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Typed view of the "wtbl" source with 26 columns: 13 String, 8 Decimal, 2 Long, 2 Date and 1
    ''' Integer. Each property name matches its column key exactly. Renaming a property without
    ''' changing the string in its getter leaves the property reading the old column.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' The same identifier is passed as both base constructor arguments. Changing one
            ' without the other would make the two differ.
            MyBase.New("wtbl", "wtbl")
        End Sub
        ''' <summary>
        ''' Every getter below follows this pattern, and only the column key and target type change.
        ''' Being Overridable, a derived source may replace how any single column is read.
        ''' </summary>
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                ' Me("PRET_I") returns the raw cell as Object. ChangeType converts it to Decimal,
                ' with the flag passed as True in every getter of both classes. The outer CType
                ' then only casts the converted Object to the declared type, so a cell holding the
                ' Double 12.5 is returned as the Decimal 12.5.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                ' For String columns the conversion still runs, so a numeric cell such as 1001
                ' comes back as the text "1001" instead of failing the cast.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_CF"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("UM"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property NR_FACT() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_FACT"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_GEST"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DATA_FACT() As Date
            Get
                ' Date columns go through the same conversion to Date, so a cell already holding a
                ' date-time passes through, and other values depend on what ChangeType can turn
                ' into a Date.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_FACT"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_CF() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_CF"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EAT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EA"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ADAOS() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ADAOS"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                ' Whole-number identifiers are read as Long. A fractional or out-of-range cell is
                ' handled by ChangeType before the cast, not by this getter.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property DPRODUS() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DPRODUS"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DATA() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property P_TVA_I() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("P_TVA_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_PROD() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property GS_DEN() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("GS_DEN"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property POZ() As Integer
            Get
                ' POZ is the only column read as Integer, so a value beyond the Int32 range cannot
                ' be represented here even though NR_DOC and ID_PROD use Long.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("POZ"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property DENSOFER() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENSOFER"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DENINTOCFC() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENINTOCFC"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property NRMASINA() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NRMASINA"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property GESTIONAR() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("GESTIONAR"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property TVAPZ() As Decimal
            Get
                ' Each amount column in both classes, this one included, is read as Decimal, which
                ' keeps the values exact in base ten when the report adds them up.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TVAPZ"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property DENFC() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENFC"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property BZPZ() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BZPZ"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Typed view of the "rec" source with 10 columns. Every one of them also appears in wtbl under
    ''' the same key and with the same .NET type, so an expression written against one source's
    ''' numeric columns reads the same way against the other. The two classes share no code, so a
    ''' type change must be made in both.
    ''' </summary>
    Public Class recDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' Binds under "rec" in the same way as wtbl, with the same identifier given for both
            ' constructor arguments.
            MyBase.New("rec", "rec")
        End Sub

        Public Overridable ReadOnly Property P_TVA_I() As Decimal
            Get
                ' Identical in key, type and conversion to the wtbl property of the same name. The
                ' value comes from whichever row the rec source is on, which is independent of
                ' wtbl's current row.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("P_TVA_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EAT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EA"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                ' Long, as in wtbl, so document numbers read from either source compare without a
                ' widening step.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_PROD() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property ADAOS() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ADAOS"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property TVAPZ() As Decimal
            Get
                ' TVAPZ and BZPZ are read independently. This class computes nothing from one
                ' column to the other, so any relation between them comes from the data itself.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TVAPZ"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property BZPZ() As Decimal
            Get
                ' The final column of rec, converted and cast to Decimal the same way as the rest.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BZPZ"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class
End Class
