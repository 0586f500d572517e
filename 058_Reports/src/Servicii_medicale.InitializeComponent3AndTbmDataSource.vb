Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports Stimulsoft.Report.Dictionary

Partial Public Class Servicii_medicale
    Inherits Stimulsoft.Report.StiReport

#Region "StiReport Designer generated code - do not modify"
    Sub InitializeComponent3()

        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.Data1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Data1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Data1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.Data1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Data1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Data1
        Me.ReportSummaryBand1.Page = Me.Page1
        Me.ReportSummaryBand1.Parent = Me.Page1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.ReportSummaryBand1

        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.ReportSummaryBand1

        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.ReportSummaryBand1

        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.ReportSummaryBand1

        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.ReportSummaryBand1

        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.ReportSummaryBand1

        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.ReportSummaryBand1

        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.ReportSummaryBand1

        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.ReportSummaryBand1

        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.ReportSummaryBand1

        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.ReportSummaryBand1

        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.ReportSummaryBand1

        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportSummaryBand1

        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.ReportSummaryBand1

        Me.RectanglePrimitive1.Page = Me.Page1
        Me.RectanglePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        Me.VerticalLinePrimitive13.Page = Me.Page1
        Me.VerticalLinePrimitive13.Parent = Me.Page1
        Me.VerticalLinePrimitive14.Page = Me.Page1
        Me.VerticalLinePrimitive14.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        Me.VerticalLinePrimitive16.Page = Me.Page1
        Me.VerticalLinePrimitive16.Parent = Me.Page1
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        Me.VerticalLinePrimitive18.Page = Me.Page1
        Me.VerticalLinePrimitive18.Parent = Me.Page1
        Me.VerticalLinePrimitive19.Page = Me.Page1
        Me.VerticalLinePrimitive19.Parent = Me.Page1
        Me.VerticalLinePrimitive20.Page = Me.Page1
        Me.VerticalLinePrimitive20.Parent = Me.Page1
        Me.VerticalLinePrimitive21.Page = Me.Page1
        Me.VerticalLinePrimitive21.Parent = Me.Page1
        Me.VerticalLinePrimitive22.Page = Me.Page1
        Me.VerticalLinePrimitive22.Parent = Me.Page1
        Me.VerticalLinePrimitive23.Page = Me.Page1
        Me.VerticalLinePrimitive23.Parent = Me.Page1
        Me.VerticalLinePrimitive24.Page = Me.Page1
        Me.VerticalLinePrimitive24.Parent = Me.Page1
        Me.VerticalLinePrimitive25.Page = Me.Page1
        Me.VerticalLinePrimitive25.Parent = Me.Page1
        Me.VerticalLinePrimitive26.Page = Me.Page1
        Me.VerticalLinePrimitive26.Parent = Me.Page1
        Me.VerticalLinePrimitive27.Page = Me.Page1
        Me.VerticalLinePrimitive27.Parent = Me.Page1
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.Servicii_medicaleWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text58_Sum, Me.Text32_Sum, Me.Text34_Sum, Me.Text35_Sum, Me.Text36_Sum, Me.Text37_Sum, Me.Text38_Sum, Me.Text39_Sum, Me.Text40_Sum, Me.Text41_Sum, Me.Text42_Sum, Me.Text43_Sum, Me.Text45_Sum}
        Me.ReportTitleBand1.Components.Clear()
        Me.ReportTitleBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text12, Me.Text46})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text10})
        Me.PageHeaderBand1.Components.Clear()
        Me.PageHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text28, Me.Text33, Me.Text23, Me.Text24, Me.Text2, Me.Text3, Me.Text7, Me.Text8, Me.Text16, Me.Text19, Me.Text21, Me.Text22, Me.Text25, Me.StartPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.StartPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.EndPointPrimitive1, Me.EndPointPrimitive3, Me.EndPointPrimitive5, Me.EndPointPrimitive6, Me.EndPointPrimitive9, Me.EndPointPrimitive13})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text30, Me.Text1, Me.Text5, Me.Text6, Me.Text9, Me.Text11, Me.Text13, Me.Text15, Me.Text17, Me.Text18, Me.Text20, Me.Text26, Me.Text27, Me.Text29, Me.EndPointPrimitive15, Me.StartPointPrimitive15, Me.StartPointPrimitive16, Me.EndPointPrimitive16, Me.StartPointPrimitive17, Me.EndPointPrimitive17, Me.StartPointPrimitive18, Me.EndPointPrimitive18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive20, Me.HorizontalLinePrimitive2, Me.StartPointPrimitive21, Me.EndPointPrimitive21, Me.StartPointPrimitive22, Me.EndPointPrimitive22, Me.StartPointPrimitive23, Me.EndPointPrimitive23, Me.StartPointPrimitive24, Me.EndPointPrimitive24, Me.StartPointPrimitive25, Me.EndPointPrimitive25, Me.StartPointPrimitive26, Me.EndPointPrimitive26, Me.StartPointPrimitive27, Me.EndPointPrimitive27, Me.StartPointPrimitive28, Me.EndPointPrimitive28, Me.EndPointPrimitive20})
        Me.ReportSummaryBand1.Components.Clear()
        Me.ReportSummaryBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text58, Me.Text31, Me.Text32, Me.Text34, Me.Text35, Me.Text36, Me.Text37, Me.Text38, Me.Text39, Me.Text40, Me.Text41, Me.Text42, Me.Text43, Me.Text45})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitleBand1, Me.PageFooter1, Me.PageHeaderBand1, Me.Data1, Me.ReportSummaryBand1, Me.RectanglePrimitive1, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive18, Me.VerticalLinePrimitive19, Me.VerticalLinePrimitive20, Me.VerticalLinePrimitive21, Me.VerticalLinePrimitive22, Me.VerticalLinePrimitive23, Me.VerticalLinePrimitive24, Me.VerticalLinePrimitive25, Me.VerticalLinePrimitive26, Me.VerticalLinePrimitive27})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.tbm.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("IDMEDIC", "IDMEDIC", "IDMEDIC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMEM", "NUMEM", "NUMEM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL1", "VAL1", "VAL1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL2", "VAL2", "VAL2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL3", "VAL3", "VAL3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL4", "VAL4", "VAL4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL5", "VAL5", "VAL5", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL6", "VAL6", "VAL6", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL7", "VAL7", "VAL7", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL8", "VAL8", "VAL8", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL9", "VAL9", "VAL9", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL10", "VAL10", "VAL10", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL11", "VAL11", "VAL11", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL12", "VAL12", "VAL12", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL13", "VAL13", "VAL13", GetType(Decimal))})
        Me.DataSources.Add(Me.tbm)
        Me.tcol.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("C1", "C1", "C1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C2", "C2", "C2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C3", "C3", "C3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C4", "C4", "C4", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C5", "C5", "C5", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C6", "C6", "C6", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C7", "C7", "C7", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C8", "C8", "C8", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C9", "C9", "C9", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C10", "C10", "C10", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C11", "C11", "C11", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C12", "C12", "C12", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("C13", "C13", "C13", GetType(String))})
        Me.DataSources.Add(Me.tcol)

    End Sub
