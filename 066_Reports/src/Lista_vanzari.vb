' Produces a printed production cost listing from tbl1, grouped first by DATA and then by finished
' product and price, where each product group lists its component materials and ends with a cost
' breakdown. Most methods are value callbacks that the Stimulsoft engine calls to fill one text
' component, either with a fixed label or with a formatted tbl1 field. Computed totals pass
' through shared fields in a fixed order: GroupHeader3_BeginRender sets the salary cost and clears
' the material total, Data1_Rendering adds each component line, and GroupFooter2_BeforePrint
' derives direct cost, production price and TVA, which the footer texts then print. Callbacks that
' set StoreToPrinted hand their final text to a matching _GetValue_End function, used for sums and
' page counts that are only known once the band or report is complete.
Partial Public Class Lista_vanzari
    Inherits Stimulsoft.Report.StiReport

    Public var_lunaRO As String
    Public var_an As String
    ''' <summary>
    ''' Company name, fiscal code and stock location printed in the title by Text46, Text47 and
    ''' Text9; nothing in this class assigns them, so they hold whatever was set on the instance
    ''' before rendering.
    ''' </summary>
    Public var_cf As String
    Public var_densoc As String
    ''' <summary>
    ''' Period bounds concatenated as given into the title by Text7; they are not parsed as dates,
    ''' so any text passes through unchanged.
    ''' </summary>
    Public var_d1 As String
    Public var_d2 As String
    Public var_gest As String
    ''' <summary>
    ''' Salary cost of the current product group: SOM + PEN + SAN + ACC taken from the row current
    ''' when GroupHeader3 begins rendering, printed by Text17 and added into valTchDir.
    ''' </summary>
    Public valTchsal As Decimal
    ''' <summary>
    ''' Running total of rounded component line values for the current product group; reset to 0 in
    ''' GroupHeader3_BeginRender and increased once per Data1 row.
    ''' </summary>
    Public valTmater As Decimal 
    ''' <summary>
    ''' Direct cost (valTchsal + valTmater), set in GroupFooter2_BeforePrint and printed by Text50,
    ''' Text56 and, with CHGEN added, Text57.
    ''' </summary>
    Public valTchDir As Decimal
    ''' <summary>
    ''' Production price valTchDir + CHGEN + BEN, set in GroupFooter2_BeforePrint; it is also the
    ''' base for wTVA.
    ''' </summary>
    Public wTprProdct As Decimal
    ''' <summary>
    ''' TVA amount on wTprProdct rounded to 2 decimals; Text60 prints it and Text59 adds it to the
    ''' production price.
    ''' </summary>
    Public wTVA As Decimal
    ''' <summary>
    ''' Percentages printed next to "%" labels by Text61 through Text71; this class only reads these
    ''' six fields, so they show whatever value was assigned to the instance, or the Decimal default
    ''' 0.
    ''' </summary>
    Public pSom As Decimal
    Public pSan As Decimal
    Public pPen As Decimal
    Public pAcc As Decimal
    Public pBen As Decimal
    Public pchGen As Decimal

