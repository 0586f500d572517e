' Defines a Stimulsoft report that reads its data from a source named "wtbl". The nested data
' source class exposes each column of the current row as a read-only typed property. Each property
' converts the raw cell value with StiReport.ChangeType, so report expressions can use the fields
' without casting.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Lista_retineri
    Inherits StiReport

    ''' <summary>
    ''' Sets up the report by calling InitializeComponent, the constructor's only step.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Busses "

    Public Class wtblDataSource
        Inherits StiDataTableSource
        Public Sub New()
            ' Both the name and the alias are "wtbl"; every property below reads a column of the
            ' row this source exposes.
            MyBase.New("wtbl", "wtbl")
        End Sub
        Public Overridable ReadOnly Property MARCA() As String
            Get
                ' Me("MARCA") fetches the current row's cell, ChangeType converts it to String,
                ' and CType then only narrows the returned Object.
                Return CType(StiReport.ChangeType(Me("MARCA"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property NUME() As String
            Get
                Return CType(StiReport.ChangeType(Me("NUME"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ID_PERS() As Int64
            Get
                Return CType(StiReport.ChangeType(Me("ID_PERS"), GetType(Int64), True), Int64)
            End Get
        End Property
        Public Overridable ReadOnly Property DENRETIN() As String
            Get
                Return CType(StiReport.ChangeType(Me("DENRETIN"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property SP() As String
            Get
                Return CType(StiReport.ChangeType(Me("SP"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Decimal keeps monetary amounts exact, unlike a floating-point type.
        ''' </summary>
        Public Overridable ReadOnly Property RETINUT_LUNA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("RETINUT_LUNA"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property RAMAS() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("RAMAS"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class

#End Region
End Class
