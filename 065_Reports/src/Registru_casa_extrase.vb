' Stimulsoft report that lists the rows of wtbl whose DATANIR falls between varData1 and varData2.
' Each row shows type, number, date, description, an incoming column, an outgoing column and a
' running balance. The caller fills the public fields before rendering: company details, period
' and account text, the date range, the starting balance in wSoldTot and the var_NewPageGrp layout
' switch. During rendering the engine calls the handlers: GetValue methods supply each text,
' Data1_Rendering updates the balance and totals row by row, and the GroupHeader1 events reset the
' per-group counters. var_NewPageGrp picks one of two header layouts, and balance cells turn red
' whenever the balance is negative.
Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport
    Public var_densoc As String
    Public var_cf As String
    ''' <summary>
    ''' Shared by the balance texts Text26, Text59 and Text22 and by their red-text conditions; what
    ''' each of them shows depends on how many rows Data1_Rendering has already added at that
    ''' moment.
    ''' </summary>
    Public wSoldTot As Decimal
    Public var_cont As String
    Public var_perioada As String
    ''' <summary>
    ''' Incoming and outgoing totals for the current group, zeroed in GroupHeader1_BeginRender and
    ''' printed by Text23 and Text16.
    ''' </summary>
    Public var_totI As Decimal
    Public var_totO As Decimal
    Public w_dataOra As String
    Public wNrcrt As Long
    ''' <summary>
    ''' Layout switch: 1 disables the report title and both page headers, 0 disables GroupHeader1
    ''' and Panel6, and any other value disables none of them.
    ''' </summary>
    Public var_NewPageGrp As Integer
    Public wversDemo As Integer
    ''' <summary>
    ''' Whole-run totals, added to with the same rules as var_totO and var_totI but reset by no
    ''' handler in this class, so they cover every row rendered.
    ''' </summary>
    Public var_totO_T As Decimal
    Public var_totI_T As Decimal
    Public wSemnat1, wSemnat2, wSemnat3 As String
    ''' <summary>
    ''' Inclusive date bounds read by Data1__GetFilter; if varData1 is later than varData2, no row
    ''' passes the filter.
    ''' </summary>
    Public varData1 As Date
    Public varData2 As Date
    Public vRegCom As String
    Public vAdresa As String
    Public vCapital As String
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Raport_gestiune_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

    ''' <summary>
    ''' Runs the base StiReport constructor first and then InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    ''' <summary>
    ''' When var_NewPageGrp is 1, hides the title by making its background transparent and disabling
    ''' it; PageHeader1 and PageHeader2 follow the same rule.
    ''' </summary>
    Private Sub ReportTitle1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If var_NewPageGrp = 1 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The header handlers from here on print the caller-set fields through the report's ToString
    ''' helper, while fixed captions return literal strings.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_perioada, True)
    End Sub
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RAPORT DE GESTIUNE"
    End Sub
    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub
    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, w_dataOra, True)
    End Sub
    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "perioada"
    End Sub
    Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_cont, True)
    End Sub
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vRegCom, True)
    End Sub
    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vAdresa, True)
    End Sub
    Public Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vCapital, True)
    End Sub
    ''' <summary>
    ''' The #%# prefix together with StoreToPrinted defers this text; its final string comes from
    ''' Text50_GetValue_End, because TotalPageCount is only known after all pages are built.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Example: on the second of five pages this returns "pagina 2/5".
    ''' </summary>
    Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return "pagina " + ToString(sender, PageNumber, True) + "/" + ToString(sender, TotalPageCount, True)
    End Function
    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c)Northwind Apps  www.northwind.example"
    End Sub
    Private Sub PageHeader1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If var_NewPageGrp = 1 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "   Tip"
    End Sub
    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numar"
    End Sub
    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub
    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Observatii"
    End Sub
    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare Intrare"
    End Sub
    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare Iesire"
    End Sub
    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DOCUMENT"
    End Sub
    Private Sub PageHeader2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If var_NewPageGrp = 1 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold precedent"
    End Sub
    ''' <summary>
    ''' When the balance is below zero, the text is drawn in red on a transparent background in
    ''' Arial 8 and stays enabled; at zero or above, the designed look is kept. Text59 and Text22
    ''' use the same rule.
    ''' </summary>
    Private Sub Text26_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wSoldTot < 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Formats the balance through Text26's TextFormat as it stands when this text is evaluated, so
    ''' a header printed after some rows shows the balance carried so far rather than the opening
    ''' value.
    ''' </summary>
    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, Me.wSoldTot))
    End Sub
    ''' <summary>
    ''' Group condition is the row date, so a new group starts whenever DATANIR changes between
    ''' consecutive rows.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = Me.wtbl.DATANIR
    End Sub
    ''' <summary>
    ''' Mirror of the title rule: with var_NewPageGrp 0, the date group header is disabled, so
    ''' per-date headers appear only in the other layout.
    ''' </summary>
    Private Sub GroupHeader1_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If var_NewPageGrp = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "din data"
    End Sub
    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    ''' <summary>
    ''' Text38, Text40 and Text42 print the same values as Text46, Text47 and Text30; the
    ''' var_NewPageGrp conditions decide which of the two header layouts is enabled.
    ''' </summary>
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub
    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, w_dataOra, True)
    End Sub
    Public Sub Text58__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold precedent"
    End Sub
    Private Sub Text59_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If wSoldTot < 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text59.TextFormat.Format(CheckExcelValue(sender, Me.wSoldTot))
    End Sub
    Public Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the DATANIR of the current group, formatted by Text60's own TextFormat.
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DATANIR))
    End Sub
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RAPORT DE GESTIUNE"
    End Sub
    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_cont, True)
    End Sub
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "   Tip"
    End Sub
    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numar"
    End Sub
    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub
    Public Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Observatii"
    End Sub
    Public Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare Intrare"
    End Sub
    Public Sub Text41__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare Iesire"
    End Sub
    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DOCUMENT"
    End Sub
    Public Sub Text131__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.vAdresa, True)
    End Sub
    Public Sub Text132__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.vCapital, True)
    End Sub
    Public Sub Text48__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.vRegCom, True)
    End Sub
    ''' <summary>
    ''' Sets wNrcrt back to 1 and zeroes only the group totals var_totI and var_totO; var_totI_T and
    ''' var_totO_T are left alone and keep accumulating.
    ''' </summary>
    Public Sub GroupHeader1_BeginRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.wNrcrt = 1
        Me.var_totO = 0
        Me.var_totI = 0
    End Sub
    Public Sub GroupHeader1_EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.wNrcrt = 1
    End Sub
    ''' <summary>
    ''' Adds one to wNrcrt each time the group header renders, and GroupHeader1_EndRender puts it
    ''' back to 1.
    ''' </summary>
    Public Sub GroupHeader1_Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.wNrcrt += 1
    End Sub
    ''' <summary>
    ''' Keeps a row only when DATANIR lies between varData1 and varData2 with both ends included, so
    ''' a row dated exactly varData2 is kept.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = Me.wtbl.DATANIR >= Me.varData1 And Me.wtbl.DATANIR <= Me.varData2
    End Sub
    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.TIP_DOC, True)
    End Sub
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.NUMAR_NIR, True)
    End Sub
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DATANIR))
    End Sub
    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.EXPLICATII, True)
    End Sub
    ''' <summary>
    ''' Incoming column: when TIP_SUMA is 0, it shows SUMA_NIR if that is nonzero and SUMA
    ''' otherwise; any other TIP_SUMA shows 0. Example: TIP_SUMA 0, SUMA_NIR 75 and SUMA 80 show 75.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, IIF(Me.wtbl.TIP_SUMA = 0, IIF(Me.wtbl.SUMA_NIR <> 0, Me.wtbl.SUMA_NIR, Me.wtbl.SUMA), 0)))
    End Sub
    ''' <summary>
    ''' Outgoing column: SUMA only when TIP_SUMA is positive. A row with negative TIP_SUMA shows 0
    ''' here and in the incoming column and adds to neither total, yet Data1_Rendering still
    ''' subtracts its SUMA from the balance.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text11.TextFormat.Format(CheckExcelValue(sender, IIF(Me.wtbl.TIP_SUMA > 0, Me.wtbl.SUMA, 0)))
    End Sub
    ''' <summary>
    ''' With a nonzero SUMA_NIR, DENUMIRE is padded or cut to exactly 20 characters, then followed
    ''' by ",FC : ", NUMAR, two spaces and DATA as a short date in the current culture. Otherwise
    ''' DENUMIRE is padded or cut to 30 characters. Example: "ABC" gets 17 trailing spaces before
    ''' ",FC : ".
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(Me.wtbl.SUMA_NIR <> 0, Me.wtbl.DENUMIRE.ToString.PadRight(20).Substring(0, 20) + ",FC : " + Me.wtbl.NUMAR.ToString + "  " + Me.wtbl.DATA.ToShortDateString, Me.wtbl.DENUMIRE.ToString.PadRight(30).Substring(0, 30)), True)
    End Sub
    ''' <summary>
    ''' Runs for each row Data1 renders, so the balance and all four totals include only rows that
    ''' passed Data1__GetFilter.
    ''' </summary>
    Public Sub Data1_Rendering(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Running balance. Each rendered row adds its amount when TIP_SUMA is 0 and subtracts it
        ' otherwise. For receipts the amount is SUMA_NIR when that is nonzero, else SUMA; other
        ' rows use SUMA, as the payments column does. Example: balance 100,
        ' then a receipt with SUMA_NIR 0 and SUMA 50 gives 150; a later payment with TIP_SUMA 1,
        ' SUMA_NIR 0 and SUMA 30 gives 120. This only accumulates, so the caller must load
        ' wSoldTot with the previous balance first.
        Me.wSoldTot = Me.wSoldTot + IIF(Me.wtbl.TIP_SUMA = 0, 1, -1) * IIF(Me.wtbl.TIP_SUMA = 0 AndAlso Me.wtbl.SUMA_NIR <> 0, Me.wtbl.SUMA_NIR, Me.wtbl.SUMA)
        ' Group and whole-run totals use the same selection as Text11 and Text17, so Text23 and
        ' Text16 equal the sums of the printed columns for the group.
        Me.var_totO = Me.var_totO + IIF(Me.wtbl.TIP_SUMA > 0, Me.wtbl.SUMA, 0)
        Me.var_totI = Me.var_totI + IIF(Me.wtbl.TIP_SUMA = 0, IIF(Me.wtbl.SUMA_NIR <> 0, Me.wtbl.SUMA_NIR, Me.wtbl.SUMA), 0)
        Me.var_totO_T = Me.var_totO_T + IIF(Me.wtbl.TIP_SUMA > 0, Me.wtbl.SUMA, 0)
        Me.var_totI_T = Me.var_totI_T + IIF(Me.wtbl.TIP_SUMA = 0, IIF(Me.wtbl.SUMA_NIR <> 0, Me.wtbl.SUMA_NIR, Me.wtbl.SUMA), 0)

    End Sub
    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold :"
    End Sub
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Reads DATANIR from the row current in wtbl when this footer text is evaluated.
        e.Value = Text21.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DATANIR))
    End Sub
    Private Sub Text22_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.wSoldTot < 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Balance after the rows processed so far, colored red by Text22_Conditions when negative.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text22.TextFormat.Format(CheckExcelValue(sender, Me.wSoldTot))
    End Sub
    ''' <summary>
    ''' Text23 and Text16 print the group totals built up in Data1_Rendering since the last reset in
    ''' GroupHeader1_BeginRender.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text23.TextFormat.Format(CheckExcelValue(sender, Me.var_totI))
    End Sub
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, Me.var_totO))
    End Sub
    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total rulaj :"
    End Sub
    ''' <summary>
    ''' Panel6 follows the group header rule and is hidden when var_NewPageGrp is 0.
    ''' </summary>
    Private Sub Panel6_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If var_NewPageGrp = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Text65 and Text68 print the caller-supplied wSemnat2 and wSemnat3 strings as they are.
    ''' </summary>
    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub
    Public Sub Text68__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub
End Class
