Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Areas
Imports Stimulsoft.Report.Attributes
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Dictionary


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport


    Public Sub InitializeComponent3()
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16.Parent = Me.Page1
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.Page1
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Page1
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.Page1
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.Page1
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.Page1
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Page1
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Page1
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Page1
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Page1
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Page1
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.Page1
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Page1
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.Page1
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23.Page = Me.Page1
        Me.VerticalLinePrimitive23.Parent = Me.Page1
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24.Page = Me.Page1
        Me.VerticalLinePrimitive24.Parent = Me.Page1
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25.Page = Me.Page1
        Me.VerticalLinePrimitive25.Parent = Me.Page1
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26.Page = Me.Page1
        Me.VerticalLinePrimitive26.Parent = Me.Page1
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27.Page = Me.Page1
        Me.VerticalLinePrimitive27.Parent = Me.Page1
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13.Page = Me.Page1
        Me.VerticalLinePrimitive13.Parent = Me.Page1
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14.Page = Me.Page1
        Me.VerticalLinePrimitive14.Parent = Me.Page1
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1

        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.ReportWordsToEnd__EndRender)

        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text46, Me.Text27, Me.Text47, Me.Text2, Me.Text6, Me.Text10, Me.Text12})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        Me.GroupHeaderBand1.Components.Clear()
        Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3})
        Me.HeaderBand1.Components.Clear()
        Me.HeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text17, Me.Text18, Me.HorizontalLinePrimitive5, Me.HorizontalLinePrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.HorizontalLinePrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive11, Me.EndPointPrimitive11})
        Me.DataBand3.Components.Clear()
        Me.DataBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text5, Me.HorizontalLinePrimitive8, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3})
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HeaderBand1, Me.DataBand3})
        Me.HeaderBand3.Components.Clear()
        Me.HeaderBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text7, Me.Text14, Me.StartPointPrimitive40, Me.EndPointPrimitive40, Me.StartPointPrimitive41, Me.EndPointPrimitive41, Me.StartPointPrimitive43, Me.EndPointPrimitive43, Me.HorizontalLinePrimitive9, Me.HorizontalLinePrimitive10, Me.HorizontalLinePrimitive11, Me.StartPointPrimitive39, Me.EndPointPrimitive39, Me.StartPointPrimitive42, Me.EndPointPrimitive42})
        Me.DataBand4.Components.Clear()
        Me.DataBand4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text22, Me.HorizontalLinePrimitive12, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HeaderBand3, Me.DataBand4})
        Me.DataBand1.Components.Clear()
        Me.DataBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Panel2, Me.Text9, Me.Text11})
        Me.GroupFooterBand1.Components.Clear()
        Me.GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text19, Me.Text20, Me.Text23, Me.Text13, Me.Text15, Me.HorizontalLinePrimitive1})

        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.GroupHeaderBand1, Me.DataBand1, Me.GroupFooterBand1, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive18, Me.VerticalLinePrimitive19, Me.VerticalLinePrimitive20, Me.VerticalLinePrimitive21, Me.VerticalLinePrimitive22, Me.StartPointPrimitive23, Me.EndPointPrimitive23, Me.StartPointPrimitive24, Me.EndPointPrimitive24, Me.StartPointPrimitive25, Me.EndPointPrimitive25, Me.StartPointPrimitive26, Me.EndPointPrimitive26, Me.StartPointPrimitive27, Me.EndPointPrimitive27, Me.StartPointPrimitive28, Me.EndPointPrimitive28, Me.StartPointPrimitive29, Me.EndPointPrimitive29, Me.StartPointPrimitive30, Me.EndPointPrimitive30, Me.StartPointPrimitive31, Me.EndPointPrimitive31, Me.StartPointPrimitive32, Me.EndPointPrimitive32, Me.StartPointPrimitive33, Me.EndPointPrimitive33, Me.StartPointPrimitive34, Me.EndPointPrimitive34, Me.StartPointPrimitive35, Me.EndPointPrimitive35, Me.StartPointPrimitive36, Me.EndPointPrimitive36, Me.StartPointPrimitive37, Me.EndPointPrimitive37, Me.StartPointPrimitive38, Me.EndPointPrimitive38, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive16, Me.EndPointPrimitive16, Me.StartPointPrimitive17, Me.EndPointPrimitive17, Me.StartPointPrimitive18, Me.EndPointPrimitive18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive20, Me.EndPointPrimitive20, Me.StartPointPrimitive21, Me.EndPointPrimitive21, Me.StartPointPrimitive22, Me.EndPointPrimitive22, Me.VerticalLinePrimitive23, Me.VerticalLinePrimitive24, Me.VerticalLinePrimitive25, Me.VerticalLinePrimitive26, Me.VerticalLinePrimitive27, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})

        '
        'wtbl
        '
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
        New Stimulsoft.Report.Dictionary.StiDataColumn("CONTB", "CONTB", "CONTB", GetType(String)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("CONTC", "CONTC", "CONTC", GetType(String)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal))})
        Me.DataSources.Add(Me.wtbl)


        '
        'wTblCont
        '
        Me.wTblCont.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
        New Stimulsoft.Report.Dictionary.StiDataColumn("CONT", "CONT", "CONT", GetType(String)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("SID", "SID", "SID", GetType(Decimal)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("SIC", "SIC", "SIC", GetType(Decimal)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(String)),
        New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String))})
        Me.DataSources.Add(Me.wTblCont)

    End Sub


