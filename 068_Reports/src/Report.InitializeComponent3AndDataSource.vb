Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.Data1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.txtCont.Page = Me.Page1
        Me.txtCont.Parent = Me.Data1
        Me.Panel3.Page = Me.Page1
        Me.Panel3.Parent = Me.Data1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.Panel3
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Panel3
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Panel3
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Panel3
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.Panel3
        Me.GroupFooter2.Page = Me.Page1
        Me.GroupFooter2.Parent = Me.Page1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupFooter2
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.GroupFooter2
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.GroupFooter2
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.GroupFooter2
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.GroupFooter2
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.GroupFooter2
        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.GroupFooter2
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupFooter1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Panel1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Panel1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Panel1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Panel1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Panel1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupFooter1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.ReportSummary1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Panel2
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Panel2
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Panel2
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.Panel2
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.Panel2
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Panel2
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine15.Page = Me.Page1
        Me.VerticalLine15.Parent = Me.Page1

        AddHandler Me.GroupHeader2.BeginRender, AddressOf Me.GroupHeader2__BeginRender
        AddHandler Me.GroupHeader2.EndRender, AddressOf Me.GroupHeader2__EndRender
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender

        'Initialize properties and collections.
        Me.AggregateFunctions = New Object() {Text34_Sum, Text35_Sum, Text57_Sum, Text58_Sum, Text59_Sum, Text36_Sum, Text37_Sum, Text38_Sum, Text39_Sum, Text40_Sum, Text41_Sum, Text42_Sum, Text43_Sum, Text44_Sum, Text45_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text46, Me.Text27, Me.Text47, Me.Text63})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text8, Me.Text9, Me.Text11, Me.Text22, Me.Text5, Me.Text10, Me.Text25, Me.Text26, Me.Text29, Me.Text30, Me.Text48, Me.Text6, Me.Text23, Me.Text24, Me.Text28, Me.Text49, Me.Text52, Me.Text54, Me.Text53, Me.Text55, Me.Text61, Me.HorizontalLine1, Me.HorizontalLine5, Me.HorizontalLine2, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive9, Me.StartPointPrimitive14, Me.EndPointPrimitive9, Me.EndPointPrimitive14, Me.HorizontalLine3, Me.StartPointPrimitive15, Me.EndPointPrimitive15})
        Me.Panel3.Components.Clear()
        Me.Panel3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text62, Me.Text64, Me.Text65, Me.HorizontalLinePrimitive1})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text14, Me.Text16, Me.Text17, Me.Text18, Me.Text19, Me.Text31, Me.Text32, Me.Text1, Me.Text15, Me.Text56, Me.Text2, Me.txtCont, Me.Panel3})
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text20, Me.Text34, Me.Text35, Me.Text57, Me.Text58, Me.Text59, Me.HorizontalLine6})
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text36, Me.Text37, Me.Text38, Me.Text39, Me.Text40})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Text21})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text33, Me.Text41, Me.Text42, Me.Text43, Me.Text44, Me.Text45})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.GroupHeader2, Me.Data1, Me.GroupFooter2, Me.GroupFooter1, Me.ReportSummary1, Me.VerticalLine9, Me.VerticalLine14, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine6, Me.VerticalLine8, Me.VerticalLine11, Me.VerticalLine13, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine7, Me.VerticalLine10, Me.VerticalLine12, Me.VerticalLine5, Me.VerticalLine15})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})

        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_INV", "NR_INV", "NR_INV", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("COD_CL", "COD_CL", "COD_CL", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_AMO", "TIP_AMO", "TIP_AMO", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DOC_DATA", "DOC_DATA", "DOC_DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL_INV", "VAL_INV", "VAL_INV", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL_AMO", "VAL_AMO", "VAL_AMO", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_INV", "DATA_INV", "DATA_INV", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL_AMO_LUNA", "VAL_AMO_LUNA", "VAL_AMO_LUNA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_LUNI", "NR_LUNI", "NR_LUNI", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("DURATA", "DURATA", "DURATA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("COD_GEST", "COD_GEST", "COD_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_MF", "CONT_MF", "CONT_MF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL_REEEVAL", "VAL_REEEVAL", "VAL_REEEVAL", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENCONT", "DENCONT", "DENCONT", GetType(String))})

        Me.DataSources.Add(Me.wtbl)

    End Sub

    Partial Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Typed view over the "wtbl" table. Each property reads the current row's field by column
        ''' name, so the keys must match the StiDataColumn names registered in InitializeComponent3
        ''' exactly.
        ''' </summary>
        Public Sub New()
            ' The name and alias are both "wtbl", matching the data source that
            ' InitializeComponent3 adds to DataSources.
            MyBase.New("wtbl", "wtbl")
        End Sub

        ''' <summary>
        ''' Text fields follow the same rule, so a missing DENUMIRE comes back as Nothing rather
        ''' than as text; code that compares or joins it should allow for that.
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' The True argument turns a null or DBNull field into the target type's default
                ' instead of failing the conversion.
                Return StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is cached: each read goes back to the current row, so reading NR_INV in
        ''' different rendering events can give different values once the row has moved on.
        ''' </summary>
        Public Overridable ReadOnly Property NR_INV() As String
            Get
                Return StiReport.ChangeType(Me("NR_INV"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property COD_CL() As String
            Get
                Return StiReport.ChangeType(Me("COD_CL"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' The type passed to ChangeType, the property's return type and the type declared for the
        ''' column in InitializeComponent3 must agree; changing one means changing all three.
        ''' </summary>
        Public Overridable ReadOnly Property TIP_AMO() As String
            Get
                Return StiReport.ChangeType(Me("TIP_AMO"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' A missing date therefore reads as Date.MinValue, and the Decimal and Integer fields
        ''' below read as 0.
        ''' </summary>
        Public Overridable ReadOnly Property DOC_DATA() As Date
            Get
                Return StiReport.ChangeType(Me("DOC_DATA"), GetType(Date), True)
            End Get
        End Property

        ''' <summary>
        ''' Because a missing quantity reads as 0, a blank CANTITATE cannot be told apart from a
        ''' real zero through this property.
        ''' </summary>
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property VAL_INV() As Decimal
            Get
                Return StiReport.ChangeType(Me("VAL_INV"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property VAL_AMO() As Decimal
            Get
                Return StiReport.ChangeType(Me("VAL_AMO"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' DATA_INV is a separate column from DOC_DATA, so each keeps its own key.
        ''' </summary>
        Public Overridable ReadOnly Property DATA_INV() As Date
            Get
                Return StiReport.ChangeType(Me("DATA_INV"), GetType(Date), True)
            End Get
        End Property

        Public Overridable ReadOnly Property VAL_AMO_LUNA() As Decimal
            Get
                Return StiReport.ChangeType(Me("VAL_AMO_LUNA"), GetType(Decimal), True)
            End Get
        End Property

        ''' <summary>
        ''' NR_LUNI and DURATA are Integer here and in the column list, so a change to either type
        ''' has to be made in both places.
        ''' </summary>
        Public Overridable ReadOnly Property NR_LUNI() As Integer
            Get
                Return StiReport.ChangeType(Me("NR_LUNI"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DURATA() As Integer
            Get
                Return StiReport.ChangeType(Me("DURATA"), GetType(Integer), True)
            End Get
        End Property

        ''' <summary>
        ''' Every property is Overridable, so a derived source can change how a field is read while
        ''' keeping the column key the rest of the report uses.
        ''' </summary>
        Public Overridable ReadOnly Property COD_GEST() As String
            Get
                Return StiReport.ChangeType(Me("COD_GEST"), GetType(String), True)
            End Get
        End Property

    End Class

End Class
