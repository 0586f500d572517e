' Supplies the values for this report's text, image and band components: fixed column captions and
' labels, per-row fields from wBC, wMatC and wMAN, section totals, VAT and grand total, and the
' rule that hides the client-materials bands. Most numeric values pass through CheckExcelValue and
' are then formatted by the component's own TextFormat. The column sums follow a set order: a
' group header's BeginRender resets its aggregates and texts, each Rendering call adds the current
' row, and EndRender rebinds the total texts to the _End functions that read the finished
' aggregates. wTOTb, wTOTb_CUTVA, wTOTm and wCotaTVA are only read in this code, never assigned.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text38.TextFormat.Format(CheckExcelValue(sender, wBC.PRET))
    End Sub
    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The line value is quantity times unit price, rounded to two decimals before formatting;
        ' for example, 2.5 × 4.333 = 10.8325 gives 10.83.
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, Math.Round((wBC.CANTITATE * wBC.PRET), 2)))
    End Sub
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL  MATERIALE: "
    End Sub
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This expression is only a placeholder. With StoreToPrinted set, the printed component is
        ' kept so that Text13_GetValue_End can supply the real sum. That function is attached in
        ' GroupHeaderBand1__EndRender, after every row has been added.
        e.Value = "#%#{Sum(wBC.CANTITATE)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text13_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Result As String
        ' The aggregate's result is converted to Decimal through ChangeType and then CDec, so the
        ' formatter always receives a Decimal whatever type the sum returns.
        _Result = Text13.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text13_Sum.GetValue(), GetType(Decimal), True))))
        Return _Result
    End Function
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This sums the PRET column itself, meaning the unit prices, while the money total of the
        ' materials section is Text34, which is taken from wTOTb.
        e.Value = "#%#{Sum(wBC.PRET)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Result As String
        _Result = Text16.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text16_Sum.GetValue(), GetType(Decimal), True))))
        Return _Result
    End Function
    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' wTOTb is not computed from the rows here; its value is used exactly as it stands when
        ' the component renders.
        e.Value = Text34.TextFormat.Format(CheckExcelValue(sender, wTOTb))
    End Sub
    Private Sub GroupHeaderBand3_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When wVizMatC is False, the band is made transparent, loses its borders and is disabled,
        ' so the client-materials section is not printed. When it is True, the band keeps its
        ' designed look.
        If wVizMatC = False Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD"
    End Sub
    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "MATERIALE CLIENT" & vbCrLf & ""
    End Sub
    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET"
    End Sub
    Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CANTITATE"
    End Sub
    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub
    Private Sub DataBand2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This applies the same hiding rule as GroupHeaderBand3_Conditions, so the data rows of
        ' client materials follow the same wVizMatC switch as their header.
        If wVizMatC = False Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shows the quantity of the current wMatC row; no price or value is computed for client
        ' materials in this code.
        e.Value = Text83.TextFormat.Format(CheckExcelValue(sender, wMatC.CANTITATE))
    End Sub
    Public Sub Text84__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wMatC.DENUMIRE, True)
    End Sub
    Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A fixed string is shown in place of a number. Text87 repeats the same string, so both
        ' columns print identical filler on every row.
        e.Value = Text86.TextFormat.Format(CheckExcelValue(sender, "///////////////////"))
    End Sub
    Public Sub Text87__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text87.TextFormat.Format(CheckExcelValue(sender, "///////////////////"))
    End Sub
    Private Sub GroupFooterBand2_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This applies the same wVizMatC rule to the footer, so header, rows and footer of the
        ' section appear or disappear together.
        If wVizMatC = False Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub
    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "COD"
    End Sub
    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "MANOPERA" & vbCrLf & ""
    End Sub
    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET"
    End Sub
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ORE"
    End Sub
    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE"
    End Sub
    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text36.TextFormat.Format(CheckExcelValue(sender, wMAN.ORE))
    End Sub
    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wMAN.DENUMIRE, True)
    End Sub
    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The labour row's ID is printed as text in the code column.
        e.Value = ToString(sender, wMAN.ID, True)
    End Sub
    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text63.TextFormat.Format(CheckExcelValue(sender, wMAN.TARIF))
    End Sub
    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The labour value is hours times rate and is not rounded before formatting. For example,
        ' 2.5 × 80 = 200, and any display rounding comes from Text64's TextFormat.
        e.Value = Text64.TextFormat.Format(CheckExcelValue(sender, wMAN.ORE * wMAN.TARIF))
    End Sub
    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL  MANOPERA: "
    End Sub
    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This uses the same placeholder pattern as Text13; the real value comes from
        ' Text53_GetValue_End, which is attached in GroupHeaderBand2__EndRender.
        e.Value = "#%#{Sum(wMAN.ORE)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Result As String
        _Result = Text53.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text53_Sum.GetValue(), GetType(Decimal), True))))
        Return _Result
    End Function
    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This sums the TARIF rates of the labour rows, while the labour money total is Text55,
        ' which is taken from wTOTm.
        e.Value = "#%#{Sum(wMAN.TARIF)}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text54_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Result As String
        _Result = Text54.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text54_Sum.GetValue(), GetType(Decimal), True))))
        Return _Result
    End Function
    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text55.TextFormat.Format(CheckExcelValue(sender, wTOTm))
    End Sub
    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL FARA TVA  : "
    End Sub
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TVA  : "
    End Sub
    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL  : "
    End Sub
    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The total without VAT adds the materials and labour totals; for example, wTOTb 100 plus
        ' wTOTm 200 gives 300.
        e.Value = Text35.TextFormat.Format(CheckExcelValue(sender, wTOTb + wTOTm))
    End Sub
    Public Sub lblSefSec__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SEF SECTIE,"
    End Sub
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Client:"
    End Sub
    Public Sub lblExp1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CERTIFICAT DE GARANTIE SI CALITATE" & vbCrLf & ""
    End Sub
    Public Sub lblExp3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wlnGar1, True)
    End Sub
    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SEMNATURA,"
    End Sub
    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' VAT is computed on labour from the rate and rounded to two decimals, but for materials
        ' it is the difference between the with-VAT and without-VAT totals. For example, wTOTm 200
        ' at rate 19 gives 38.00; wTOTb_CUTVA 119 minus wTOTb 100 gives 19; the shown VAT is 57.
        e.Value = Text65.TextFormat.Format(CheckExcelValue(sender, Math.Round((wTOTm * wCotaTVA) / 100, 2) + (wTOTb_CUTVA - wTOTb)))
    End Sub
    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The grand total is labour with VAT, rounded to two decimals, plus materials already
        ' including VAT. Continuing the example, 200 × 119 / 100 = 238.00, plus 119, gives 357,
        ' which equals 300 plus 57.
        e.Value = Text66.TextFormat.Format(CheckExcelValue(sender, Math.Round((wTOTm * (100 + wCotaTVA)) / 100, 2) + wTOTb_CUTVA))
    End Sub
    Public Sub Image2__GetImageData(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        e.Value = wSIGLAImg
    End Sub
    Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, varMec, True)
    End Sub
    Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, verSefSEC, True)
    End Sub
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This sentence continues in Text39, so the two components must stay in order, one after
        ' the other, for the text to read correctly.
        e.Value = "La solicitarea beneficiarului unitatea pune la dispozitie spatiu special amena" & _
          "jat pentru vizualizarea lucrarilor efectuate si a modului in care sunt utilizate"
    End Sub
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "piesele,ansamblele si materialele precum si accesul la registrul de inspec" & _
          "tii finale.Pentru piesele si materialele furnizate de client acesta nu solicita g" & _
          "arantie."
    End Sub
    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, varTXTExecu, True)
    End Sub

    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Init must run before the first CalcItem; otherwise sums from an earlier rendering of
        ' this group would carry over. Clearing TextValue drops the placeholder text until
        ' EndRender sets the final source.
        Text13_Sum.Init()
        CType(Text13, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text16_Sum.Init()
        CType(Text16, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""

    End Sub
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This switches the total texts to the _End functions. Because those functions read the
        ' aggregates, the switch has to come after every Rendering call has added its row.
        CType(Text13, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text13_GetValue_End))
        CType(Text16, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text16_GetValue_End))
    End Sub

    Public Sub GroupHeaderBand2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

        ' This is the labour counterpart of GroupHeaderBand1__BeginRender; it resets the hour and
        ' rate sums before any wMAN row is added.
        Text53_Sum.Init()
        CType(Text53, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
        Text54_Sum.Init()
        CType(Text54, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""

    End Sub
    Public Sub GroupHeaderBand2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Binds the labour totals to their _End functions once GroupHeaderBand2 has finished
        ' rendering, so they show the complete sums of hours and rates.
        CType(Text53, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
        CType(Text54, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text54_GetValue_End))
    End Sub


    Public Sub GroupHeaderBand1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Each time this band renders, the current wBC row's quantity and unit price are added to
        ' the running sums.
        Text13_Sum.CalcItem(wBC.CANTITATE)
        Text16_Sum.CalcItem(wBC.PRET)

    End Sub
    Public Sub GroupHeaderBand2__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The current wMAN row's hours and rate are added to the labour sums each time
        ' GroupHeaderBand2 renders.
        Text53_Sum.CalcItem(wMAN.ORE)
        Text54_Sum.CalcItem(wMAN.TARIF)

    End Sub
    Public Sub DevizWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Text50 gets its text from Text50_GetValue_End only after this band has finished
        ' rendering, so that function's value is evaluated at that point.
        CType(Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

End Class
