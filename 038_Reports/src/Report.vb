' Defines a Stimulsoft report that prints a request to the health insurance house for the refund
' of paid sick-leave allowances. The report fills in company details, a month/year, a certificate
' count and several amounts. The caller sets the var_* strings, the wVis flag and the wtbl data
' source before rendering. Each GetValue handler supplies one text box's content, either a fixed
' Romanian phrase or a value from those fields or from wtbl, and the amount boxes pass through
' their own TextFormat. When wVis is False, each Conditions handler restyles its amount or period
' box and then disables it, so the document prints without those figures.
#Region "Stimulsoft namespaces" 
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Print
#End Region

Partial Public Class Report
    Inherits StiReport

    ''' <summary>
    ''' Company details shown in the header and body, written as-is by the caller and passed through
    ''' the report's ToString when a box is rendered. Several of them feed two boxes each.
    ''' </summary>
    Public var_densoc As String
    ''' <summary>
    ''' var_cf feeds both Text36 and the "Codul fiscal : " line in Text47, so the two always show
    ''' the same fiscal code.
    ''' </summary>
    Public var_cf, var_luna, var_an As String
    ''' <summary>
    ''' var_adr feeds both Text38 and Text2.
    ''' </summary>
    Public var_adr As String
    ''' <summary>
    ''' var_cont feeds both Text12 and Text15.
    ''' </summary>
    Public var_cont As String
    ''' <summary>
    ''' var_banca feeds both Text29 and Text16.
    ''' </summary>
    Public var_banca As String
    ''' <summary>
    ''' Only Text39 reads var_casasig in this class.
    ''' </summary>
    Public var_casasig As String
    ''' <summary>
    ''' Read by every Conditions handler. As a Boolean field it starts as False, so unless the
    ''' caller sets it to True, the amount boxes Text41, Text42, Text58, Text21, Text28, Text49 and
    ''' Text63, plus the period and count boxes Text82 and Text84, are disabled and print nothing.
    ''' </summary>
    Public wVis As Boolean
    Public vDrE As String
    Public vDrG As String

    ''' <summary>
    ''' Component fields that the GetValue and Conditions handlers work with. Handlers such as
    ''' Text41__GetValue dereference their own field (Me.Text41.TextFormat), so these fields must be
    ''' assigned before the report renders.
    ''' </summary>
    Public Page1 As StiPage
    Public Anexa_10 As StiReportTitleBand
    Public Text31 As StiText
    Public Text25 As StiText
    Public Text32 As StiText
    Public Text33 As StiText
    Public Text34 As StiText
    Public Text35 As StiText
    Public Text36 As StiText
    Public Text37 As StiText
    Public Text38 As StiText
    Public Text39 As StiText
    Public Text51 As StiText
    Public Text52 As StiText
    Public Text55 As StiText
    Public Text7 As StiText
    Public Text9 As StiText
    Public Text11 As StiText
    Public Text13 As StiText
    Public Text14 As StiText
    Public Text46 As StiText
    Public Text47 As StiText
    Public Text26 As StiText
    Public Text2 As StiText
    Public Text6 As StiText
    Public Text29 As StiText
    Public Text10 As StiText
    Public Text12 As StiText
    Public Text30 As StiText
    Public Text15 As StiText
    Public Text16 As StiText
    Public Text19 As StiText
    Public Text41 As StiText
    Public Text82 As StiText
    Public Text83 As StiText
    Public Text84 As StiText
    Public Text42 As StiText
    Public Text85 As StiText
    Public Text3 As StiText
    Public Text4 As StiText
    Public Text5 As StiText
    Public Text17 As StiText
    Public Text24 As StiText
    Public Text53 As StiText
    Public Text54 As StiText
    Public Text59 As StiText
    Public Text56 As StiText
    Public Text57 As StiText
    Public Text58 As StiText
    Public Text61 As StiText
    Public Text18 As StiText
    Public Text20 As StiText
    Public Text21 As StiText
    Public Text22 As StiText
    Public Text23 As StiText
    Public Text27 As StiText
    Public Text28 As StiText
    Public Text40 As StiText
    Public Text43 As StiText
    Public Text48 As StiText
    Public Text49 As StiText
    Public Text50 As StiText
    Public Text60 As StiText
    Public Text62 As StiText
    Public Text63 As StiText
    Public Text64 As StiText
    Public Text65 As StiText
    Public Text66 As StiText
    Public Text67 As StiText
    Public Text68 As StiText
    Public Text69 As StiText
    Public Text70 As StiText
    Public Text71 As StiText
    Public Text72 As StiText
    Public Text75 As StiText
    Public Text76 As StiText
    Public Text77 As StiText
    Public Text78 As StiText
    Public Text79 As StiText
    Public Text80 As StiText
    Public Text81 As StiText
    Public Text86 As StiText
    Public HorizontalLinePrimitive8 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive6 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive14 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive15 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive16 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive17 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive18 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive21 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive22 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive23 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive3 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive4 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive5 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive7 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive9 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive10 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive11 As StiHorizontalLinePrimitive
    Public PageFooter1 As StiPageFooterBand
    Public Text44 As StiText
    Public Text45 As StiText
    Public ReportSummary1 As StiReportSummaryBand
    Public Text1 As StiText
    Public Text8 As StiText
    Public Text73 As StiText
    Public Text74 As StiText
    Public HorizontalLinePrimitive19 As StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive20 As StiHorizontalLinePrimitive
    ''' <summary>
    ''' The watermark and printer settings are not touched by any handler in this class.
    ''' </summary>
    Public Page1_Watermark As StiWatermark
    Public Report_PrinterSettings As StiPrinterSettings
    ''' <summary>
    ''' Source of the period, the certificate counts and the money amounts. Every amount handler
    ''' reads one member of its current row, so wtbl must be set before rendering or those handlers
    ''' fail on Nothing.
    ''' </summary>
    Public wtbl As wtblDataSource

    ''' <summary>
    ''' The constructor only calls InitializeComponent. Any field that a handler needs has to be
    ''' ready once construction finishes, because rendering may start right after.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Handlers that set e.Value to a string literal only supply a fixed label. To change the
    ''' printed wording, edit the literal here, not the data.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr"
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Chr(13) + Chr(10) is a CR/LF pair, so the annex caption prints on two lines inside one
        ' text box.
        e.Value = "Anexa nr.2 " + Chr(13) + Chr(10) + "(Anexa nr. 10 la norme) "
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Catre Casa de Asigurari de Sanatate,"
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Unitatea"
    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ",cod fiscal"
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Passing True to ToString hands the raw field to the report's own conversion. Text46
        ' repeats the same var_densoc value elsewhere on the page, so both boxes always match.
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_cf, True)

    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ",cu sediul in:"
    End Sub

    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_adr, True)
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The only box driven by var_casasig. Its label text comes from the separate Text32
        ' literal.
        e.Value = Me.ToString(sender, Me.var_casasig, True)
    End Sub

    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "cont"
    End Sub

    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ",deschis la Trezoreria/Banca"
    End Sub

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Each row code ("- J1", "- J1-1", "- J2", "- J2-2", "- J2-3", "- J3") is its own box,
        ' paired with an amount box and a " lei" label. Adding a row means adding all three boxes.
        e.Value = "- J1"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "La prezenta cerere depunem un numar de"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "solicita restituirea sumelor."
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This sentence continues in Text13. Because the wording is split across two boxes, a
        ' change to it usually touches both.
        e.Value = "Ne asumam raspunderea pentru realitatea datelor prezentate mai sus si pentru corectitudinea determinarii drepturilor de"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "indemnizatii sociale de sanatate."
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Anexa: Centralizator privind certificatele de concediu medical aferent lunii/lunilor"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Second box showing var_densoc, kept equal to Text35 by reading the same field.
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The prefix is joined to the converted field, so var_cf = "123" prints "Codul fiscal :
        ' 123". If var_cf is empty, only the prefix remains.
        e.Value = "Codul fiscal : " + Me.ToString(sender, Me.var_cf, True)

    End Sub

    Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "UNITATEA"
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same source as Text38, so the address appears identically in both places.
        e.Value = Me.ToString(sender, Me.var_adr, True)

    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Adresa:"
    End Sub

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same source as Text16.
        e.Value = Me.ToString(sender, Me.var_banca, True)

    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont:"
    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same source as Text15. Both boxes print the account.
        e.Value = Me.ToString(sender, Me.var_cont, True)
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Trezoreria/Banca:"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_cont, True)
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_banca, True)
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The leading space in " lei" separates the currency word from the amount box printed
        ' before it. The same literal recurs for each row.
        e.Value = " lei"
    End Sub

    ''' <summary>
    ''' The report engine calls this before Text41 is rendered. When wVis is False, it sets red
    ''' text, a transparent fill, Arial 8 and no border, then disables the component. Because
    ''' Enabled is set to False last, the box is dropped from the output, so the styling does not
    ''' show. When wVis is True, nothing changes and the designer's style applies.
    ''' </summary>
    Private Sub Text41_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            ' Disabling here hides the component for this render. Each later Conditions handler
            ' repeats this same block for its own box.
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Total amount to recover. TOT_RECUP goes through CheckExcelValue and is then formatted by
        ' Text41's own TextFormat, so digits, separators and decimals follow that format setting,
        ' not this code.
        e.Value = Me.Text41.TextFormat.Format(CheckExcelValue(sender, wtbl.TOT_RECUP))
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the period box Text82.
    ''' </summary>
    Private Sub Text82_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Builds the period as month, " / ", year from the current wtbl row. For example, LUNA 3
        ' and AN 5 print "3 / 5". Each part goes through ToString separately, so an empty part
        ' leaves only the separator on that side.
        e.Value = Me.ToString(sender, wtbl.LUNA, True) + " / " + Me.ToString(sender, wtbl.AN, True)
    End Sub

    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "certificate de concediu medical aferente lunii/perioadei pentru care se"
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the certificate count Text84.
    ''' </summary>
    Private Sub Text84_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text84__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The five CAZ_G counters are added before conversion. With numeric counters 2, 1, 0, 3
        ' and 0, the box shows 6. This box has no TextFormat call, so the value is printed as
        ' ToString renders it.
        e.Value = Me.ToString(sender, wtbl.CAZ_G1 + wtbl.CAZ_G2 + wtbl.CAZ_G3 + wtbl.CAZ_G4 + wtbl.CAZ_G5, True)
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the first amount box.
    ''' </summary>
    Private Sub Text42_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Amount for row J1, taken from FN_G1 and formatted with Text42's TextFormat, the same way
        ' as the total.
        e.Value = Me.Text42.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G1))
    End Sub

    Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "/"
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text3, Text4 and Text5 hold one paragraph split across three boxes. Their line breaks
        ' depend on these boundaries, so reword them together.
        e.Value = "va rugam a ne vira suma platita asiguratilor salariati care se recupereaza din bugetul Fondului national unic de asigurari sociale de"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "sanatate potrivit art.38 din OUG 158/2005 privind concediile si indemnizatiile de asigurari sociale de sanatate,aprobata cu modificarile"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "si completari prin Legea nr. 399/2006,cu modificarile si completarile ulterioare,in cuantum de:"
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "din care:"
    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "lei,"
    End Sub

    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ","
    End Sub

    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ","
    End Sub

    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Describes row J1. The amount box next to it is Text42.
        e.Value = "reprezentand indemnizatii pentru incapacitate temporara de munca, cauzata de boli obisnuite sau de accidente în afara muncii, din care:"
    End Sub

    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J1-1"
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the J1-1 amount.
    ''' </summary>
    Private Sub Text58_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Row J1-1 reads FN_G11, a separate member from FN_G1. This code does not compute either
        ' one from the other.
        e.Value = Me.Text58.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G11))
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii aferente certificatelor de concediu medical acordate pentru bolile infectocontagioase pentru care se impune masura izolarii;"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J2"
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the J2 amount.
    ''' </summary>
    Private Sub Text21_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Row J2 amount from FN_G2, formatted with Text21's format.
        e.Value = Me.Text21.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G2))
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii pentru prevenirea imbolnavirilor si recuperarea capacitatii de munca, exclusiv pentru situatiile rezultate ca urmare a unor accidente de munca sau boli profesionale, din care:"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J2-2"
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the J2-2 amount.
    ''' </summary>
    Private Sub Text28_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Row J2-2 amount from FN_G22.
        e.Value = Me.Text28.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G22))
    End Sub

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii aferente certificatelor de concediu medical acordate pentru carantina;"
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J2-3"
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the J2-3 amount.
    ''' </summary>
    Private Sub Text49_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Row J2-3 amount from FN_G23.
        e.Value = Me.Text49.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G23))
    End Sub

    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "reprezentand indemnizatii aferente certificatelor de concediu medical acordate pentru reducerea timpului de munca sau tratament balnear;"
    End Sub

    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "- J3"
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = " lei"
    End Sub

    ''' <summary>
    ''' Same hide-when-wVis-is-False block, applied to the J3 amount.
    ''' </summary>
    Private Sub Text63_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.wVis = False Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Row J3 amount from FN_G3, formatted with Text63's TextFormat, like the other amount
        ' boxes.
        e.Value = Me.Text63.TextFormat.Format(CheckExcelValue(sender, wtbl.FN_G3))
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Description label for the maternity allowance line, shown as fixed text.
        e.Value = "reprezentand indemnizatii pentru maternitate"
    End Sub


End Class
