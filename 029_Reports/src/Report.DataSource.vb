' Supplies a Stimulsoft report with a typed view of the table registered as "wtbl", as a data
' source class nested in the partial Report class. Each read-only property reads one column of the
' source's current row by its column name through the base class indexer. It then passes that raw
' value to StiReport.ChangeType with the target type and casts the result. Report expressions can
' therefore use values such as quantities, dates and product ids without converting them
' themselves.
Imports System.Drawing
Imports System.ComponentModel
Imports System
Imports System.Windows.Forms
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " wtblDataSource "
    ''' <summary>
    ''' Builds on StiDataTableSource, which supplies the row access the properties rely on; the
    ''' properties only add typing on top of it.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

#Region " Constructor "
        Public Sub New()
            ' Passes the same string for both base constructor arguments, so the table is matched
            ' and named identically in the report dictionary.
            MyBase.New("wtbl", "wtbl")
        End Sub
#End Region

#Region " Properties "

        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                ' The string key must match the source column name exactly, since the lookup goes
                ' by that key and not by the property name. Renaming a property leaves the column
                ' it reads unchanged. Every property is Overridable, so a derived source can
                ' replace how any single column is read.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DFUR() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DFUR"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DOC_NR() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DOC_NR"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_GEST"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DOC_DATA() As Date
            Get
                ' ChangeType converts the raw value to Date first, so CType here only casts an
                ' object that already holds the target type.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DOC_DATA"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property VAL_INV() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("VAL_INV"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property NR_DOC() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_DOC"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD() As Long
            Get
                ' ID_PROD is the only column read as Long; CANTITATE, VAL_INV and TVA_UNITAR_NIR
                ' are read as Decimal.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property GS_DEN() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("GS_DEN"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property NR_INV() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_INV"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TVA_UNITAR_NIR() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TVA_UNITAR_NIR"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_MF() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CONT_MF"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DOC_INTR() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DOC_INTR"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property NIR_NR() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NIR_NR"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property NIR_DATA() As Date
            Get
                ' Besides DOC_DATA, this is the only other column read as Date; all remaining
                ' columns are read as String.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NIR_DATA"), GetType(Date), True), Date)
            End Get
        End Property

#End Region

    End Class
#End Region

End Class
