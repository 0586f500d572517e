' Defines four nested typed data sources for the Deviz report: wBC, wMAN, wDE and wMatC. Each is
' bound by name to a table and exposes chosen columns as strongly typed read-only properties. Each
' property reads its column through the data source's default indexer, which returns the value
' from the row the report engine currently has the source positioned on. It then converts that
' value with ChangeType to the declared type. The classes share no state. The column names are
' plain strings that must match the registered table's columns, and every property is Overridable,
' so a derived class can replace how a column is read.
Imports System.Data.SqlClient
Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Typed view of the wBC table, giving DENUMIRE, CANTITATE, PRET, ID and PRET_EAT with the
    ''' types a report expression sees when it references them.
    ''' </summary>
    Public Class wBCDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' The two strings passed to the base constructor identify this source to the report
            ' engine and are kept identical, so renaming the table means changing both and every
            ' expression that refers to wBC.
            MyBase.New("wBC", "wBC")
        End Sub
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' Me("DENUMIRE") fetches the column from the current row, ChangeType converts it
                ' to the target type with its third argument set to True, and CType turns the
                ' Object result into the declared return type; every property below repeats this,
                ' differing only in column name and type.
                Return CType(ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET() As Decimal
            Get
                Return CType(ChangeType(Me("PRET"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ID() As Long
            Get
                Return CType(ChangeType(Me("ID"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                Return CType(ChangeType(Me("PRET_EAT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Same structure as wBCDataSource but bound to wMAN, so its DENUMIRE and ID are read from wMAN
    ''' rows even though the property names match those of wBC.
    ''' </summary>
    Public Class wMANDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' Registers the source under the name wMAN, the name the report's expressions and
            ' bands use to reach these properties.
            MyBase.New("wMAN", "wMAN")
        End Sub
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ORE() As Decimal
            Get
                Return CType(ChangeType(Me("ORE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property TARIF() As Decimal
            Get
                Return CType(ChangeType(Me("TARIF"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ID() As Long
            Get
                Return CType(ChangeType(Me("ID"), GetType(Long), True), Long)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Widest of the four sources: string, Decimal, Long and two Date columns, all read from the
    ''' same current row of wDE.
    ''' </summary>
    Public Class wDEDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("wDE", "wDE")
        End Sub
        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' DATA and DATAINTR are returned as Date values, so any display format is applied
                ' where the report uses the property, not here.
                Return CType(ChangeType(Me("DATA"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property NRMAS() As String
            Get
                Return CType(ChangeType(Me("NRMAS"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property NRKMB() As Decimal
            Get
                Return CType(ChangeType(Me("NRKMB"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                Return CType(ChangeType(Me("DEN_CF"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property SERIES() As String
            Get
                Return CType(ChangeType(Me("SERIES"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' NUMAR is typed Long while SERIES and SERIEM are strings; each property looks its column
        ''' up by the exact string passed to the indexer.
        ''' </summary>
        Public Overridable ReadOnly Property NUMAR() As Long
            Get
                Return CType(ChangeType(Me("NUMAR"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property SERIEM() As String
            Get
                Return CType(ChangeType(Me("SERIEM"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property MARCA() As String
            Get
                Return CType(ChangeType(Me("MARCA"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CULOARE() As String
            Get
                Return CType(ChangeType(Me("CULOARE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CIF() As String
            Get
                Return CType(ChangeType(Me("CIF"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property BANCA() As String
            Get
                Return CType(ChangeType(Me("BANCA"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CONT() As String
            Get
                Return CType(ChangeType(Me("CONT"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ADRESA() As String
            Get
                Return CType(ChangeType(Me("ADRESA"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DATAINTR() As Date
            Get
                Return CType(ChangeType(Me("DATAINTR"), GetType(Date), True), Date)
            End Get
        End Property
   End Class
    ''' <summary>
    ''' Exposes only DENUMIRE and CANTITATE from wMatC; other columns of that table have no typed
    ''' property here and are reachable only through the indexer.
    ''' </summary>
    Public Class wMatCDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' Registers the source under the name wMatC, using the same identical-strings pattern
            ' as the other constructors.
            MyBase.New("wMatC", "wMatC")
        End Sub
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class

End Class
