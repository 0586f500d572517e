Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Typed view over the "stoc" table: each property reads the current row's column of the
    ''' same name, as registered in InitializeComponent3.
    ''' </summary>
    Public Class stocDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Passes "stoc" as both constructor names, so the report-side name and the table name stay
        ''' the same.
        ''' </summary>
        Public Sub New()
            MyBase.New("stoc", "stoc")
        End Sub

        Public Overridable ReadOnly Property CANT() As Decimal
            Get
                ' Me("CANT") fetches the current row's raw value by column name.
                ' StiReport.ChangeType coerces it to Decimal, and CType only unboxes the result.
                ' Every property below repeats this read-convert-cast pattern with its own column
                ' name and target type.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANT"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The String target here matches the System.String type that InitializeComponent3
        ''' registers for DENUMIRE. If a column's registered type changes, the type here must change
        ''' with it.
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_GEST"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("UM"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' INTRARE and IESIRE are both read as Decimal, matching their registered System.Decimal
        ''' columns.
        ''' </summary>
        Public Overridable ReadOnly Property INTRARE() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("INTRARE"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property IESIRE() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IESIRE"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_I"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' PRET_EA is converted the same way as PRET_I; the two differ only in the column name
        ''' passed to the indexer.
        ''' </summary>
        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' This is Integer, matching the Int32 that InitializeComponent3 registers for
        ''' stoc.ID_GEST. The wtrec source registers its own ID_GEST as Int64, so values taken from
        ''' the two sources differ in type.
        ''' </summary>
        Public Overridable ReadOnly Property ID_GEST() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_GEST"), GetType(Integer), True), Integer)
            End Get
        End Property
    End Class

End Class
