' Defines a report that lists, for each selected account, the postings on its debit side and on
' its credit side, with opening, turnover and closing balances. The header and footer texts come
' from public string fields and fixed labels. For each account row in wTblCont, one group opens on
' the account number. DataBand1 keeps only selected rows, DataBand3 pulls wtbl rows debited to
' that account, and DataBand4 pulls wtbl rows credited to it. Each data band resets its running
' sum when it starts and adds each rendered row, so the group footer texts are only correct once
' both bands have rendered for the current account. The page-number footer is filled in again
' after the whole report is rendered, when the page total is known.
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Dialogs

Partial Public Class Report
    Inherits StiReport


    ''' <summary>
    ''' These fields are read at render time, so they must be set before the report renders. Text46
    ''' prints var_densoc, Text47 prints var_cf after its label, and Text6 and Text12 print var_luna
    ''' and var_an around the "-" of Text10.
    ''' </summary>
    Public var_densoc As String
    Public var_cf As String
    Public varData As String
    Public wDenGest As String
    Public var_luna As String
    Public var_an As String

    Public wVarSel As String
    ''' <summary>
    ''' Running totals for the current account. wSumD is reset by DataBand3_BeginRender and grown by
    ''' DataBand3_Rendering. wSumC does the same through DataBand4. Text19, Text20, Text13 and
    ''' Text15 read these totals.
    ''' </summary>
    Public wSumD As Decimal
    Public wSumC As Decimal
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public DataBand1 As Stimulsoft.Report.Components.StiDataBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public HeaderBand1 As Stimulsoft.Report.Components.StiHeaderBand
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public DataBand3 As Stimulsoft.Report.Components.StiDataBand
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public HeaderBand3 As Stimulsoft.Report.Components.StiHeaderBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive40 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive40 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive41 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive41 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive43 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive43 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive9 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive10 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive11 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive39 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive39 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive42 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive42 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public DataBand4 As Stimulsoft.Report.Components.StiDataBand
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public HorizontalLinePrimitive12 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public GroupFooterBand1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Report_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' wTblCont supplies one row per account with CONT, DENUMIRE, ALES, ID, SIC and SID. wtbl
    ''' supplies posting rows with CONTB, CONTC and SUMA, matched to the account by the DataBand3
    ''' and DataBand4 filters.
    ''' </summary>
    Public wtbl As wtblDataSource
    Public wTblCont As wTblContDataSource

    Public Sub New()
        MyBase.New()
        'This call is required by the Stimulsoft Report Designer.
        InitializeComponent()
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CARTEA MARE"
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "luna"
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_luna, True)
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "-"
    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_an, True)
    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' TotalPageCount is not final while pages are still being built. This placeholder is
        ' therefore stored with the printed component, and ReportWordsToEnd__EndRender later swaps
        ' it for Text44_GetValue_End.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    '************************************************************
    ' Return the page number text of Text44 after the print.
    '************************************************************
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim _Result As String
        ' Builds the final footer text from the finished page counts. For example, page 2 of 5
        ' yields "pagina 2 din 5".
        _Result = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
        Return _Result
    End Function

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing carriage return and line feed end the footer text with a line break.
        e.Value = "(c) Contoso S.R.L.   www.contoso.example" + ControlChars.Cr + ControlChars.Lf
    End Sub

    Public Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' The group condition is the account number, so a new group header and footer pair starts
        ' whenever CONT changes from one wTblCont row to the next.
        e.Value = wTblCont.CONT
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Joins the account number and its name, for example CONT "401" and DENUMIRE "Furnizori"
        ' give "401    - Furnizori".
        e.Value = (ToString(sender, wTblCont.CONT, True) + "    - ") + ToString(sender, wTblCont.DENUMIRE, True)
    End Sub

    Public Sub DataBand1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        ' A wTblCont row is printed only when ALES equals 1 and ID is not empty. Rows failing
        ' either test are skipped together with their nested debit and credit lists.
        e.Value = (wTblCont.ALES = 1) And (wTblCont.ID <> "")
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont corespondent"
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DEBIT"
    End Sub

    Public Sub DataBand3__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        ' The debit list keeps the wtbl rows whose debited account CONTB is the current group's
        ' account. Text1 then shows the other side of each posting, CONTC.
        e.Value = wtbl.CONTB = wTblCont.CONT
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.CONTC, True)
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CheckExcelValue receives the raw amount, and the component's own TextFormat turns it
        ' into the printed string.
        e.Value = Text5.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
    End Sub


    Public Sub DataBand3_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Resetting at the start of each render of the debit band keeps one account's turnover
        ' from carrying into the next group.
        wSumD = 0D
    End Sub

    Public Sub DataBand3_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs once per rendered debit row, after the filter, so only matching rows add up. For
        ' example, rows of 100, 50 and 25.5 leave wSumD at 175.5 for the group footer.
        wSumD = wSumD + wtbl.SUMA

    End Sub


    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cont corespondent"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma"
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CREDIT"
    End Sub

    Public Sub DataBand4__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        ' Mirror of the debit filter: the credit list keeps rows whose credited account CONTC
        ' matches the group, and Text21 shows CONTB as the corresponding account.
        e.Value = wtbl.CONTC = wTblCont.CONT
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.CONTB, True)
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text22.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
    End Sub

    Public Sub DataBand4_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Resets the credit total for each account, for the same reason as wSumD.
        wSumC = 0D
    End Sub

    Public Sub DataBand4_Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Adds each rendered credit row's SUMA, so wSumC equals the credit turnover of the current
        ' account when the footer prints.
        wSumC = wSumC + wtbl.SUMA
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The figure is the gap between SIC and SID without sign, so it equals the one non-zero side
        ' when only one is set. Example: SIC = 0 and SID = 150 prints 150.
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, Math.Abs(wTblCont.SIC - wTblCont.SID)))
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The side is "creditor" only when SIC is strictly larger than SID. Equal values,
        ' including both zero, print "debitor".
        e.Value = "Sold initial " + ToString(sender, IIF((wTblCont.SIC > wTblCont.SID), "creditor", "debitor"), True) + " :"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Rulaj total:"
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the debit turnover accumulated by DataBand3 for this account. It is correct only
        ' if the debit band has finished before the footer renders.
        e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wSumD))
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the credit turnover accumulated by DataBand4 for this account.
        e.Value = Text20.TextFormat.Format(CheckExcelValue(sender, wSumC))
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Rulaj total:"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The closing balance is the unsigned difference between the credit side (wSumC + SIC) and
        ' the debit side (SID + wSumD). For example, SIC 0, SID 150, wSumD 200 and wSumC 300 give
        ' 300 - 350 = -50, printed as 50.
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, Math.Abs(wSumC + wTblCont.SIC - (wTblCont.SID + wSumD))))
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Uses the same two sides as Text13 to name the balance. In the example above, 300 is not
        ' greater than 350, so it reads "Sold final debitor :", and a tie also reads "debitor".
        e.Value = "Sold final " + ToString(sender, IIF((wSumC + wTblCont.SIC) > (wTblCont.SID + wSumD), "creditor", "debitor"), True) + " :"
    End Sub

    '***Render section

    Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs after all pages exist, so TotalPageCount is final. Replacing Text44's text with the
        ' function makes every stored footer resolve to its own page number and the true total.
        Text44.SetText(AddressOf Text44_GetValue_End)
    End Sub


End Class
