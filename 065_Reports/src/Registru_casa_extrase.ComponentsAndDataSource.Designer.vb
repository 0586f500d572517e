Imports System.ComponentModel
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public PageHeader2 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Panel5 As Stimulsoft.Report.Components.StiPanel
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text131 As Stimulsoft.Report.Components.StiText
    Public Text132 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Panel6 As Stimulsoft.Report.Components.StiPanel
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text68 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Panel4 As Stimulsoft.Report.Components.StiPanel
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public ReportSummary2 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text155 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public wtbl As wtblDataSource
    Public Sub InitializeComponent3()
        VerticalLinePrimitive7.Parent = Page1

        AddHandler EndRender, AddressOf Raport_gestiuneWordsToEnd__EndRender

        ReportTitle1.Components().Clear()
        ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text2, Text46, Text27, Text47, Text30, Text18, Text35, Text44, Text45, Text49})

        PageFooter1.Components().Clear()
        PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text50, Text51})

        PageHeader1.Components().Clear()
        PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text3, Text4, Text5, Text6, Text9, Text10, Text32, HorizontalLine1, StartPointPrimitive1, EndPointPrimitive1, StartPointPrimitive2, StartPointPrimitive3, StartPointPrimitive4, StartPointPrimitive7, StartPointPrimitive8, StartPointPrimitive10, EndPointPrimitive2, EndPointPrimitive3, EndPointPrimitive4, EndPointPrimitive7, EndPointPrimitive8, EndPointPrimitive10, HorizontalLinePrimitive1, HorizontalLine2})

        Panel2.Components().Clear()
        Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text25, Text26})

        PageHeader2.Components().Clear()
        PageHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Panel2})

        Panel5.Components().Clear()
        Panel5.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text58, Text59})

        GroupHeader1.Components().Clear()
        GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text37, Text38, Text40, Text42, Panel5, Text60, Text8, Text29, Text7, Text33, Text34, Text36, Text39, Text41, Text43, Text131, Text132, Text48, HorizontalLinePrimitive2, HorizontalLinePrimitive3, StartPointPrimitive5, StartPointPrimitive6, StartPointPrimitive9, StartPointPrimitive11, StartPointPrimitive12, StartPointPrimitive13, StartPointPrimitive14, HorizontalLinePrimitive4, EndPointPrimitive5, EndPointPrimitive6, EndPointPrimitive9, EndPointPrimitive11, EndPointPrimitive12, EndPointPrimitive13, EndPointPrimitive14})

        Data1.Components().Clear()
        Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text1, Text12, Text13, Text14, Text17, Text11, Text15})

        Panel1.Components().Clear()
        Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text20, Text21, Text22, Text23, Text16, Text19})

        Panel6.Components().Clear()
        Panel6.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text65, Text68, Text64})

        GroupFooter1.Components().Clear()
        GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Panel1, Panel6})

        Panel4.Components().Clear()
        Panel4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text31})

        ReportSummary1.Components().Clear()
        ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Panel4, Text24, Text28})

        ReportSummary2.Components().Clear()
        ReportSummary2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text154, Text155, Text63})

        Page1.Components().Clear()
        Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {ReportTitle1, PageFooter1, PageHeader1, PageHeader2, GroupHeader1, Data1, GroupFooter1, ReportSummary1, ReportSummary2, VerticalLine1, VerticalLine2, VerticalLine4, VerticalLine6, VerticalLine11, VerticalLine12, VerticalLine5, VerticalLinePrimitive1, VerticalLinePrimitive2, VerticalLinePrimitive3, VerticalLinePrimitive4, VerticalLinePrimitive5, VerticalLinePrimitive6, VerticalLinePrimitive7})

        Pages().Clear()
        Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Page1})

        wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "NUMAR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_DOC", "TIP_DOC", "TIP_DOC", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_SUMA", "TIP_SUMA", "TIP_SUMA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_NIR", "SUMA_NIR", "SUMA_NIR", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR_NIR", "NUMAR_NIR", "NUMAR_NIR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATANIR", "DATANIR", "DATANIR", GetType(DateTime))})
        Me.DataSources.Add(wtbl)

    End Sub

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property DATA() As DateTime
            Get
                Return CDate(Stimulsoft.Report.StiReport.ChangeType(Me("DATA"), GetType(DateTime), True))
            End Get
        End Property

        Public Overridable ReadOnly Property EXPLICATII() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("EXPLICATII"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("NUMAR"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property TIP_DOC() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("TIP_DOC"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA() As Decimal
            Get
                Return CDec(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property TIP_SUMA() As Integer
            Get
                Return CInt(Stimulsoft.Report.StiReport.ChangeType(Me("TIP_SUMA"), GetType(Integer), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_NIR() As Decimal
            Get
                Return CDec(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA_NIR"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR_NIR() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("NUMAR_NIR"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DATANIR() As DateTime
            Get
                Return CDate(Stimulsoft.Report.StiReport.ChangeType(Me("DATANIR"), GetType(DateTime), True))
            End Get
        End Property

    End Class
End Class
