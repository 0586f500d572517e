' Lays out a listing of receipts and payments on Stimulsoft, reading each row from the wtbl data
' source. Rows are grouped first by date (wtbl.DATA), then by a key built from the date, partner
' id and act number. Each row shows its amount in either the receipts or the payments column, by
' TIP_SUMA. The caller fills the public fields before rendering, and the header texts print them.
' Data1_Rendering updates a running balance in wSoldTot plus per-date and report-wide receipt and
' payment totals, which the balance texts read as the report renders. var_NewPageGrp switches off
' either the report title and both page headers (value 1) or the per-date group header (value 0);
' any other value leaves all of them on.
Imports Stimulsoft.Controls
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The calling code assigns these public fields before the report renders. The GetValue
    ''' handlers below read them as they stand at the moment each text is evaluated.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String
    ''' <summary>
    ''' Holds the starting balance given by the caller. Data1_Rendering then changes it in place, so
    ''' at any moment it is that start plus the receipts minus the payments of the rows rendered so
    ''' far. The "Sold precedent" texts print this current value.
    ''' </summary>
    Public wSoldTot As Decimal
    Public var_cont As String
    Public var_perioada As String
    Public var_titlu As String
    ''' <summary>
    ''' Receipt and payment totals for the current date group. GroupHeader1_BeginRender sets them
    ''' back to 0, and Data1_Rendering adds each row's amount to the matching one.
    ''' </summary>
    Public var_totI As Decimal
    Public var_totP As Decimal
    Public var_zi As Integer
    Public w_dataOra As String
    ''' <summary>
    ''' Row counter printed by Text1. GroupHeader1_BeginRender and GroupHeader1_EndRender set it to
    ''' 1, and GroupHeader1_Rendering adds one.
    ''' </summary>
    Public wNrcrt As Long
    Public wisRegCasa As Integer
    ''' <summary>
    ''' Layout switch read by the Conditions handlers. At 1, ReportTitle1, PageHeader1 and
    ''' PageHeader2 are disabled; at 0, GroupHeader1 is disabled. Any other value disables none of
    ''' them.
    ''' </summary>
    Public var_NewPageGrp As Integer
    Public wversDemo As Integer
    ''' <summary>
    ''' Report-wide receipt and payment totals. Data1_Rendering adds to them, and no handler here
    ''' resets them, so they cover every row rendered since the caller last set them.
    ''' </summary>
    Public var_totP_T As Decimal
    Public var_totI_T As Decimal
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public vAdresa As String
    Public vRegCom As String
    Public vCapital As String
    ''' <summary>
    ''' Text printed in the page footer by Text51.
    ''' </summary>
    Public wSftExp As String
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text131 As Stimulsoft.Report.Components.StiText
    Public Text132 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text51 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public PageHeader2 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Panel5 As Stimulsoft.Report.Components.StiPanel
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine9 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupHeader2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public GroupFooter2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel3 As Stimulsoft.Report.Components.StiPanel
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text36_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLine4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel7 As Stimulsoft.Report.Components.StiPanel
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Panel6 As Stimulsoft.Report.Components.StiPanel
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text68 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine11 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine12 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public ReportSummary1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Panel8 As Stimulsoft.Report.Components.StiPanel
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Panel4 As Stimulsoft.Report.Components.StiPanel
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public ReportSummary2 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text155 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Registru_casa_extrase_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
#Region "DataSources"
    ''' <summary>
    ''' Data source whose current-row fields (DATA, ID_CF, NR_ACT, SUMA, TIP_SUMA and others) every
    ''' band handler reads. The values always belong to the row being rendered at that moment.
    ''' </summary>
    Public wtbl As wtblDataSource
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " ReportTitle1"

    ''' <summary>
    ''' Hides the report title when the per-date layout is chosen (var_NewPageGrp = 1). It clears
    ''' the background and disables the band, so the company details come from GroupHeader1 instead.
    ''' </summary>
    Private Sub ReportTitle1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        If var_NewPageGrp = 1 Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_perioada, true)
    End Sub

    Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, true)
    End Sub

    Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_titlu, true)
    End Sub

    Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Adds the fixed "Cod fiscal : " prefix in front of the caller's var_cf value. Text40 does
        ' the same in the per-date header.
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, true)
    End Sub

    Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_cont, true)
    End Sub

    Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, w_dataOra, true)
    End Sub

    Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vRegCom, true)
    End Sub

    Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vAdresa, true)
    End Sub

    Sub Text132__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vCapital, true)
    End Sub


#End Region