#End Region

    Partial Public Class tbmDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Typed view of the "tbm" table; each property reads one column of the current row and
        ''' converts it to the type that column is declared with in InitializeComponent3.
        ''' </summary>
        Public Sub New()
            ' The name and alias must both stay "tbm", since the source is registered and referred
            ' to under that name.
            MyBase.New("tbm", "tbm")
        End Sub

        ''' <summary>
        ''' There is no setter, so these properties only read row values; Overridable lets a derived
        ''' source change how one column is read without touching the others.
        ''' </summary>
        Public Overridable ReadOnly Property IDMEDIC() As Long
            Get
                ' The key string must equal the column name registered on tbm, here "IDMEDIC"
                ' declared as Long; a typo or rename on one side only breaks the lookup.
                Return CType(StiReport.ChangeType(Me("IDMEDIC"), GetType(Long), True), Long)
            End Get
        End Property
        Public Overridable ReadOnly Property NUMEM() As String
            Get
                ' The converted value passes through CType to reach the declared String return
                ' type, which matches the String type given to NUMEM in the tbm column list.
                Return CType(StiReport.ChangeType(Me("NUMEM"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL1() As Decimal
            Get
                ' VAL1 to VAL11 repeat this pattern as Decimal, matching their column
                ' declarations, so a new column needs both a matching StiDataColumn and a property
                ' of the same name and type.
                Return CType(StiReport.ChangeType(Me("VAL1"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL2() As Decimal
            Get
                ' The lookup uses the string key, so the order of columns in tbm's AddRange has no
                ' effect here. VAL2 is found by name wherever it sits in that list.
                Return CType(StiReport.ChangeType(Me("VAL2"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL3() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VAL3"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL4() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VAL4"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL5() As Decimal
            Get
                ' For example, a row whose VAL5 column holds 12.50 yields the Decimal 12.50 here,
                ' converted to Decimal and then cast by CType.
                Return CType(StiReport.ChangeType(Me("VAL5"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL6() As Decimal
            Get
                ' Each call looks the column up again instead of keeping a field, so reading VAL6
                ' twice on the same row gives the same value. The result follows the source once
                ' it moves to another row.
                Return CType(StiReport.ChangeType(Me("VAL6"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL7() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VAL7"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL8() As Decimal
            Get
                ' Decimal rather than Double keeps base-10 amounts exact, so adding 0.1 and 0.2
                ' gives exactly 0.3 instead of a binary approximation.
                Return CType(StiReport.ChangeType(Me("VAL8"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL9() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VAL9"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL10() As Decimal
            Get
                ' "VAL10" is its own key, distinct from "VAL1", so each key string must match its
                ' column name character for character.
                Return CType(StiReport.ChangeType(Me("VAL10"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL11() As Decimal
            Get
                ' Like the other getters, this one holds no state between calls, and the Decimal
                ' it returns comes from the row current at the moment of the call.
                Return CType(StiReport.ChangeType(Me("VAL11"), GetType(Decimal), True), Decimal)
            End Get
        End Property
    End Class
End Class
