Partial Public Class Lista_retineri
    Inherits Stimulsoft.Report.StiReport

    
    Public var_lunaRO As String
    
    Public var_an As String
    
    Public var_cf As String
    
    Public var_densoc As String
    
    Public Page1 As Stimulsoft.Report.Components.StiPage
    
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    
    Public Text7 As Stimulsoft.Report.Components.StiText
    
    Public Text46 As Stimulsoft.Report.Components.StiText
    
    Public Text47 As Stimulsoft.Report.Components.StiText
    
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    
    Public Text44 As Stimulsoft.Report.Components.StiText
    
    Public Text10 As Stimulsoft.Report.Components.StiText
    
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    
    Public Text3 As Stimulsoft.Report.Components.StiText
    
    Public Text4 As Stimulsoft.Report.Components.StiText
    
    Public Text5 As Stimulsoft.Report.Components.StiText
    
    Public Text28 As Stimulsoft.Report.Components.StiText
    
    Public Text33 As Stimulsoft.Report.Components.StiText
    
    Public Text11 As Stimulsoft.Report.Components.StiText
    
    Public Text15 As Stimulsoft.Report.Components.StiText
    
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    
    Public Text45 As Stimulsoft.Report.Components.StiText
    
    Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    
    Public Text2 As Stimulsoft.Report.Components.StiText
    
    Public Text8 As Stimulsoft.Report.Components.StiText
    
    Public Text1 As Stimulsoft.Report.Components.StiText
    
    Public Text19 As Stimulsoft.Report.Components.StiText
    
    Public Text6 As Stimulsoft.Report.Components.StiText
    
    Public Text13 As Stimulsoft.Report.Components.StiText
    
    Public Text17 As Stimulsoft.Report.Components.StiText
    
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    
    Public Text12 As Stimulsoft.Report.Components.StiText
    
    Public Text14 As Stimulsoft.Report.Components.StiText
    
    Public Text14_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public Text9 As Stimulsoft.Report.Components.StiText
    
    Public Text18 As Stimulsoft.Report.Components.StiText
    
    Public Text18_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    
    Public Text54 As Stimulsoft.Report.Components.StiText
    
    Public Text16 As Stimulsoft.Report.Components.StiText
    
    Public Text16_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public Text20 As Stimulsoft.Report.Components.StiText
    
    Public Text20_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    
    Public Lista_retineri_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    
    Public wtbl As Lista_retineri.wtblDataSource
    
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "LISTA RETINERI LUNA  " + ToString(sender, var_lunaRO, True) + " - " + ToString(sender, var_an, True)
    End Sub
    
    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    
    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub
    
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As System.String = ("pagina " + ToString(sender, PageNumber, True) + ("/" + ToString(sender, TotalPageCount, True)))
        Return Result
    End Function
    
    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Payroll S.R.L.          www.northwind-payroll.example"
    End Sub
    
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.crt"
    End Sub
    
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si prenume"
    End Sub
    
    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Marca"
    End Sub
    
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma/%"
    End Sub
    
    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Retinere" & vbCrLf & ""
    End Sub
    
    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Retinut luna"
    End Sub
    
    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ramas"
    End Sub
    
    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = (vbCrLf + "")
    End Sub
    
    Public Sub GroupHeader3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.ID_PERS
    End Sub
    
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, wtbl.DENRETIN))
    End Sub
    
    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, LineThrough, True) + "."
    End Sub
    
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NUME, True)
    End Sub
    
    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.SP))
    End Sub
    
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.MARCA, True)
    End Sub
    
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.RETINUT_LUNA))
    End Sub
    
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, wtbl.RAMAS))
    End Sub
    
    Private Sub GroupFooter1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (Line = 1) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = false
        End If
    End Sub
    
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total marca:"
    End Sub
    
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.RETINUT_LUNA)}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text14_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As System.String = Text14.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text14_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Result
    End Function
    
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.MARCA, True) + " " + ToString(sender, wtbl.NUME, True)
    End Sub
    
    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.RAMAS)}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text18_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As System.String = Text18.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text18_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Result
    End Function
    
    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub
    
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.RETINUT_LUNA)}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As System.String = Text16.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text16_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Result
    End Function
    
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.RAMAS)}"
        e.StoreToPrinted = true
    End Sub
    
    Public Function Text20_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim result As System.String = Text20.TextFormat.Format(CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text20_Sum.GetValue(), GetType(System.Decimal), True), System.Decimal)))
        Return Result
    End Function
    
    Public Sub GroupHeader3__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text14_Sum.Init()
        Text14.TextValue = ""
        Text18_Sum.Init()
        Text18.TextValue = ""
    End Sub
    
    Public Sub GroupHeader3__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text14.SetText(AddressOf Text14_GetValue_End)
        Text18.SetText(AddressOf Text18_GetValue_End)
    End Sub
    
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text16_Sum.Init()
        Text16.TextValue = ""
        Text20_Sum.Init()
        Text20.TextValue = ""
    End Sub
    
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text16.SetText(AddressOf Text16_GetValue_End)
        Text20.SetText(AddressOf Text20_GetValue_End)
    End Sub
    
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        Text14_Sum.CalcItem(wtbl.RETINUT_LUNA)
        Text18_Sum.CalcItem(wtbl.RAMAS)
        Text16_Sum.CalcItem(wtbl.RETINUT_LUNA)
        Text20_Sum.CalcItem(wtbl.RAMAS)
    End Sub
    
    Public Sub Lista_retineriWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text44.SetText(AddressOf Text44_GetValue_End)
    End Sub
    
    Private Sub InitializeComponent()
        Me.wtbl = New wtblDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(System.String), "", true, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_lunaRO", "var_lunaRO", "", GetType(System.String), CType("''",System.String), false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(System.String), CType("",System.String), false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(System.String), CType("",System.String), false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(System.String), CType("",System.String), false, false, false))
        Me.NeedsCompiling = false
        Me.Text20_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text16_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text18_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text14_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()

        Me.var_lunaRO = CType("''",System.String)
        Me.var_an = CType("",System.String)
        Me.var_cf = CType("",System.String)
        Me.var_densoc = CType("",System.String)
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = CType(30281823,Integer)
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista retineri"
        Me.ReportChanged = New Date(2021, 10, 24, 19, 7, 50, 730)
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\salarii_app\reports\lret.mrt"
        Me.ReportGuid = "e4141630492b47aea5ebf091a2acc5d0"
        Me.ReportName = "Lista retineri"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        CType(Me.Page1,Stimulsoft.Report.Components.StiComponent).Guid = "fe8ef520d51d44598185d65f0518b118"
        CType(Me.Page1,Stimulsoft.Report.Components.StiComponent).Name = "Page1"
        Me.Page1.PageHeight = 11.69R
        Me.Page1.PageWidth = 8.27R
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = true
        CType(Me.Page1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.Page1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 0.15R, 8.07R, 0.79R)
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Name = "ReportTitle1"
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text7,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.12R, 0.58R, 3.86R, 0.2R)
        CType(Me.Text7,Stimulsoft.Report.Components.StiComponent).Name = "Text7"
        AddHandler CType(Me.Text7,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold)
        CType(Me.Text7,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text7,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.69R, 0.14R, 3.45R, 0.21R)
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Name = "Text46"
        AddHandler CType(Me.Text46,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7R, 0.35R, 2.34R, 0.2R)
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Name = "Text47"
        AddHandler CType(Me.Text47,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 11.3R, 8.07R, 0.29R)
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Name = "PageFooter1"
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text44,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.22R, 0.03R, 2.05R, 0.2R)
        CType(Me.Text44,Stimulsoft.Report.Components.StiComponent).Name = "Text44"
        AddHandler CType(Me.Text44,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
        CType(Me.Text44,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text44,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text10,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14R, 0.04R, 2.36R, 0.2R)
        CType(Me.Text10,Stimulsoft.Report.Components.StiComponent).Guid = "f02ea08c2c154fe1965feacdad49a785"
        CType(Me.Text10,Stimulsoft.Report.Components.StiComponent).Name = "Text10"
        AddHandler CType(Me.Text10,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
        CType(Me.Text10,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 1.24R, 8.07R, 0.45R)
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).Name = "PageHeader1"
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.74R, 0.07R, 0.2R, 0.3R)
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Name = "Text3"
        AddHandler CType(Me.Text3,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.64R, 0.1R, 2.06R, 0.2R)
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Name = "Text4"
        AddHandler CType(Me.Text4,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.04R, 0.1R, 0.57R, 0.2R)
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Name = "Text5"
        AddHandler CType(Me.Text5,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.64R, 0.1R, 0.57R, 0.2R)
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Name = "Text28"
        AddHandler CType(Me.Text28,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text33,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76R, 0.1R, 1.78R, 0.2R)
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text33,Stimulsoft.Report.Components.StiComponent).Name = "Text33"
        AddHandler CType(Me.Text33,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text33,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text33,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text11,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.36R, 0.1R, 0.75R, 0.2R)
        CType(Me.Text11,Stimulsoft.Report.Components.StiComponent).Guid = "078fd7c3564b4b69a1a355b311e47b2f"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text11,Stimulsoft.Report.Components.StiComponent).Name = "Text11"
        AddHandler CType(Me.Text11,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text11,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text15,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.23R, 0.1R, 0.57R, 0.2R)
        CType(Me.Text15,Stimulsoft.Report.Components.StiComponent).Guid = "b74be0a279ff47ee884a3ecede281d40"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text15,Stimulsoft.Report.Components.StiComponent).Name = "Text15"
        AddHandler CType(Me.Text15,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text15,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.89R, 0.42R, 0R, 0R)
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive1"
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03R, 0.01R, 0R, 0R)
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive2"
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03R, 0.42R, 0R, 0R)
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive2"
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "07a74cb43ab84eb8b10f28df275cb1cf"
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.63R, 0.01R, 0R, 0R)
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive3"
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.63R, 0.42R, 0R, 0R)
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive3"
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.72R, 0.01R, 0R, 0R)
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive4"
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.72R, 0.42R, 0R, 0R)
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive4"
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.58R, 0.02R, 0R, 0R)
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive6"
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.58R, 0.42R, 0R, 0R)
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive6"
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.72R, 0.01R, 0R, 0R)
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive1"
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.92R, 1R, 1.35R, 0.15R)
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Name = "Text45"
        AddHandler CType(Me.Text45,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader3 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 1.99R, 8.07R, 0R)
        AddHandler Me.GroupHeader3.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader3__GetValue)
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiComponent).Name = "GroupHeader3"
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        CType(Me.Data1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 2.29R, 8.07R, 0.2R)
        Me.Data1.DataSourceName = "wtbl"
        CType(Me.Data1,Stimulsoft.Report.Components.StiComponent).Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "ID_PERS", "ASC", "NUME"}
        CType(Me.Data1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.Data1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.69R, 0R, 1.84R, 0.2R)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Name = "Text2"
        AddHandler CType(Me.Text2,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, true, false, " ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text8,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75R, 0R, 0.3R, 0.2R)
        CType(Me.Text8,Stimulsoft.Report.Components.StiComponent).Name = "Text8"
        AddHandler CType(Me.Text8,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text8,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text8,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.61R, 0R, 2.06R, 0.2R)
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Name = "Text1"
        AddHandler CType(Me.Text1,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold)
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.58R, 0R, 0.61R, 0.2R)
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Name = "Text19"
        AddHandler CType(Me.Text19,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, " ", 3, true, false, " ")
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text6,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.08R, 0R, 0.5R, 0.2R)
        CType(Me.Text6,Stimulsoft.Report.Components.StiComponent).Guid = "a7e4036ada6449d9a0f99b5638d15f17"
        CType(Me.Text6,Stimulsoft.Report.Components.StiComponent).Name = "Text6"
        AddHandler CType(Me.Text6,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text6,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text13,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.33R, -0.01R, 0.71R, 0.2R)
        CType(Me.Text13,Stimulsoft.Report.Components.StiComponent).Guid = "f917e3a8b15d4a6da9064979f7be9086"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text13,Stimulsoft.Report.Components.StiComponent).Name = "Text13"
        AddHandler CType(Me.Text13,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text13,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, true, false, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.06R, 0R, 0.82R, 0.2R)
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Guid = "477c1630844d48ad887eb2d3502dbf34"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Name = "Text17"
        AddHandler CType(Me.Text17,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, true, false, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.DataRelationName = Nothing
        CType(Me.Data1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Data1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 2.79R, 8.07R, 0.21R)
        AddHandler CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).BeforePrint, AddressOf Me.GroupFooter1_Conditions
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).Name = "GroupFooter1"
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.07R, 0.01R, 0.65R, 0.2R)
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Name = "Text12"
        AddHandler CType(Me.Text12,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.06R, 0.01R, 0.97R, 0.2R)
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Name = "Text14"
        AddHandler CType(Me.Text14,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, true, false, " ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text9,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.71R, 0.02R, 2.16R, 0.2R)
        CType(Me.Text9,Stimulsoft.Report.Components.StiComponent).Guid = "fffb631e815346c0bb4652459f5a6e43"
        CType(Me.Text9,Stimulsoft.Report.Components.StiComponent).Name = "Text9"
        AddHandler CType(Me.Text9,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text9,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.06R, 0.01R, 0.82R, 0.2R)
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Guid = "0a459e0b9b084b7e940c8a4d15ec7ee9"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Name = "Text18"
        AddHandler CType(Me.Text18,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, true, false, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.88R, 0.02R, 4.88R, 0.01R)
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiComponent).Name = "HorizontalLinePrimitive1"
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiLinePrimitive).Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 3.3R, 8.07R, 0.27R)
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiComponent).Name = "ReportSummary1"
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text54,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6R, 0R, 1.21R, 0.2R)
        CType(Me.Text54,Stimulsoft.Report.Components.StiComponent).Name = "Text54"
        AddHandler CType(Me.Text54,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text54,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text54,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.06R, 0.02R, 0.99R, 0.2R)
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Guid = "e52f9efa91594fb4b340e630229c5a19"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Name = "Text16"
        AddHandler CType(Me.Text16,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, true, false, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        CType(Me.Text20,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.06R, 0.02R, 0.83R, 0.2R)
        CType(Me.Text20,Stimulsoft.Report.Components.StiComponent).Guid = "5920255b9f2b4bd184cd698fe7124281"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        CType(Me.Text20,Stimulsoft.Report.Components.StiComponent).Name = "Text20"
        AddHandler CType(Me.Text20,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text20,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, true, false, " ")
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.57R, 0R, 7.38R, 0.01R)
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiComponent).Guid = "23f431b5d6374cdc9eaab06999df2e81"
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiComponent).Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.72R, 1.25R, 7.17R, 0.41R)
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiComponent).Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiComponent).Name = "Rectangle1"
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03R, 1.25R, 0.01R, 0.41R)
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiComponent).Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiComponent).Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.63R, 1.25R, 0.01R, 0.41R)
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiComponent).Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiComponent).Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.72R, 1.25R, 0.01R, 0.41R)
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiComponent).Guid = "41679477599b4903b65bb60d68a12147"
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiComponent).Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiPrimitive).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.58R, 1.26R, 0.01R, 0.4R)
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiLinePrimitive).Color = System.Drawing.Color.Black
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiComponent).Guid = "5f6284078b3445adacfc455d4862e115"
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiComponent).Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        CType(Me.Page1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1R, 0.1R, 0R, 0.1R)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer)))
        Me.Lista_retineri_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Lista_retineri_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Text7,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text7,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportTitle1
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportTitle1
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportTitle1
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Text44,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text44,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageFooter1
        CType(Me.Text10,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text10,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageFooter1
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text33,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text33,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text11,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text11,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text15,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text15,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiComponent).Parent = Me.PageHeader1
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.GroupHeader3,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Data1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Data1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.Text8,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text8,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.Text6,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text6,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.Text13,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text13,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Parent = Me.Data1
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Parent = Me.GroupFooter1
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Parent = Me.GroupFooter1
        CType(Me.Text9,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text9,Stimulsoft.Report.Components.StiComponent).Parent = Me.GroupFooter1
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Parent = Me.GroupFooter1
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.HorizontalLinePrimitive1,Stimulsoft.Report.Components.StiComponent).Parent = Me.GroupFooter1
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.Text54,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text54,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportSummary1
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportSummary1
        CType(Me.Text20,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Text20,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportSummary1
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.HorizontalLinePrimitive2,Stimulsoft.Report.Components.StiComponent).Parent = Me.ReportSummary1
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.Rectangle1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.VerticalLine1,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.VerticalLine2,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.VerticalLine3,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiComponent).Page = Me.Page1
        CType(Me.VerticalLine5,Stimulsoft.Report.Components.StiComponent).Parent = Me.Page1
        AddHandler Me.GroupHeader3.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader3__BeginRender)
        AddHandler Me.GroupHeader3.EndRender, New System.EventHandler(AddressOf Me.GroupHeader3__EndRender)
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_retineriWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text14_Sum, Me.Text18_Sum, Me.Text16_Sum, Me.Text20_Sum}
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text10})
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text28, Me.Text33, Me.Text11, Me.Text15, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive1})
        CType(Me.Data1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.Data1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text19, Me.Text6, Me.Text13, Me.Text17})
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.GroupFooter1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text14, Me.Text9, Me.Text18, Me.HorizontalLinePrimitive1})
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.ReportSummary1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text54, Me.Text16, Me.Text20, Me.HorizontalLinePrimitive2})
        CType(Me.Page1,Stimulsoft.Report.Components.StiContainer).Components.Clear
        CType(Me.Page1,Stimulsoft.Report.Components.StiContainer).Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text45, Me.GroupHeader3, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine5})
        Me.Pages.Clear
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PERS", "ID_PERS", "ID_PERS", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENRETIN", "DENRETIN", "DENRETIN", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SP", "SP", "SP", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("RETINUT_LUNA", "RETINUT_LUNA", "RETINUT_LUNA", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("RAMAS", "RAMAS", "RAMAS", GetType(System.Decimal))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
    
End Class