#Region " PageFooter1"


    Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The total page count is not known while pages are still being laid out. So this value is
        ' only a placeholder string with the page tokens.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        ' StoreToPrinted keeps the text for evaluation once rendering has finished. At that point
        ' Text50_GetValue_End supplies the final string with real page numbers.
        e.StoreToPrinted = true
    End Sub
    Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

        Dim Text50_GetValue_Return As String
        ' Builds the final footer text from the finished page numbers. For example, page 2 of a
        ' 5-page report gives "pagina 2/5".
        Text50_GetValue_Return = "pagina " & ToString(sender, PageNumber, true) & "/" & ToString(sender, TotalPageCount, true)
        Return Text50_GetValue_Return
    End Function


    Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSftExp, true)
    End Sub

#End Region

#Region " PageHeader1"

    ''' <summary>
    ''' Uses the same rule as ReportTitle1_Conditions. With var_NewPageGrp = 1, this column-caption
    ''' header is disabled because GroupHeader1 carries its own captions.
    ''' </summary>
    Private Sub PageHeader1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        If var_NewPageGrp = 1 Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Column captions for the data band, in this order: row number, act, date, explanations,
    ''' invoice, partner, receipts, payments, account. Text1, Text12 to Text19 and Text28 fill them
    ''' per row.
    ''' </summary>
    Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Crt."
    End Sub

    Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Act"
    End Sub

    Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Explicatii"
    End Sub

    Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr. Factura"
    End Sub

    Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod / Denumire partener"
    End Sub

    Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Incasari"
    End Sub

    Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Plati"
    End Sub

    Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont"
    End Sub


#End Region

#Region " PageHeader2"

    ''' <summary>
    ''' Hides the "Sold precedent" page header in the per-date layout (var_NewPageGrp = 1). In that
    ''' layout Panel5 in GroupHeader1 shows the carried balance instead.
    ''' </summary>
    Private Sub PageHeader2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        If var_NewPageGrp = 1 Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold precedent"
    End Sub

    ''' <summary>
    ''' Styles the balance text when the running balance is negative: red text, transparent
    ''' background, Arial 8, and the component kept enabled. A zero or positive balance keeps the
    ''' designed style.
    ''' </summary>
    Private Sub Text26_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        If wSoldTot < 0 Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Prints wSoldTot as it stands when this page header renders, which is the balance carried in
    ''' from the rows already rendered. For example, with a start of 1000 and 300 net payments on
    ''' earlier pages, it prints 700 through Text26's format.
    ''' </summary>
    Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text26.TextFormat.Format(CheckExcelValue(sender, wSoldTot))
    End Sub

#End Region

#Region " GroupHeader1"

    ''' <summary>
    ''' The group condition is the row's date, so every run of consecutive rows with the same DATA
    ''' forms one group under this header.
    ''' </summary>
    Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.DATA
    End Sub
    ''' <summary>
    ''' Disables the per-date header in the page-header layout (var_NewPageGrp = 0). In that layout
    ''' the report title and page headers already show the same company details and captions.
    ''' </summary>
    Private Sub GroupHeader1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        If var_NewPageGrp = 0 Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub
    Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "din data"
    End Sub

    Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, true)
    End Sub

    Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_titlu, true)
    End Sub

    Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " & ToString(sender, var_cf, true)
    End Sub

    Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_cont, true)
    End Sub

    Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, w_dataOra, true)
    End Sub

    Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Crt."
    End Sub

    Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Act"
    End Sub

    Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Explicatii"
    End Sub

    Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr. Factura"
    End Sub

    Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod / Denumire Cl/Fz"
    End Sub

    Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Incasari"
    End Sub

    Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Plati"
    End Sub

    Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ContC"
    End Sub

    Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sold precedent"
    End Sub

    ''' <summary>
    ''' Uses the same negative-balance styling as Text26_Conditions, here applied to the balance
    ''' text inside the per-date header.
    ''' </summary>
    Private Sub Text59_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        If wSoldTot < 0 Then
            CType(sender, IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, StiComponent).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Shows the balance carried into this date group, meaning wSoldTot after all rows of earlier
    ''' dates have gone through Data1_Rendering.
    ''' </summary>
    Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text59.TextFormat.Format(CheckExcelValue(sender, wSoldTot))
    End Sub
    ''' <summary>
    ''' Prints the group's date through Text60's format, next to the carried balance.
    ''' </summary>
    Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

#End Region

