' Declares typed accessors that report expressions use to read rows of two Stimulsoft data tables,
' wtbl and tbm. Each property looks up one column of the source's current row by name, passes the
' raw value through StiReport.ChangeType to the declared type, and casts the result. From a wtbl
' row, the RelMed relation leads to a parent row. That parent row is wrapped in
' ParentRelMedRelation, which exposes the same typed ID, NUMEM and ALES columns that tbm exposes.
#Region "Imports"
Imports System.Drawing
Imports System.ComponentModel
#End Region

Partial Public Class Servicii_medicale
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Holds no state of its own; every property reads through the row given to the constructor, so
    ''' an instance always reflects that row's current values.
    ''' </summary>
    Public Class ParentRelMedRelation
        Inherits Stimulsoft.Report.Dictionary.StiDataRow

#Region "Fields"
#End Region

#Region "Properties"
        ''' <summary>
        ''' The wrapped row goes to the base constructor, and the Me("...") lookups in the
        ''' properties below read from it.
        ''' </summary>
        Public Sub New(ByVal dataRow As Stimulsoft.Report.Dictionary.StiDataRow)
		MyBase.New(dataRow)

#Region "Fields_INIT"
#End Region

        End Sub

        Public Overridable ReadOnly Property ID() As Long
            Get
                ' The column name string must match the dictionary column exactly. ChangeType does
                ' the conversion, and CType only narrows the Object it returns to Long.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property NUMEM() As [String]
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NUMEM"), GetType([String]), True), [String])
            End Get
        End Property

        Public Overridable ReadOnly Property ALES() As Int16
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ALES"), GetType(Int16), True), Int16)
            End Get
        End Property
#End Region

    End Class

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

#Region "Fields"
#End Region

#Region "Properties"
        Public Sub New()
		' Both constructor arguments are wtbl, so the column lookups and the RelMed parent lookup
		' below resolve against the source registered under that name.
		MyBase.New("wtbl", "wtbl")

#Region "Fields_INIT"
#End Region

        End Sub

        Public Overridable ReadOnly Property NUMEP() As [String]
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NUMEP"), GetType([String]), True), [String])
            End Get
        End Property

        Public Overridable ReadOnly Property CANT() As Int32
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANT"), GetType(Int32), True), Int32)
            End Get
        End Property

        Public Overridable ReadOnly Property PRET() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DENSE() As [String]
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENSE"), GetType([String]), True), [String])
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As DateTime
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA"), GetType(DateTime), True), DateTime)
            End Get
        End Property

        Public Overridable ReadOnly Property DENPR() As [String]
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENPR"), GetType([String]), True), [String])
            End Get
        End Property

        Public Overridable ReadOnly Property IDPREST() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IDPREST"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property IDMEDIC() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IDMEDIC"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property IDSERV() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IDSERV"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property VAL() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("VAL"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property RelMed() As ParentRelMedRelation
		    Get
                ' Each read asks the base source for the parent of the current row through the
                ' relation named RelMed and wraps it in a new ParentRelMedRelation. The result
                ' therefore follows whichever wtbl row is current when the property is read.
                Return New ParentRelMedRelation(Me.GetParentData("RelMed"))
            End Get
        End Property
#End Region

    End Class

    ''' <summary>
    ''' Typed view of the tbm table. Its column names and types repeat those of
    ''' ParentRelMedRelation, so a change to one column's type belongs in both classes.
    ''' </summary>
    Public Class tbmDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

#Region "Fields"
#End Region

#Region "Properties"
        Public Sub New()
		MyBase.New("tbm", "tbm")

#Region "Fields_INIT"
#End Region

        End Sub

        ''' <summary>
        ''' As with the other accessors, ID is re-read and re-converted on every access; nothing is
        ''' cached between reads.
        ''' </summary>
        Public Overridable ReadOnly Property ID() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property NUMEM() As [String]
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NUMEM"), GetType([String]), True), [String])
            End Get
        End Property

        Public Overridable ReadOnly Property ALES() As Int16
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ALES"), GetType(Int16), True), Int16)
            End Get
        End Property
#End Region

    End Class

End Class
