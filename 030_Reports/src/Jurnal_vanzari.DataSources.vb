' Gives a Stimulsoft report typed access to two tables, wtbl and wtrec, so report expressions get
' column values in fixed .NET types instead of raw objects. Each nested class derives from
' StiDataTableSource, binds to its table by a fixed name and exposes one read-only property per
' column. Every getter reads the named column from the source's current row and passes it through
' StiReport.ChangeType, so results follow the engine as it moves from row to row. Option Strict
' Off is kept because ChangeType returns Object and each getter hands that back as a typed value
' through an implicit narrowing conversion.
Option Strict Off
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Components

Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport

#Region "Data dictionary"
    ''' <summary>
    ''' Typed wrapper over the wtbl table. It stores no values of its own, so every property
    ''' reflects whichever row the report engine has made current when the property is read.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The constructor is the only place the table name is set, so the data registered for the
        ''' report must use exactly this name for the columns below to resolve.
        ''' </summary>
        Sub New()
            ' Both arguments are the same string: one names the table in the source data and the
            ' other names the source in the report dictionary.
            MyBase.New("wtbl", "wtbl")
        End Sub

        ''' <summary>
        ''' Each getter follows the same two steps: the indexer looks the column up by its name
        ''' string, then ChangeType converts the result to the property's declared type.
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' The column is found by this literal string, not by the property name. Renaming
                ' the property leaves the binding intact, but editing the string changes which
                ' column is read.
                Return StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property CIF() As String
            Get
                Return StiReport.ChangeType(Me("CIF"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' Amount columns are declared as Decimal rather than Double, so sums built from them in
        ''' the report keep exact decimal digits.
        ''' </summary>
        Public Overridable ReadOnly Property SUMA() As Decimal
            Get
                Return StiReport.ChangeType(Me("SUMA"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property BAZA() As Decimal
            Get
                Return StiReport.ChangeType(Me("BAZA"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property TVA() As Decimal
            Get
                Return StiReport.ChangeType(Me("TVA"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR() As String
            Get
                Return StiReport.ChangeType(Me("NUMAR"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' The cast target is Date, so report expressions can use date members and date formatting
        ''' on this value directly.
        ''' </summary>
        Public Overridable ReadOnly Property DATA() As Date
            Get
                Return StiReport.ChangeType(Me("DATA"), GetType(Date), True)
            End Get
        End Property

        ''' <summary>
        ''' Flag-like columns such as TIP are read as Integer. A source value of another numeric
        ''' type is converted by ChangeType before being returned.
        ''' </summary>
        Public Overridable ReadOnly Property TIP() As Integer
            Get
                Return StiReport.ChangeType(Me("TIP"), GetType(Integer), True)
            End Get
        End Property

        ''' <summary>
        ''' ORD0 and ORD1 are read as Long, so values beyond the Integer range still fit.
        ''' </summary>
        Public Overridable ReadOnly Property ORD0() As Long
            Get
                Return StiReport.ChangeType(Me("ORD0"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ORD1() As Long
            Get
                Return StiReport.ChangeType(Me("ORD1"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property BNEEX() As Decimal
            Get
                Return StiReport.ChangeType(Me("BNEEX"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property TNEEX() As Decimal
            Get
                Return StiReport.ChangeType(Me("TNEEX"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property BEX() As Decimal
            Get
                Return StiReport.ChangeType(Me("BEX"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property TEX() As Decimal
            Get
                Return StiReport.ChangeType(Me("TEX"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' This is the second Date column of the table, read the same way as DATA.
        ''' </summary>
        Public Overridable ReadOnly Property DATPI() As Date
            Get
                Return StiReport.ChangeType(Me("DATPI"), GetType(Date), True)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMPI() As Decimal
            Get
                Return StiReport.ChangeType(Me("SUMPI"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' TI is a separate column from TIP, and each reads its own field.
        ''' </summary>
        Public Overridable ReadOnly Property TI() As Integer
            Get
                Return StiReport.ChangeType(Me("TI"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LATOTNEEX() As Integer
            Get
                Return StiReport.ChangeType(Me("LATOTNEEX"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ACTIV() As Integer
            Get
                Return StiReport.ChangeType(Me("ACTIV"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LIV_TARA_B() As Decimal
            Get
                Return StiReport.ChangeType(Me("LIV_TARA_B"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LIV_TARA_T() As Decimal
            Get
                Return StiReport.ChangeType(Me("LIV_TARA_T"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' DOCPI, PRTVA and TIP_DOC come back as String, so comparisons on them in report
        ''' expressions are text comparisons.
        ''' </summary>
        Public Overridable ReadOnly Property DOCPI() As String
            Get
                Return StiReport.ChangeType(Me("DOCPI"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property PROCTVAPI() As Integer
            Get
                Return StiReport.ChangeType(Me("PROCTVAPI"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LIV_NEIMP() As Decimal
            Get
                Return StiReport.ChangeType(Me("LIV_NEIMP"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property TXINV1_B() As Decimal
            Get
                Return StiReport.ChangeType(Me("TXINV1_B"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property TAXARE_INV() As Integer
            Get
                Return StiReport.ChangeType(Me("TAXARE_INV"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LIV_SCUT_FD() As Decimal
            Get
                Return StiReport.ChangeType(Me("LIV_SCUT_FD"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LIV_REGSPEC_TVA() As Decimal
            Get
                Return StiReport.ChangeType(Me("LIV_REGSPEC_TVA"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property PREST_INTRAC_SCDD() As Decimal
            Get
                Return StiReport.ChangeType(Me("PREST_INTRAC_SCDD"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property PREST_INTRAC_SFDD() As Decimal
            Get
                Return StiReport.ChangeType(Me("PREST_INTRAC_SFDD"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LV_INTR_145AD() As Decimal
            Get
                Return StiReport.ChangeType(Me("LV_INTR_145AD"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LV_INTR_145BC() As Decimal
            Get
                Return StiReport.ChangeType(Me("LV_INTR_145BC"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property LIV_SCUT_DD() As Decimal
            Get
                Return StiReport.ChangeType(Me("LIV_SCUT_DD"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' The PRTVA column is typed as String here, not as a number.
        ''' </summary>
        Public Overridable ReadOnly Property PRTVA() As String
            Get
                Return StiReport.ChangeType(Me("PRTVA"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' TIP_DOC is the last column of wtbl. Any new column must follow the same pattern of one
        ''' name string plus one target type.
        ''' </summary>
        Public Overridable ReadOnly Property TIP_DOC() As String
            Get
                Return StiReport.ChangeType(Me("TIP_DOC"), GetType(String), True)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Typed wrapper over the wtrec table, built the same way as the one above.
    ''' </summary>
    Public Class wtrecDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Like the wtbl constructor, this one fixes the dictionary and source names to wtrec, and
        ''' the report's data must use that name.
        ''' </summary>
        Sub New()
            MyBase.New("wtrec", "wtrec")
        End Sub

        ''' <summary>
        ''' TIP, BAZA, TVA and ACTIV repeat column names found in wtbl, but each class reads only
        ''' from its own table and current row, so same-named properties are independent.
        ''' </summary>
        Public Overridable ReadOnly Property TIP() As Integer
            Get
                Return StiReport.ChangeType(Me("TIP"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property BAZA() As Decimal
            Get
                Return StiReport.ChangeType(Me("BAZA"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property TVA() As Decimal
            Get
                Return StiReport.ChangeType(Me("TVA"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' EXPL and EXPLTOT are the text columns of this table.
        ''' </summary>
        Public Overridable ReadOnly Property EXPL() As String
            Get
                Return StiReport.ChangeType(Me("EXPL"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property INVISBT() As Integer
            Get
                Return StiReport.ChangeType(Me("INVISBT"), GetType(Integer), True)
            End Get
        End Property

        ''' <summary>
        ''' TOT is read as Integer, while BAZA and TVA in this table are read as Decimal.
        ''' </summary>
        Public Overridable ReadOnly Property TOT() As Integer
            Get
                Return StiReport.ChangeType(Me("TOT"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property EXPLTOT() As String
            Get
                Return StiReport.ChangeType(Me("EXPLTOT"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property PROC() As Integer
            Get
                Return StiReport.ChangeType(Me("PROC"), GetType(Integer), True)
            End Get
        End Property

        ''' <summary>
        ''' All properties in both classes are Overridable, so a derived class can change how a
        ''' column is produced while keeping the same name and type.
        ''' </summary>
        Public Overridable ReadOnly Property ACTIV() As Integer
            Get
                Return StiReport.ChangeType(Me("ACTIV"), GetType(Integer), True)
            End Get
        End Property

    End Class

#End Region
End Class
