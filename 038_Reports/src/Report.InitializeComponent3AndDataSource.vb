Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()

        Text45.Parent = PageFooter1
        ReportSummary1.Page = Page1
        ReportSummary1.Parent = Page1
        Text1.Page = Page1
        Text1.Parent = ReportSummary1
        Text8.Page = Page1
        Text8.Parent = ReportSummary1
        Text73.Page = Page1
        Text73.Parent = ReportSummary1
        Text74.Page = Page1
        Text74.Parent = ReportSummary1
        HorizontalLinePrimitive19.Page = Page1
        HorizontalLinePrimitive19.Parent = ReportSummary1
        HorizontalLinePrimitive20.Page = Page1
        HorizontalLinePrimitive20.Parent = ReportSummary1
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender

        Anexa_10.Components.Clear()
        Anexa_10.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text31, Text25, Text32, Text33, Text34, Text35, Text36, Text37, Text38, Text39, Text51, Text52, Text55, Text7, Text9, Text11, Text13, Text14, Text46, Text47, Text26, Text2, Text6, Text29, Text10, Text12, Text30, Text15, Text16, Text19, Text41, Text82, Text83, Text84, Text42, Text85, Text3, Text4, Text5, Text17, Text24, Text53, Text54, Text59, Text56, Text57, Text58, Text61, Text18, Text20, Text21, Text22, Text23, Text27, Text28, Text40, Text43, Text48, Text49, Text50, Text60, Text62, Text63, Text64, Text65, Text66, Text67, Text68, Text69, Text70, Text71, Text72, Text75, Text76, Text77, Text78, Text79, Text80, Text81, Text86, HorizontalLinePrimitive8, HorizontalLinePrimitive6, HorizontalLinePrimitive14, HorizontalLinePrimitive15, HorizontalLinePrimitive16, HorizontalLinePrimitive17, HorizontalLinePrimitive18, HorizontalLinePrimitive21, HorizontalLinePrimitive22, HorizontalLinePrimitive23, HorizontalLinePrimitive1, HorizontalLinePrimitive2, HorizontalLinePrimitive3, HorizontalLinePrimitive4, HorizontalLinePrimitive5, HorizontalLinePrimitive7, HorizontalLinePrimitive9, HorizontalLinePrimitive10, HorizontalLinePrimitive11})
        PageFooter1.Components.Clear()
        PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text44, Text45})
        ReportSummary1.Components.Clear()
        ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text1, Text8, Text73, Text74, HorizontalLinePrimitive19, HorizontalLinePrimitive20})
        Page1.Components.Clear()
        Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Anexa_10, PageFooter1, ReportSummary1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Page1})
        wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("AN", "AN", "AN", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G1", "FN_G1", "FN_G1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G2", "FN_G2", "FN_G2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G3", "FN_G3", "FN_G3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G4", "FN_G4", "FN_G4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G5", "FN_G5", "FN_G5", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOT_RECUP", "TOT_RECUP", "TOT_RECUP", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOT_CUANT_", "TOT_CUANT_", "TOT_CUANT_", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FOND_CONTR", "FOND_CONTR", "FOND_CONTR", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAZ_G1", "CAZ_G1", "CAZ_G1", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAZ_G2", "CAZ_G2", "CAZ_G2", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAZ_G3", "CAZ_G3", "CAZ_G3", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAZ_G4", "CAZ_G4", "CAZ_G4", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAZ_G5", "CAZ_G5", "CAZ_G5", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G11", "FN_G11", "FN_G11", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G22", "FN_G22", "FN_G22", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G23", "FN_G23", "FN_G23", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G41", "FN_G41", "FN_G41", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("FN_G6", "FN_G6", "FN_G6", GetType(Decimal))})
        Me.DataSources.Add(wtbl)
    End Sub

    ''' <summary>
    ''' Exposes the single table the report reads. Each getter looks its column up by name, so the
    ''' strings passed to Me(...) must stay identical to the column names declared in
    ''' InitializeComponent3.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The constructor sets only the table's names. The twenty columns that the getters read
        ''' are declared in InitializeComponent3, and each of the twenty getters below matches one
        ''' of them by name and type.
        ''' </summary>
        Public Sub New()
            ' Both name arguments are "wtbl". A rename here has to be matched by every place that
            ' refers to the table by that name.
            MyBase.New("wtbl", "wtbl")
        End Sub

        ''' <summary>
        ''' The getter's type must agree with the type given for the same column in
        ''' InitializeComponent3. AN, LUNA and the CAZ_ columns are Integer; the amount columns are
        ''' Decimal.
        ''' </summary>
        Public Overridable ReadOnly Property AN() As Integer
            Get
                ' The True argument makes ChangeType turn a null or DBNull cell into the Integer
                ' default (0) instead of failing the cast. Every getter below follows the same
                ' pattern.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("AN"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property LUNA() As Integer
            Get
                ' Because a null cell becomes 0, a row with no month value reads the same as a row
                ' whose month is stored as 0. Code that needs to tell them apart has to check the
                ' raw cell through Me("LUNA") instead.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("LUNA"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' An amount read as Decimal, which keeps money values exact; no binary rounding happens on
        ''' conversion.
        ''' </summary>
        Public Overridable ReadOnly Property FN_G1() As Decimal
            Get
                ' The key is the literal column name, and the lookup happens by string when the
                ' property is read. A typo in the string would therefore not be caught at compile
                ' time.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FN_G2() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FN_G3() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FN_G4() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The class declares no fields of its own, so every getter goes back to Me(...) for the
        ''' value at the time of the call.
        ''' </summary>
        Public Overridable ReadOnly Property FN_G5() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G5"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property TOT_RECUP() As Decimal
            Get
                ' An empty TOT_RECUP cell reads as 0D, so totals built on this getter count it as
                ' zero. For example, cells of 5.25, null and 2.75 read as 5.25, 0 and 2.75 and add
                ' up to 8.00.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TOT_RECUP"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property TOT_CUANT_() As Decimal
            Get
                ' The trailing underscore is part of the stored column name, so both the property
                ' name and the key string keep it. Dropping it from the string would point the
                ' lookup at a different name.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("TOT_CUANT_"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FOND_CONTR() As Decimal
            Get
                ' FOND_CONTR is the last of the three Decimal total columns that sit between FN_G5
                ' and CAZ_G1 in the declared list.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FOND_CONTR"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' A case count read as Integer. A fractional value in the source is converted to Integer
        ''' rather than passed through as a decimal.
        ''' </summary>
        Public Overridable ReadOnly Property CAZ_G1() As Integer
            Get
                ' CAZ_G1 through CAZ_G5 are declared with GetType(Integer) in
                ' InitializeComponent3, which matches the Integer conversion here. A null count
                ' reads as 0.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CAZ_G1"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CAZ_G2() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CAZ_G2"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CAZ_G3() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CAZ_G3"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CAZ_G4() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CAZ_G4"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CAZ_G5() As Integer
            Get
                ' CAZ_G5 closes the run of Integer columns, and the next declared column, FN_G11,
                ' goes back to Decimal.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CAZ_G5"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' These five Decimal columns are declared after the CAZ_ counts. Their names are used
        ''' exactly as stored, so the getters and the column list must keep them unchanged.
        ''' </summary>
        Public Overridable ReadOnly Property FN_G11() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G11"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FN_G22() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G22"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FN_G23() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G23"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property FN_G41() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G41"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' FN_G6 is the last column in the declared list. Every getter is Overridable, so a class
        ''' derived from wtblDataSource can replace how a column is read without changing the column
        ''' list.
        ''' </summary>
        Public Overridable ReadOnly Property FN_G6() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FN_G6"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class

End Class