#Region " StiReport Designer generated code - do not modify"
    Public Page1 As Stimulsoft.Report.Components.StiPage 
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand 
    Public Text7 As Stimulsoft.Report.Components.StiText 
    Public Text46 As Stimulsoft.Report.Components.StiText 
    Public Text47 As Stimulsoft.Report.Components.StiText 
    Public Text9 As Stimulsoft.Report.Components.StiText 
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand 
    Public Text44 As Stimulsoft.Report.Components.StiText 
    Public Text31 As Stimulsoft.Report.Components.StiText 
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand 
    Public Text45 As Stimulsoft.Report.Components.StiText 
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand 
    Public Text10 As Stimulsoft.Report.Components.StiText 
    Public Text28 As Stimulsoft.Report.Components.StiText 
    Public Text30 As Stimulsoft.Report.Components.StiText 
    Public Text32 As Stimulsoft.Report.Components.StiText 
    Public Text33 As Stimulsoft.Report.Components.StiText 
    Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand 
    Public Text21 As Stimulsoft.Report.Components.StiText 
    Public Panel1 As Stimulsoft.Report.Components.StiPanel 
    Public Text6 As Stimulsoft.Report.Components.StiText 
    Public Text22 As Stimulsoft.Report.Components.StiText 
    Public Text12 As Stimulsoft.Report.Components.StiText 
    Public Text13 As Stimulsoft.Report.Components.StiText 
    Public Text14 As Stimulsoft.Report.Components.StiText 
    Public Text15 As Stimulsoft.Report.Components.StiText 
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive 
    Public Data1 As Stimulsoft.Report.Components.StiDataBand 
    Public Text2 As Stimulsoft.Report.Components.StiText 
    Public Text8 As Stimulsoft.Report.Components.StiText 
    Public Text19 As Stimulsoft.Report.Components.StiText 
    Public Text24 As Stimulsoft.Report.Components.StiText 
    Public Text27 As Stimulsoft.Report.Components.StiText 
    Public Text1 As Stimulsoft.Report.Components.StiText 
    Public Text3 As Stimulsoft.Report.Components.StiText 
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand 
    Public Text29 As Stimulsoft.Report.Components.StiText 
    Public Text29_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService 
    Public Text5 As Stimulsoft.Report.Components.StiText 
    Public Text11 As Stimulsoft.Report.Components.StiText 
    Public Text18 As Stimulsoft.Report.Components.StiText 
    Public Text20 As Stimulsoft.Report.Components.StiText 
    Public Text23 As Stimulsoft.Report.Components.StiText 
    Public Text25 As Stimulsoft.Report.Components.StiText 
    Public Text26 As Stimulsoft.Report.Components.StiText 
    Public Text39 As Stimulsoft.Report.Components.StiText 
    Public Text40 As Stimulsoft.Report.Components.StiText 
    Public Text41 As Stimulsoft.Report.Components.StiText 
    Public Text42 As Stimulsoft.Report.Components.StiText 
    Public Text43 As Stimulsoft.Report.Components.StiText 
    Public Text48 As Stimulsoft.Report.Components.StiText 
    Public Text49 As Stimulsoft.Report.Components.StiText 
    Public Text16 As Stimulsoft.Report.Components.StiText 
    Public Text17 As Stimulsoft.Report.Components.StiText 
    Public Text34 As Stimulsoft.Report.Components.StiText 
    Public Text50 As Stimulsoft.Report.Components.StiText 
    Public Text51 As Stimulsoft.Report.Components.StiText 
    Public Text52 As Stimulsoft.Report.Components.StiText 
    Public Text53 As Stimulsoft.Report.Components.StiText 
    Public Text54 As Stimulsoft.Report.Components.StiText 
    Public Text55 As Stimulsoft.Report.Components.StiText 
    Public Text56 As Stimulsoft.Report.Components.StiText 
    Public Text57 As Stimulsoft.Report.Components.StiText 
    Public Text58 As Stimulsoft.Report.Components.StiText 
    Public Text59 As Stimulsoft.Report.Components.StiText 
    Public Text60 As Stimulsoft.Report.Components.StiText 
    Public Text61 As Stimulsoft.Report.Components.StiText 
    Public Text62 As Stimulsoft.Report.Components.StiText 
    Public Text63 As Stimulsoft.Report.Components.StiText 
    Public Text64 As Stimulsoft.Report.Components.StiText 
    Public Text65 As Stimulsoft.Report.Components.StiText 
    Public Text66 As Stimulsoft.Report.Components.StiText 
    Public Text67 As Stimulsoft.Report.Components.StiText 
    Public Text68 As Stimulsoft.Report.Components.StiText 
    Public Text69 As Stimulsoft.Report.Components.StiText 
    Public Text70 As Stimulsoft.Report.Components.StiText 
    Public Text71 As Stimulsoft.Report.Components.StiText 
    Public Text72 As Stimulsoft.Report.Components.StiText 
    Public Text73 As Stimulsoft.Report.Components.StiText 
    Public Text74 As Stimulsoft.Report.Components.StiText 
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive 
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive 
    Public GroupFooter3 As Stimulsoft.Report.Components.StiGroupFooterBand 
    Public Text35 As Stimulsoft.Report.Components.StiText 
    Public Text36 As Stimulsoft.Report.Components.StiText 
    Public Text37 As Stimulsoft.Report.Components.StiText 
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService 
    Public Text38 As Stimulsoft.Report.Components.StiText 
    Public Text38_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService 
    Public Text4 As Stimulsoft.Report.Components.StiText 
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark 
    Public Lista_raport_productie_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings 
    ''' <summary>
    ''' Typed data source whose current row every value callback and render handler reads; the group
    ''' and footer figures depend on which row the engine has positioned it on when each event
    ''' fires.
    ''' </summary>
    Public tbl1 As tbl1DataSource 
#End Region

    ''' <summary>
    ''' The designer fields above are declared without initializers, so InitializeComponent must run
    ''' before any of them or any callback is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds the title from var_d1 and var_d2 exactly as stored, joined by " - ".
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lista raport productie perioada  " + ToString(sender, var_d1, True) + " - " + ToString(sender, var_d2, True)
    End Sub    

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Gestiune : " + ToString(sender, var_gest, True)
    End Sub

    ''' <summary>
    ''' The "#%#" prefix with StoreToPrinted defers the text: TotalPageCount is unknown until every
    ''' page exists, so the final string comes from Text44_GetValue_End.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Called after rendering with page numbers resolved; for page 2 of 5 it returns "pagina 2 din
    ''' 5".
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _temp_str As String = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
        Return _temp_str
    End Function

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing Chr(13) & Chr(10) appends a CR LF line break after the footer text.
        e.Value = "(c) Firma Demo S.R.L.   www.firmademo.example" & Chr(13) & Chr(10)    
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Firma Demo S.R.L. " & Chr(13) & Chr(10)    
    End Sub

    ''' <summary>
    ''' Group condition for the outer group: rows sharing the same tbl1.DATA fall in one group,
    ''' which is closed by the date totals (Text35 to Text38).
    ''' </summary>
    Public Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = tbl1.DATA
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text10.TextFormat.Format(CheckExcelValue(sender, tbl1.DATA))
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "UM"    
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cantitate"    
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret fara TVA"    
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare"    
    End Sub

    ''' <summary>
    ''' Composite key for the inner product group, so one product at two prices forms two groups: ID
    ''' 5 at price 10 gives "5|10", at price 12 gives "5|12", and each gets its own cost breakdown.
    ''' </summary>
    Public Sub GroupHeader3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = ToString(sender, tbl1.ID_PROD_FIN, True) & "|" & ToString(sender, tbl1.PRET_PF, True)
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Produs  : "    
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbl1.DEN_PROD_FIN, True)
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text22.TextFormat.Format(CheckExcelValue(sender, tbl1.ID_PROD_FIN))
    End Sub

    ''' <summary>
    ''' Value of the finished product, rounded to 2 decimals before formatting; for example quantity
    ''' 10 at price 12.345 gives 123.45.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text12.TextFormat.Format(CheckExcelValue(sender, Math.Round(tbl1.CANT_PROD_FIN * tbl1.PRET_PF, 2)))
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, tbl1.CANT_PROD_FIN))
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, tbl1.PRET_PF))
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbl1.UM_PROD_FIN, True)
    End Sub

    ''' <summary>
    ''' Runs once as each product group starts, before its Data1 rows, so it seeds the per-group
    ''' accumulators; for example SOM 10, PEN 50, SAN 20, ACC 5 gives valTchsal 85. Clearing
    ''' valTmater here keeps one product's materials out of the next product's totals.
    ''' </summary>
    Public Sub GroupHeader3_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        valTchsal = tbl1.SOM + tbl1.PEN + tbl1.SAN + tbl1.ACC
        valTmater = 0

    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, tbl1.CANT_PROD_COMP))
    End Sub

    ''' <summary>
    ''' Prints the engine-supplied line number of the current Data1 row followed by a period, for
    ''' example "3.".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) + "."
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbl1.UM_PROD_COMP, True)
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(CheckExcelValue(sender, tbl1.PRET_I))
    End Sub

    ''' <summary>
    ''' Uses the same per-line rounding as Data1_Rendering and the Text29 sum, so the printed line
    ''' values add up to the printed totals.
    ''' </summary>
    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, Math.Round(tbl1.CANT_PROD_COMP * tbl1.PRET_I, 2)))
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text1.TextFormat.Format(CheckExcelValue(sender, tbl1.DEN_PROD_COMP))
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text3.TextFormat.Format(CheckExcelValue(sender, tbl1.ID_PROD_COMP))
    End Sub

    ''' <summary>
    ''' Fires once per rendered component row and adds the line value rounded to 2 decimals.
    ''' Math.Round rounds a midpoint to the even digit: rows 2 × 1.115 = 2.23 and 3 × 1.115 = 3.345
    ''' → 3.34 give valTmater 5.57. It relies on GroupHeader3_BeginRender having reset the total for
    ''' the group.
    ''' </summary>
    Public Sub Data1_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        valTmater = valTmater + Math.Round(tbl1.CANT_PROD_COMP * tbl1.PRET_I, 2)
    End Sub

    ''' <summary>
    ''' The deferred Sum over Data1 uses the same rounded product as valTmater, so this printed
    ''' materials total and the value fed into valTchDir are built the same way.
    ''' </summary>
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(tbl1.CANT_PROD_COMP*tbl1.PRET_I,2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Converts the aggregate held by Text29_Sum to Decimal through ChangeType, then applies
    ''' Text29's format; it runs after the group's rows are summed, which is why the value is not
    ''' read directly in Text29__GetValue.
    ''' </summary>
    Public Function Text29_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _temp_str As String = Text29.TextFormat.Format(CheckExcelValue(sender, _
            CDec(Stimulsoft.Report.StiReport.ChangeType(Text29_Sum.GetValue(), GetType(Decimal), True)
        )))
        Return _temp_str
    End Function

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total materii+materiale:"    
    End Sub

    ''' <summary>
    ''' Text11, Text20, Text26 and Text41 print SAN, SOM, PEN and ACC, the four salary parts whose
    ''' sum GroupHeader3_BeginRender stores in valTchsal and Text17 prints as the salary total.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text11.TextFormat.Format(CheckExcelValue(sender, tbl1.SAN))
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sanatate:"    
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text20.TextFormat.Format(CheckExcelValue(sender, tbl1.SOM))
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Somaj:"    
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Manopera directa din care:"    
    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, tbl1.PEN))
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pensie:"    
    End Sub

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Fd.accidente:"    
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, tbl1.ACC))
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Beneficiu:"    
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text43.TextFormat.Format(CheckExcelValue(sender, tbl1.BEN))
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Chelt.generale:"    
    End Sub

    ''' <summary>
    ''' General costs of the current row; the same CHGEN value is added to valTchDir for Text57 and,
    ''' with BEN, into wTprProdct.
    ''' </summary>
    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text49.TextFormat.Format(CheckExcelValue(sender, tbl1.CHGEN))
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, "TVA:"))
    End Sub

    ''' <summary>
    ''' Shows the salary sum fixed at the start of the product group, not a sum over its rows.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, valTchsal))
    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total cheltuieli salarii:"    
    End Sub

    ''' <summary>
    ''' Text50 and Text56 both print valTchDir, which is only correct after GroupFooter2_BeforePrint
    ''' has run for the current group.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text50.TextFormat.Format(CheckExcelValue(sender, valTchDir))
    End Sub

    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total cheltuieli directe:"    
    End Sub

    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Costul de productie:"    
    End Sub

    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Costul tot.pe societate:"    
    End Sub

    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total pret productie:"    
    End Sub

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text55.TextFormat.Format(CheckExcelValue(sender, "Total pret vanzare:"))
    End Sub

    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text56.TextFormat.Format(CheckExcelValue(sender, valTchDir))
    End Sub

    ''' <summary>
    ''' Cost for the company excluding BEN, so it is always BEN less than wTprProdct; with valTchDir
    ''' 90.57 and CHGEN 10 it prints 100.57.
    ''' </summary>
    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text57.TextFormat.Format(CheckExcelValue(sender, tbl1.CHGEN + valTchDir))
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text58.TextFormat.Format(CheckExcelValue(sender, wTprProdct))
    End Sub

    ''' <summary>
    ''' Sale price including TVA; with wTprProdct 110.00 and wTVA 20.90 it prints 130.90.
    ''' </summary>
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text59.TextFormat.Format(CheckExcelValue(sender, wTprProdct + wTVA))
    End Sub

    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wTVA))
    End Sub

    ''' <summary>
    ''' Each percentage field is paired with a "%" label in the next callback; nothing here derives
    ''' them from the amounts printed beside them.
    ''' </summary>
    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text61.TextFormat.Format(CheckExcelValue(sender, pSom))
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text62.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text63.TextFormat.Format(CheckExcelValue(sender, pSan))
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text64.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text65.TextFormat.Format(CheckExcelValue(sender, pPen))
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text66.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text67.TextFormat.Format(CheckExcelValue(sender, pAcc))
    End Sub

    Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text68.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text69.TextFormat.Format(CheckExcelValue(sender, pchGen))
    End Sub

    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text70.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text71.TextFormat.Format(CheckExcelValue(sender, pBen))
    End Sub

    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text72.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    ''' <summary>
    ''' The TVA rate as a plain percentage (for example 19), the same value GroupFooter2_BeforePrint
    ''' divides by 100.
    ''' </summary>
    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text73.TextFormat.Format(CheckExcelValue(sender, tbl1.PR_TVA))
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text74.TextFormat.Format(CheckExcelValue(sender, "%"))
    End Sub

    ''' <summary>
    ''' The steps must stay in this order, since each result feeds the next, and the footer texts
    ''' that print valTchDir, wTprProdct and wTVA depend on this handler having run first. Example:
    ''' valTchsal 85 and valTmater 5.57 give valTchDir 90.57; CHGEN 10 and BEN 9.43 give wTprProdct
    ''' 110.00; PR_TVA 19 gives 110.00 × 19 / 100 = 20.90.
    ''' </summary>
    Public Sub GroupFooter2_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs)
        valTchDir = valTchsal + valTmater
        wTprProdct = valTchDir + tbl1.CHGEN + tbl1.BEN
        wTVA = Math.Round(wTprProdct * tbl1.PR_TVA / 100, 2)
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total: "    
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text36.TextFormat.Format(CheckExcelValue(sender, tbl1.DATA))
    End Sub

    ''' <summary>
    ''' Same expression as Text29 but backed by its own aggregator Text37_Sum, so its running total
    ''' is kept apart from the product-level one.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,(Math.Round(tbl1.CANT_PROD_COMP*tbl1.PRET_I,2)))}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Resolves Text37_Sum to Decimal and formats it once the summed rows are complete, as
    ''' Text29_GetValue_End does.
    ''' </summary>
    Public Function Text37_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _temp_str As String = Text37.TextFormat.Format(CheckExcelValue(sender, _
            CDec(Stimulsoft.Report.StiReport.ChangeType(Text37_Sum.GetValue(), GetType(Decimal), True)
        )))
        Return _temp_str
    End Function

    ''' <summary>
    ''' Sums component quantities as stored, without any rounding.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,tbl1.CANT_PROD_COMP)}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Converts the quantity aggregate to Decimal and applies Text38's format after all rows it
    ''' covers have been added.
    ''' </summary>
    Public Function Text38_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _temp_str As String = Text38.TextFormat.Format(CheckExcelValue(sender, _
            CDec(Stimulsoft.Report.StiReport.ChangeType(Text38_Sum.GetValue(), GetType(Decimal), True)
        )))
        Return _temp_str
    End Function

End Class