''' <summary>
''' Typed wrapper around the wtbl source, nested in Report, so report expressions can read the
''' CONTB, CONTC and SUMA columns of the current row as String and Decimal values instead of untyped
''' objects.
''' </summary>
Public Class wtblDataSource
    Inherits StiDataTableSource

    Public Sub New()
        ' Both names passed here must stay "wtbl", the name this source is registered under in the
        ' dictionary and used by report expressions.
        MyBase.New("wtbl", "wtbl")
    End Sub


    ''' <summary>
    ''' Each getter follows the same path: it treats Me as a StiDataSource, reads the column by name
    ''' through its indexer, converts the value with StiReport.ChangeType and then narrows the
    ''' Object result with CType.
    ''' </summary>
    Public Overridable ReadOnly Property CONTB() As String
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' The key string must match the column name added to wtbl in InitializeComponent3, or
            ' this lookup finds no column.
            Dim _value As String = CType(StiReport.ChangeType(parent("CONTB"), GetType(String), True), String)
            ' If the conversion yields Nothing, CType keeps it as Nothing, so CONTB can return
            ' Nothing and callers must allow for that.
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property CONTC() As String
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' CONTC has the same Nothing case as CONTB.
            Dim _value As String = CType(StiReport.ChangeType(parent("CONTC"), GetType(String), True), String)
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property SUMA() As Decimal
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' SUMA is registered as Decimal in InitializeComponent3, so the conversion target here
            ' must change together with that declaration.
            Dim _value As Decimal = CType(StiReport.ChangeType(parent("SUMA"), GetType(Decimal), True), Decimal)
            ' Decimal is a value type, so if the conversion yields Nothing, CType gives 0D and a
            ' missing amount reads as 0 instead of raising an error.
            Return _value
        End Get
    End Property


End Class

''' <summary>
''' Typed wrapper around wTblCont, using the same getter pattern as wtblDataSource for six columns:
''' CONT, ID and DENUMIRE as String, SID and SIC as Decimal, and ALES as Integer.
''' </summary>
Public Class wTblContDataSource
    Inherits StiDataTableSource

    Public Sub New()
        ' Both names must stay "wTblCont", matching the source that InitializeComponent3 fills
        ' with columns and adds to DataSources.
        MyBase.New("wTblCont", "wTblCont")
    End Sub


    Public Overridable ReadOnly Property CONT() As String
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            Dim _value As String = CType(StiReport.ChangeType(parent("CONT"), GetType(String), True), String)
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property SID() As Decimal
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' SID and SIC follow the Decimal rule of SUMA, so a Nothing from the conversion
            ' becomes 0.
            Dim _value As Decimal = CType(StiReport.ChangeType(parent("SID"), GetType(Decimal), True), Decimal)
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property SIC() As Decimal
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            Dim _value As Decimal = CType(StiReport.ChangeType(parent("SIC"), GetType(Decimal), True), Decimal)
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property ALES() As Integer
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' ALES is the only Integer column in wTblCont. Its type here and in the column list
            ' must agree.
            Dim _value As Integer = CType(StiReport.ChangeType(parent("ALES"), GetType(Integer), True), Integer)
            ' A Nothing converts to 0 here as well, so callers cannot tell a missing ALES from a
            ' real 0.
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property ID() As String
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' ID is read as String, not as a number, which matches its column type in
            ' InitializeComponent3.
            Dim _value As String = CType(StiReport.ChangeType(parent("ID"), GetType(String), True), String)
            Return _value
        End Get
    End Property

    Public Overridable ReadOnly Property DENUMIRE() As String
        Get
            Dim parent As Stimulsoft.Report.Dictionary.StiDataSource = Me
            ' Like the other String getters, DENUMIRE may return Nothing.
            Dim _value As String = CType(StiReport.ChangeType(parent("DENUMIRE"), GetType(String), True), String)
            Return _value
        End Get
    End Property


End Class


End Class
