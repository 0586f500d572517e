' Declares, inside the partial report class, two data-source classes that give typed, read-only
' access to the columns of the tables named wtbl and wtrec. Each class derives from the library's
' data-table source and is built with its table name. Each property looks up its column by a
' string key in the current row through the inherited indexer, then converts the raw value with
' StiReport.ChangeType to the declared type. The classes keep no state beyond the base class, so a
' property returns values from whatever row its source is on when read.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.ComponentModel

Partial Public Class Jurnal_cumparari
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Typed view of wtbl with 38 column properties: 23 Decimal, 6 String, 5 Integer, 2 Long and 2
    ''' Date.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        ''' <summary>
        ''' The base constructor gets the same name twice, and nothing else is set up here, so no
        ''' column is touched until a property is read.
        ''' </summary>
        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub
#Region "Columns"
        
        ''' <summary>
        ''' Every getter here and in wtrec follows one pattern: Me("NAME") fetches that column from
        ''' the current row, and ChangeType, called with True as its third argument, converts it.
        ''' Because the key is a literal string, renaming a column in the data means editing the
        ''' matching literal too.
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE As String
            Get
                ' ChangeType returns Object, so CType narrows it to String; the local only carries
                ' that result to the Return.
                Dim a As String = CType(StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' Every property is Overridable, so a derived source can replace a getter with computed
        ''' data while callers keep the same member name and type.
        ''' </summary>
        Public Overridable ReadOnly Property CIF As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("CIF"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' SUMA is the first of 23 Decimal columns in this class; Decimal keeps exact base-10
        ''' amounts, e.g. 0.10 + 0.20 gives exactly 0.30 where Double would not.
        ''' </summary>
        Public Overridable ReadOnly Property SUMA As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SUMA"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' BAZA and TVA also exist in wtrec with the same types, but each instance reads only its
        ''' own source's row.
        ''' </summary>
        Public Overridable ReadOnly Property BAZA As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("BAZA"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TVA As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TVA"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property NUMAR As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("NUMAR"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' If ChangeType hands back Nothing, VB's CType to a value type yields that type's default
        ''' instead of throwing. Date then comes out as midnight on 1 January 0001, and numeric
        ''' properties come out as 0.
        ''' </summary>
        Public Overridable ReadOnly Property DATA As Date
            Get
                Dim a As Date = CType(StiReport.ChangeType(Me("DATA"), GetType(Date), True), Date)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' TIP is a 32-bit Integer, so values beyond about ±2.1 billion cannot be represented;
        ''' TIP_DOC is a separate String column.
        ''' </summary>
        Public Overridable ReadOnly Property TIP As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("TIP"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' ORD0 and ORD1 are the only 64-bit Long columns; a value such as 3,000,000,000 fits here
        ''' but would overflow the Integer properties.
        ''' </summary>
        Public Overridable ReadOnly Property ORD0 As Long
            Get
                Dim a As Long = CType(StiReport.ChangeType(Me("ORD0"), GetType(Long), True), Long)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property ORD1 As Long
            Get
                Dim a As Long = CType(StiReport.ChangeType(Me("ORD1"), GetType(Long), True), Long)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' BNEEX, TNEEX, BEX and TEX follow the same Decimal read-and-convert pattern as SUMA.
        ''' </summary>
        Public Overridable ReadOnly Property BNEEX As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("BNEEX"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TNEEX As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TNEEX"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property BEX As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("BEX"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TEX As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TEX"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' DATPI is the second Date column and gets the same default-Date result as DATA when the
        ''' conversion yields Nothing.
        ''' </summary>
        Public Overridable ReadOnly Property DATPI As Date
            Get
                Dim a As Date = CType(StiReport.ChangeType(Me("DATPI"), GetType(Date), True), Date)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property SUMPI As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("SUMPI"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' TI, LATOTNEEX and ACTIV are Integer columns, so the Nothing case gives 0, which can't be
        ''' told apart from a stored 0.
        ''' </summary>
        Public Overridable ReadOnly Property TI As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("TI"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property LATOTNEEX As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("LATOTNEEX"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property ACTIV As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("ACTIV"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' Every property from here through INTRACOM_NEIMP is Decimal, except DOCPI (String) and
        ''' PROCTVAPI (Integer).
        ''' </summary>
        Public Overridable ReadOnly Property AC_TARA_SCUT As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("AC_TARA_SCUT"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property AC_TARA_B As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("AC_TARA_B"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property AC_TARA_T As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("AC_TARA_T"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property AC_IM_B As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("AC_IM_B"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property AC_IM_T As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("AC_IM_T"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' For String properties CType leaves Nothing as Nothing, so code using DOCPI, DENUMIRE,
        ''' CIF, NUMAR, PRTVA or TIP_DOC must allow for a Nothing result.
        ''' </summary>
        Public Overridable ReadOnly Property DOCPI As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("DOCPI"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' PROCTVAPI is read as Integer, so a fractional stored value would come through only as
        ''' far as ChangeType and CType convert it to a whole number.
        ''' </summary>
        Public Overridable ReadOnly Property PROCTVAPI As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("PROCTVAPI"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' The TXINV and INTRACOM pairs are independent Decimal columns; no getter here combines or
        ''' checks them against one another.
        ''' </summary>
        Public Overridable ReadOnly Property TXINV1_B As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TXINV1_B"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TXINV1_T As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TXINV1_T"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TXINV2_B As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TXINV2_B"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TXINV2_T As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TXINV2_T"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property INTRACOM_BN_B As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("INTRACOM_BN_B"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property INTRACOM_BN_T As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("INTRACOM_BN_T"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property INTRACOM_SV_B As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("INTRACOM_SV_B"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property INTRACOM_SV_T As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("INTRACOM_SV_T"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property INTRACOM_SCUT As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("INTRACOM_SCUT"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property INTRACOM_NEIMP As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("INTRACOM_NEIMP"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' PRTVA is read as String even though other columns nearby are numeric, so any arithmetic
        ''' on it needs an explicit conversion by the caller.
        ''' </summary>
        Public Overridable ReadOnly Property PRTVA As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("PRTVA"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' TIP_DOC is the last wtbl column; adding a column means adding another property with the
        ''' same read-and-convert pattern.
        ''' </summary>
        Public Overridable ReadOnly Property TIP_DOC As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("TIP_DOC"), GetType(String), True), String)
                Return a
            End Get
        End Property
#End Region
    End Class

    ''' <summary>
    ''' Typed view of wtrec with 9 properties: 5 Integer, 2 Decimal and 2 String. Its TIP, BAZA, TVA
    ''' and ACTIV mirror the wtbl names and types but come from a separate source and row.
    ''' </summary>
    Public Class wtrecDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        ''' <summary>
        ''' Like wtbl, the table name is passed twice to the base constructor and no columns are
        ''' resolved here.
        ''' </summary>
        Public Sub New()
            MyBase.New("wtrec", "wtrec")
        End Sub
#Region "Columns"
        
        ''' <summary>
        ''' TIP here is Integer as in wtbl; with no conversion result it reads as 0.
        ''' </summary>
        Public Overridable ReadOnly Property TIP As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("TIP"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' BAZA and TVA are the only Decimal columns in wtrec.
        ''' </summary>
        Public Overridable ReadOnly Property BAZA As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("BAZA"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TVA As Decimal
            Get
                Dim a As Decimal = CType(StiReport.ChangeType(Me("TVA"), GetType(Decimal), True), Decimal)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' EXPL and EXPLTOT are the String columns of wtrec and can come back as Nothing, unlike
        ''' the Integer columns.
        ''' </summary>
        Public Overridable ReadOnly Property EXPL As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("EXPL"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' INVISBT and TOT are Integer, so they return 0 when the conversion yields Nothing.
        ''' </summary>
        Public Overridable ReadOnly Property INVISBT As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("INVISBT"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property TOT As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("TOT"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        Public Overridable ReadOnly Property EXPLTOT As String
            Get
                Dim a As String = CType(StiReport.ChangeType(Me("EXPLTOT"), GetType(String), True), String)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' PROC is a whole-number Integer column and follows the same pattern as the others.
        ''' </summary>
        Public Overridable ReadOnly Property PROC As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("PROC"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
        
        ''' <summary>
        ''' ACTIV closes the wtrec columns and reads independently of the ACTIV property in wtbl.
        ''' </summary>
        Public Overridable ReadOnly Property ACTIV As Integer
            Get
                Dim a As Integer = CType(StiReport.ChangeType(Me("ACTIV"), GetType(Integer), True), Integer)
                Return a
            End Get
        End Property
#End Region
    End Class
End Class
