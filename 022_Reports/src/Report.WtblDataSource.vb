' Exposes the columns of a report data table registered as wtbl as strongly typed, read-only
' properties for report expressions. Each property looks up its column by name through the
' inherited indexer, converts the raw value with ChangeType to the declared type, then casts it.
' The class keeps no state of its own, so every read reflects the row the base data source
' currently holds.
Imports Stimulsoft.Report
Imports Stimulsoft.Base.Drawing
Imports System.Drawing.Printing
Partial Public Class Report
    Inherits StiReport
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Sub New()
            ' Passes wtbl as both the source name and its alias, so the dictionary and expressions
            ' refer to it by the same name.
            MyBase.New("wtbl", "wtbl")
        End Sub
        Public Overridable ReadOnly Property NUME() As String
            Get
                Return CType(ChangeType(Me("NUME"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CNP() As Long
            Get
                ' CNP is read as a Long, so its stored value must be convertible by ChangeType to
                ' a 64-bit integer.
                Return CType(ChangeType(Me("CNP"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property BULETIN_SERIE() As String
            Get
                Return CType(ChangeType(Me("BULETIN_SERIE"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property BULETIN_NR() As String
            Get
                Return CType(ChangeType(Me("BULETIN_NR"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DATA_ANG() As Date
            Get
                ' Date columns go through ChangeType to Date before the cast, like the other typed
                ' columns.
                Return CType(ChangeType(Me("DATA_ANG"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property DATA_LICH() As Date
            Get
                Return CType(ChangeType(Me("DATA_LICH"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property AN() As Integer
            Get
                Return CType(ChangeType(Me("AN"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property BZCAM() As Long
            Get
                ' BZCAM and BAZA_SOMAJ use Long like CNP, while the month and year counters below
                ' use Integer.
                Return CType(ChangeType(Me("BZCAM"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property BAZA_SOMAJ() As Long
            Get
                Return CType(ChangeType(Me("BAZA_SOMAJ"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property VEC_LUNI() As Integer
            Get
                Return CType(ChangeType(Me("VEC_LUNI"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property VEC_ANI() As Integer
            Get
                Return CType(ChangeType(Me("VEC_ANI"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property LUNA() As Integer
            Get
                ' Adding a column means adding a property of this same form, with a key matching
                ' the column name and a matching target type.
                Return CType(ChangeType(Me("LUNA"), GetType(Integer), True), Integer)
            End Get
        End Property
    End Class
End Class
