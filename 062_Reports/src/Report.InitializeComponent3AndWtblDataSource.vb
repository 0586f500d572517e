Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport



    Public Sub InitializeComponent3()
    
        Me.VerticalLinePrimitive7.Page = Page1
        Me.VerticalLinePrimitive7.Parent = Page1
        Me.VerticalLinePrimitive9.Page = Page1
        Me.VerticalLinePrimitive9.Parent = Page1
        Me.VerticalLinePrimitive10.Page = Page1
        Me.VerticalLinePrimitive10.Parent = Page1
        Me.VerticalLinePrimitive3.Page = Page1
        Me.VerticalLinePrimitive3.Parent = Page1
        Me.VerticalLinePrimitive17.Page = Page1
        Me.VerticalLinePrimitive17.Parent = Page1
        Me.VerticalLinePrimitive18.Page = Page1
        Me.VerticalLinePrimitive18.Parent = Page1
        Me.VerticalLinePrimitive4.Page = Page1
        Me.VerticalLinePrimitive4.Parent = Page1
        Me.VerticalLinePrimitive8.Page = Page1
        Me.VerticalLinePrimitive8.Parent = Page1
        Me.VerticalLinePrimitive13.Page = Page1
        Me.VerticalLinePrimitive13.Parent = Page1
        Me.VerticalLinePrimitive14.Page = Page1
        Me.VerticalLinePrimitive14.Parent = Page1


        AddHandler GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
        AddHandler GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
        AddHandler Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler GroupHeader1.Rendering, AddressOf Me.GroupHeader1__Rendering
        AddHandler Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender


        Me.AggregateFunctions = New Object() {Text13_Sum, Text16_Sum, Text17_Sum, Text27_Sum, Text29_Sum, Text37_Sum, Text24_Sum, Text49_Sum, Text52_Sum, Text55_Sum, Text56_Sum, Text39_Sum}


        Me.ReportTitle1.Components.Clear()

        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text19, Me.Text23, Me.Text59, Me.Text62})


        Me.PageFooter1.Components.Clear()

        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})


        Me.PageHeader1.Components.Clear()

        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text20, Me.Text26, Me.Text15, Me.Text2, Me.Text5, Me.Text9, Me.Text28, Me.Text8, Me.Text34, Me.Text35, Me.Text33, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive45, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.StartPointPrimitive49, Me.EndPointPrimitive25, Me.HorizontalLine15, Me.EndPointPrimitive21, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive18, Me.EndPointPrimitive16, Me.HorizontalLine8, Me.HorizontalLinePrimitive2, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive13, Me.EndPointPrimitive13})


        Me.GroupHeader1.Components.Clear()

        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4})


        Me.Data1.Components.Clear()

        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text12, Me.Text61, Me.Text38, Me.Text40, Me.Text41, Me.Text44, Me.Text45, Me.Text60, Me.Text36, Me.HorizontalLine3, Me.EndPointPrimitive27, Me.EndPointPrimitive28, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive10, Me.StartPointPrimitive28, Me.EndPointPrimitive19, Me.StartPointPrimitive29, Me.EndPointPrimitive20, Me.HorizontalLinePrimitive1, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.EndPointPrimitive10})


        Me.GroupFooter1.Components.Clear()

        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text6, Me.Text13, Me.Text16, Me.Text17, Me.Text27, Me.Text29, Me.Text37, Me.HorizontalLine2})


        Me.ReportSummary1.Components.Clear()

        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text24, Me.Text49, Me.Text52, Me.Text55, Me.Text56, Me.Text39, Me.HorizontalLine1})


        Me.Page1.Components.Clear()

        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive18, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14})


        Me.Pages.Clear()

        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})


        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_REZERVA", "NR_REZERVA", "NR_REZERVA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("MIC_DEJUN", "MIC_DEJUN", "MIC_DEJUN", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRANZ", "PRANZ", "PRANZ", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CINA", "CINA", "CINA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRANZ_SUPA", "PRANZ_SUPA", "PRANZ_SUPA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CINA_SUPA", "CINA_SUPA", "CINA_SUPA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("MASAJ", "MASAJ", "MASAJ", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("HRANA_SUPL", "HRANA_SUPL", "HRANA_SUPL", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUPA", "SUPA", "SUPA", GetType(Integer))})

        Me.DataSources.Add(Me.wtbl)

    End Sub

    
    ''' <summary>
    ''' This class gives typed, read-only access to the current row of the table named "wtbl". Its
    ''' twelve properties match, one for one, the twelve StiDataColumn entries registered in
    ''' InitializeComponent3.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        ''' <summary>
        ''' The columns of this source are added in InitializeComponent3, which also registers it
        ''' through DataSources.Add, so Me.wtbl must already hold an instance when that method runs.
        ''' </summary>
        Public Sub New() 
            ' "wtbl" is both the name and the alias of this source. Data supplied to the report
            ' must use the same name, or the bands find no rows.
            MyBase.New("wtbl", "wtbl")
        End Sub
        
        ''' <summary>
        ''' DENUMIRE is the only column declared as String. Of the others, DATA is a DateTime and
        ''' every remaining column is an Integer.
        ''' </summary>
        Public Overridable ReadOnly Property [DENUMIRE]() As String
            Get
                ' Each getter looks up the cell by its column name string, so that key must match
                ' the declared column exactly. The value is then converted to the property's type.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DENUMIRE"), GetType(String), true),String)
            End Get
        End Property
        
        ''' <summary>
        ''' This property's Integer type matches GetType(Integer) in its StiDataColumn, so changing
        ''' the type of one means changing the other as well.
        ''' </summary>
        Public Overridable ReadOnly Property [NR_REZERVA]() As Integer
            Get
                ' If ChangeType returns Nothing, CType to Integer yields 0, so an empty cell reads
                ' as zero here.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("NR_REZERVA"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [MIC_DEJUN]() As Integer
            Get
                ' This getter follows the same pattern as NR_REZERVA. Only the column key differs,
                ' and it must match the name registered in InitializeComponent3.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("MIC_DEJUN"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [PRANZ]() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PRANZ"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [CINA]() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CINA"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [PRANZ_SUPA]() As Integer
            Get
                ' Cells are found by name and not by position, so the order of the properties does
                ' not affect the values they return.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PRANZ_SUPA"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' A Nothing result from ChangeType becomes the default DateTime value through CType
        ''' instead of raising an error.
        ''' </summary>
        Public Overridable ReadOnly Property [DATA]() As DateTime
            Get
                ' DateTime is a value type, so this property can never return Nothing.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DATA"), GetType(DateTime), true),DateTime)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [ID_GEST]() As Integer
            Get
                ' Like the other Integer columns, a missing value yields 0, so a zero here can
                ' also mean an empty cell.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ID_GEST"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [CINA_SUPA]() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CINA_SUPA"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [MASAJ]() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("MASAJ"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [HRANA_SUPL]() As Integer
            Get
                ' If the column key and the registered name differ, the lookup does not find this
                ' column.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("HRANA_SUPL"), GetType(Integer), true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property [SUPA]() As Integer
            Get
                ' To add a column, add a StiDataColumn in InitializeComponent3 and a property here
                ' that uses the same name and type.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me.Item("SUPA"), GetType(Integer), true),Integer)
            End Get
        End Property
        
    End Class
    
End Class
