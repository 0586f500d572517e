' Supplies the text for the report's captions and totals, and decides which bands print. Fixed
' captions come straight from their handlers. Each running total follows one cycle: a band's
' BeginRender resets the sum and clears its text, the Rendering handlers add one amount per row,
' the GetValue handler leaves a placeholder that is kept in the printed output, and the band's
' EndRender points the text at a _GetValue_End function that formats the finished sum. The flag
' vAfCote switches four bands off together. After rendering, a final page holding exactly three
' components is dropped.
Imports System, System.Collections, System.Data, System.Drawing, System.Drawing.Imaging, System.Drawing.Printing, System.ComponentModel, System.Windows.Forms, System.Security.Cryptography, System.Text, System.IO, System.Globalization
Imports Stimulsoft.Report, Stimulsoft.Report.Dialogs, Stimulsoft.Report.Components
Imports Stimulsoft.Base.Drawing

Partial Public Class Report
Inherits Stimulsoft.Report.StiReport

    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(Total cu tva"
    End Sub

    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ")"
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si prenume"
    End Sub

    Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Comisia de receptie"
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' vComisRecep goes through the report's ToString helper with sender and True, the same
        ' path Text30 and Text80 use for their values.
        e.Value = ToString(sender, vComisRecep, True)
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura"
    End Sub

    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Primit in gestiune"
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura"
    End Sub

    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CheckExcelValue receives the value before Text67's own TextFormat formats it, so the
        ' output follows the component's format settings.
        e.Value = Text67.TextFormat.Format(CheckExcelValue(sender, wtbl.DENINTOCFC))
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Intocmit"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.GESTIONAR, True)
    End Sub

    Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' The group key is NR_DOC times 1000 plus P_TVA_I, so a new group starts whenever either
        ' changes between rows, and groups run by document, then by rate. For example, document
        ' 105 at rate 19 gives the key 105019.
        e.Value = CDec(rec.NR_DOC) * 1000 + rec.P_TVA_I
    End Sub

    ''' <summary>
    ''' When vAfCote is false, the band gets a transparent fill, loses all borders and is disabled,
    ''' so it does not print. When vAfCote is true, nothing changes. DataBand1, GroupFooterBand1 and
    ''' FooterBand1 carry the same body, so a change here usually belongs in all four.
    ''' </summary>
    Private Sub GroupHeaderBand1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
If Not vAfCote Then
    
    Dim _compRef As Stimulsoft.Report.Components.StiComponent = DirectCast(sender, Stimulsoft.Report.Components.StiComponent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None

        _compRef.Enabled = False

End If

    End Sub

    ''' <summary>
    ''' Same rule as GroupHeaderBand1_Conditions, applied to the row band.
    ''' </summary>
    Private Sub DataBand1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
If Not vAfCote Then
    
    Dim _compRef As Stimulsoft.Report.Components.StiComponent = DirectCast(sender, Stimulsoft.Report.Components.StiComponent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None

        _compRef.Enabled = False

End If

    End Sub

    ''' <summary>
    ''' Same rule as GroupHeaderBand1_Conditions, applied to the group footer.
    ''' </summary>
    Private Sub GroupFooterBand1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
If Not vAfCote Then
    
    Dim _compRef As Stimulsoft.Report.Components.StiComponent = DirectCast(sender, Stimulsoft.Report.Components.StiComponent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None

        _compRef.Enabled = False

End If

    End Sub

    ''' <summary>
    ''' Same rule as GroupHeaderBand1_Conditions, applied to the footer band.
    ''' </summary>
    Private Sub FooterBand1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
If Not vAfCote Then
    
    Dim _compRef As Stimulsoft.Report.Components.StiComponent = DirectCast(sender, Stimulsoft.Report.Components.StiComponent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New StiSolidBrush(Color.Transparent)
    
        DirectCast(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = StiBorderSides.None

        _compRef.Enabled = False

End If

    End Sub

    Public Sub Report_EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
'verifica daca ultima pagina continie doar 3 randuri (capat linii)
'atunci scoate-o din raport
Dim vPage As Stimulsoft.Report.Components.StiPage = RenderedPages.Item(RenderedPages.Count - 1)
' Only the last rendered page is examined, so a render removes at most one page, and a last page
' with any other component count stays.
If vPage.GetComponents.Count = 3 Then
    RenderedPages.RemoveAt(RenderedPages.Count - 1)
End If
    End Sub

    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The rate from the current row gets a percent sign appended after the helper's text.
        e.Value = ToString(sender, rec.P_TVA_I, True) & "%"
    End Sub

    Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The #%# text is a placeholder that StoreToPrinted keeps on the printed page. The group
        ' total replaces it through Text35_GetValue_End, which GroupHeaderBand1__EndRender binds.
        ' The expression inside matches what DataBand1__Rendering adds into Text35_Sum.
        e.Value = "#%#{Sum(DataBand1,rec.BZPZ+rec.TVAPZ)}"
        e.StoreToPrinted = True
    End Sub

    Function Text35_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Text35_Sum holds the running value. ChangeType converts it to Decimal, CheckExcelValue
        ' checks it for the sender, and Text35's TextFormat formats it. The end functions for
        ' Text31, Text32, Text34 and Text53 use the same chain.
        Dim returnValue = Text35.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text35_Sum.GetValue, GetType(Decimal), True))))
        Return returnValue
    End Function

    ''' <summary>
    ''' This runs before DataBand1 renders, so Text65, Text66 and Text78 total over the whole run of
    ''' DataBand1 rather than per group. Resetting both the sum and the text keeps values from an
    ''' earlier run out.
    ''' </summary>
    Public Sub DataBand1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text65_Sum.Init()
        Text65.TextValue = ""
        Text66_Sum.Init()
        Text66.TextValue = ""
        Text78_Sum.Init()
        Text78.TextValue = ""
    End Sub

    ''' <summary>
    ''' Binding happens only here, after every row has been added, so the end functions read
    ''' completed sums.
    ''' </summary>
    Public Sub DataBand1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text65.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text65_GetValue_End))
        Text66.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text66_GetValue_End))
        Text78.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text78_GetValue_End))
    End Sub

    ''' <summary>
    ''' Text54, Text55, Text16 and Text53 restart at each GroupHeader1 and are fed by
    ''' DATA1__Rendering rather than by DataBand1.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text54_Sum.Init()
        Text54.TextValue = ""
        Text55_Sum.Init()
        Text55.TextValue = ""
        Text16_Sum.Init()
        Text16.TextValue = ""
        Text53_Sum.Init()
        Text53.TextValue = ""
    End Sub

    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text54.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text54_GetValue_End))
        Text55.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text55_GetValue_End))
        Text16.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text16_GetValue_End))
        Text53.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text53_GetValue_End))
    End Sub

    ''' <summary>
    ''' Text31 through Text35 restart each time GroupHeaderBand1 begins, which happens once per key
    ''' from GroupHeaderBand1__GetValue. Each total therefore covers one document at one rate.
    ''' </summary>
    Public Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text31_Sum.Init()
        Text31.TextValue = ""
        Text32_Sum.Init()
        Text32.TextValue = ""
        Text34_Sum.Init()
        Text34.TextValue = ""
        Text35_Sum.Init()
        Text35.TextValue = ""
    End Sub

    ''' <summary>
    ''' Binding after the group's rows have rendered lets each end function read the group's final
    ''' sum.
    ''' </summary>
    Public Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text31.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text31_GetValue_End))
        Text32.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text32_GetValue_End))
        Text34.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text34_GetValue_End))
        Text35.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text35_GetValue_End))
    End Sub

    Public Sub DataBand1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each amount is rounded to two decimals before it is summed, so the totals equal the sum
        ' of the rounded row values. Text66 subtracts the two rounded products rather than
        ' rounding their difference, which keeps Text65 plus Text66 equal to Text78 on every row.
        ' For example, PRET_EA 1.234, PRET_EAT 1.468 and CANTITATE 3 give 3.70, 4.40 and 0.70.
        Text65_Sum.CalcItem(Math.Round((rec.PRET_EA * rec.CANTITATE), 2))
        Text66_Sum.CalcItem((Math.Round((rec.PRET_EAT * rec.CANTITATE), 2) - Math.Round((rec.PRET_EA * rec.CANTITATE), 2)))
        Text78_Sum.CalcItem(Math.Round((rec.PRET_EAT * rec.CANTITATE), 2))
        ' BZPZ and TVAPZ are added without rounding, and Text35 gets their sum, matching the
        ' expression written by Text35__GetValue.
        Text31_Sum.CalcItem(rec.BZPZ)
        Text32_Sum.CalcItem(Math.Round((rec.ADAOS * rec.CANTITATE), 2))
        Text34_Sum.CalcItem(rec.TVAPZ)
        Text35_Sum.CalcItem((rec.BZPZ + rec.TVAPZ))
    End Sub

    Public Sub DATA1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same pattern over wtbl for DATA1 rows. Text53 receives BZPZ plus TVAPZ, as its
        ' placeholder states.
        Text54_Sum.CalcItem(wtbl.BZPZ)
        Text55_Sum.CalcItem(Math.Round((wtbl.ADAOS * wtbl.CANTITATE), 2))
        Text16_Sum.CalcItem(wtbl.TVAPZ)
        Text53_Sum.CalcItem((wtbl.BZPZ + wtbl.TVAPZ))
    End Sub

    Public Sub ReportWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Text50 is rebound when this band ends, so its printed text comes from
        ' Text50_GetValue_End at that point.
        Text50.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text50_GetValue_End))
    End Sub

    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Placeholder stored to the printed page. Text53_GetValue_End replaces it once
        ' GroupHeader1__EndRender binds it.
        e.Value = "#%#{Sum(DATA1,wtbl.BZPZ+wtbl.TVAPZ)}"
        e.StoreToPrinted = True
    End Sub

    Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim returnValue = Text53.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text53_Sum.GetValue, GetType(Decimal), True))))
        Return returnValue
    End Function

    Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Replaced later by Text31_GetValue_End, bound in GroupHeaderBand1__EndRender.
        e.Value = "#%#{Sum(DataBand1,rec.BZPZ)}"
        e.StoreToPrinted = True
    End Sub

    Function Text31_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim returnValue = Text31.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text31_Sum.GetValue, GetType(Decimal), True))))
        Return returnValue
    End Function

    Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The placeholder rounds each product to two decimals, as DataBand1__Rendering does for
        ' Text32_Sum, so the two agree.
        e.Value = "#%#{Sum(DataBand1,Math.Round(rec.ADAOS*rec.CANTITATE,2))}"
        e.StoreToPrinted = True
    End Sub

    Function Text32_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim returnValue = Text32.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text32_Sum.GetValue, GetType(Decimal), True))))
        Return returnValue
    End Function

    Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Replaced later by Text34_GetValue_End with the per-group sum of TVAPZ.
        e.Value = "#%#{Sum(DataBand1,rec.TVAPZ)}"
        e.StoreToPrinted = True
    End Sub

    Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim returnValue = Text34.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text34_Sum.GetValue, GetType(Decimal), True))))
        Return returnValue
    End Function

End Class