#Region " GroupHeader2"

    ''' <summary>
    ''' Starts a new date group: sets the row counter to 1 and clears the per-group receipt and
    ''' payment totals. It does not touch wSoldTot or the report-wide totals, so the balance carries
    ''' across groups.
    ''' </summary>
    Sub GroupHeader1_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        wNrcrt = 1
        var_totP = 0
        var_totI = 0
    End Sub
    ''' <summary>
    ''' Puts the row counter back to 1 after the band has rendered. Numbering therefore starts again
    ''' from 1 after each reset rather than running across the whole report.
    ''' </summary>
    Sub GroupHeader1_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        wNrcrt = 1
    End Sub
    ''' <summary>
    ''' Adds one to the row counter each time this handler runs. Text1 prints the value held when a
    ''' row renders, so after the reset to 1 and two runs it shows "3.".
    ''' </summary>
    Sub GroupHeader1_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        wNrcrt = wNrcrt + 1
    End Sub
    ''' <summary>
    ''' The inner group key joins the three values as text with no separator. For example, ID_CF 12
    ''' and NR_ACT "7" append "127" after the date text. Rows stay in one group while the joined key
    ''' is unchanged.
    ''' </summary>
    Sub GroupHeader2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.DATA.ToString + wtbl.ID_CF.ToString + wtbl.NR_ACT.ToString
    End Sub

#End Region

#Region " Data1"

    ''' <summary>
    ''' Prints the row counter followed by a period, for example "4.".
    ''' </summary>
    Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wNrcrt, true) & "."
    End Sub

    Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NR_ACT, true)
    End Sub

    Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Formats the row's date with the format set on Text13. CheckExcelValue is applied first,
        ' as for the other formatted numeric and date texts.
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.EXPLICATII, true)
    End Sub

    Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' An invoice id equal to "0" prints as an empty cell instead of the digit.
        e.Value = ToString(sender, IIF(wtbl.ID_FACT <> "0", wtbl.ID_FACT, ""), true)
    End Sub

    Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DEN_CF, true)
    End Sub

    Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Receipts column: shows SUMA only when TIP_SUMA is 1; every other row shows 0 through
        ' Text17's format.
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, IIF(wtbl.TIP_SUMA = 1, wtbl.SUMA, 0)))
    End Sub

    Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Payments column: shows SUMA only when TIP_SUMA is 0; every other row shows 0 here.
        e.Value = Text18.TextFormat.Format(CheckExcelValue(sender, IIF(wtbl.TIP_SUMA = 0, wtbl.SUMA, 0)))
    End Sub

    Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.CONTC, true)
    End Sub

    Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A partner id of 0 prints as an empty cell, so rows without a partner leave the code
        ' column blank.
        e.Value = ToString(sender, IIF(wtbl.ID_CF <> 0, wtbl.ID_CF, ""), true)
    End Sub

    ''' <summary>
    ''' Runs once per rendered data row and is the only place the balance and totals change. The
    ''' header texts therefore show values that depend on how many rows have rendered before them.
    ''' </summary>
    Sub Data1_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' TIP_SUMA 1 adds SUMA to the balance, and any other TIP_SUMA subtracts it. For example, a
        ' balance of 1000 and a row with TIP_SUMA 0 and SUMA 200 leaves 800.
        wSoldTot = wSoldTot + IIF(wtbl.TIP_SUMA = 1, 1, -1) * wtbl.SUMA

        ' Per-date totals: payments count only TIP_SUMA 0 and receipts only TIP_SUMA 1.
        ' GroupHeader1_BeginRender clears both at each new date.
        var_totP = var_totP + IIF(wtbl.TIP_SUMA = 0, wtbl.SUMA, 0)
        var_totI = var_totI + IIF(wtbl.TIP_SUMA = 1, wtbl.SUMA, 0)

        ' The same split is applied to the report-wide totals, which no handler here clears
        ' between groups.
        var_totP_T = var_totP_T + IIF(wtbl.TIP_SUMA = 0, wtbl.SUMA, 0)
        var_totI_T = var_totI_T + IIF(wtbl.TIP_SUMA = 1, wtbl.SUMA, 0)
    End Sub

#End Region

#Region " GroupFooter2"

    ''' <summary>
    ''' Hides the inner group footer (the per-document subtotal band) in three cases: the report's
    ''' Line counter is 1, the act number is blank, or it is "0". Hiding clears the background,
    ''' removes all borders and disables the band. Otherwise the footer keeps its designed style.
    ''' </summary>
    Private Sub GroupFooter2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)


        ' VB's Or evaluates every operand, so NR_ACT.Trim and the "0" comparison are computed even
        ' when Line equals 1. A blank act number is recognised after trimming, so "   " counts as
        ' blank.
        If Me.Line = 1 Or wtbl.NR_ACT.Trim = "" Or wtbl.NR_ACT = "0" Then
            CType(sender, IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, StiComponent).Enabled = False
        End If
    End Sub

#End Region

End Class
