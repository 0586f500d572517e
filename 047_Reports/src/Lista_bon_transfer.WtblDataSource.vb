' Extends the Stimulsoft report with a nested, strongly typed data source registered under the
' name "wtbl". Each read-only property looks up one column by its exact name through Item, passes
' the raw value to ChangeType and casts the result to the declared type, so report expressions get
' typed values instead of Object. The properties keep no state of their own. What they return
' depends on the row the base data source is currently positioned on.
Partial Public Class Lista_bon_transfer
    Inherits Stimulsoft.Report.StiReport

#Region "wtbl DataSource"
    ''' <summary>
    ''' Row access comes from StiDataTableSource, and every property below repeats one
    ''' lookup-and-convert pattern. To add a column, copy a property and change its name string and
    ''' target type.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Both base constructor arguments are the string "wtbl", the same name the report uses
            ' for this source.
            MyBase.New("wtbl", "wtbl")
        End Sub

        ''' <summary>
        ''' The outer CType only unboxes the Object that ChangeType returns. The actual conversion
        ''' to Decimal happens inside ChangeType.
        ''' </summary>
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return CType(ChangeType(Me.Item("PRET_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(ChangeType(Me.Item("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return CType(ChangeType(Me.Item("ID_PROD"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property PR_DENUMIRE() As String
            Get
                Return CType(ChangeType(Me.Item("PR_DENUMIRE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(ChangeType(Me.Item("UM"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Unlike POZ, which is Int32, this value is converted to Long, so numbers wider than 32
        ''' bits keep their value.
        ''' </summary>
        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                Return CType(ChangeType(Me.Item("NR_DOC"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Return CType(ChangeType(Me.Item("ID_GEST"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The key string must match the bound column name exactly, here "DATA".
        ''' </summary>
        Public Overridable ReadOnly Property DATA() As Date
            Get
                Return CType(ChangeType(Me.Item("DATA"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                Return CType(ChangeType(Me.Item("DEN_CF"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CType(ChangeType(Me.Item("DEN_GEST"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(ChangeType(Me.Item("CONT_PROD"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property EXPLICATII() As String
            Get
                Return CType(ChangeType(Me.Item("EXPLICATII"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property POZ() As Int32
            Get
                Return CType(ChangeType(Me.Item("POZ"), GetType(Int32), True), Int32)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_GEST_DEST() As String
            Get
                Return CType(ChangeType(Me.Item("ID_GEST_DEST"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_GEST_DEST() As String
            Get
                Return CType(ChangeType(Me.Item("DEN_GEST_DEST"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                ' Converted to Decimal exactly like PRET_I, through the same ChangeType call.
                Return CType(ChangeType(Me.Item("PRET_EAT"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

#End Region 'wtbl DataSource

End Class
