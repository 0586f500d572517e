' Exposes three tables the report reads, stoc, wtrec and wtrec1, as typed data sources nested in
' the report's partial class. Each nested class registers itself under a fixed table name in its
' constructor and then offers one read-only property per column. Every property reads the named
' column of the current row through the default indexer and converts it with StiReport.ChangeType
' to the declared type, so report expressions get typed values instead of raw objects. The three
' classes share no state, and each depends only on the rows loaded into its own table.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Partial Public Class Lista_stoc
    Inherits StiReport

    ''' <summary>
    ''' Data source for the stoc table, whose columns mix text such as DENUMIRE, ID_PROD and UM with
    ''' decimal amounts and integer ids.
    ''' </summary>
    Public Class stocDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' The same string is passed as both the source name and the data source name, so the
            ' column lookups below depend on the loaded table carrying this name.
            MyBase.New("stoc", "stoc")
        End Sub

        ''' <summary>
        ''' Every property follows this pattern: Me("CANT") fetches the raw value of the current
        ''' row, ChangeType converts it to Decimal with its third argument set to True, and CType
        ''' narrows the returned Object to the property type. The string must match the column name
        ''' in the loaded table.
        ''' </summary>
        Public Overridable ReadOnly Property CANT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CANT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return CType(StiReport.ChangeType(Me("ID_PROD"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_GEST"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(StiReport.ChangeType(Me("UM"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property INTRARE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("INTRARE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property IESIRE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("IESIRE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PRET_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PRET_EA"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' ID_GEST is converted to Integer here but to Long in wtrec, so the same column name
        ''' yields values of different types in the two sources.
        ''' </summary>
        Public Overridable ReadOnly Property ID_GEST() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ID_GEST"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property ALES() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ALES"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property COD_REPER() As String
            Get
                Return CType(StiReport.ChangeType(Me("COD_REPER"), GetType(String), True), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Data source for wtrec, which pairs ID_GEST and TIP_DOC with the two decimal values VALI and
    ''' VALE.
    ''' </summary>
    Public Class wtrecDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            MyBase.New("wtrec", "wtrec")
        End Sub

        Public Overridable ReadOnly Property ID_GEST() As Long
            Get
                Return CType(StiReport.ChangeType(Me("ID_GEST"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property TIP_DOC() As String
            Get
                Return CType(StiReport.ChangeType(Me("TIP_DOC"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property VALI() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VALI"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VALE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VALE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' wtrec1 has the TIP_DOC, VALI and VALE columns of wtrec but no ID_GEST, so nothing in this
    ''' class links its rows to an ID_GEST value.
    ''' </summary>
    Public Class wtrec1DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            MyBase.New("wtrec1", "wtrec1")
        End Sub

        Public Overridable ReadOnly Property TIP_DOC() As String
            Get
                Return CType(StiReport.ChangeType(Me("TIP_DOC"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property VALI() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VALI"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VALE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VALE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class
End Class
