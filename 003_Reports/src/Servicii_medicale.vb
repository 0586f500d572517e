' Supplies the event handlers for a Stimulsoft report that lists wtbl rows under nested groups: by
' the tbm record (ID), by IDPREST, and by an IDSERV-plus-PRET key. It also provides fixed
' captions, a covering letter and a page footer. Captions and per-row fields come from GetValue
' handlers that read the current rows of wtbl and tbm and the report strings vPer and var_densoc.
' Each total runs through a three-step cycle: a band's BeginRender resets a decimal sum, its
' Rendering adds the current value, and its EndRender binds a _End function that formats the
' finished sum into the text. The page counter uses the same late binding, attached when the whole
' report finishes, because the total page count is known only then.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Components

Partial Public Class Servicii_medicale
    Inherits Stimulsoft.Report.StiReport

    Public ParentRelMed As StiDataRelation
    
    Public var_lunaRO As String

    Public var_an As String

    ''' <summary>
    ''' Read by Text14 when that component is evaluated, so it must be assigned before rendering
    ''' starts. If it is left unassigned, ToString has nothing to format.
    ''' </summary>
    Public var_densoc As String

    ''' <summary>
    ''' Period text appended to both the annex title (Text12) and the letter body (Text40). Both
    ''' read it at GetValue time, so change it before rendering for both captions to agree.
    ''' </summary>
    Public vPer As String
	
#Region "methods"
    ''' <summary>
    ''' Emits a placeholder and sets StoreToPrinted so the value is kept with the printed component.
    ''' The real text is supplied later by Text44_GetValue_End, which
    ''' Servicii_medicaleWordsToEnd__EndRender binds once the page total exists.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the final footer text from the engine's PageNumber and TotalPageCount. For example,
    ''' page 2 of a 5-page render yields "pagina 2/5". Each value goes through the report's ToString
    ''' helper with the sender component.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text44_GetValue_End = "pagina " & ToString(sender, PageNumber, True) & "/" & ToString(sender, TotalPageCount, True)
    End Function

    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Labs          www.northwind.example"
    End Sub

    ''' <summary>
    ''' Prints the IDSERV of the current wtbl row, so it changes with whatever row is current when
    ''' this component is evaluated.
    ''' </summary>
    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.IDSERV, True)

    End Sub

    ''' <summary>
    ''' Runs as the header's conditions handler. On the first page only, it clears the brush,
    ''' removes all borders and disables the band, so the header is suppressed there. Later pages
    ''' keep the designer's settings. The sender must implement IStiBrush and IStiBorder and be a
    ''' StiComponent, otherwise a cast fails.
    ''' </summary>
    Private Sub HeaderBand1_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        If (PageNumber = 1) Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Group condition for the outermost group: a new group begins whenever tbm.ID differs from the
    ''' previous row's value. StiValueEventArgs carries the raw key, not display text.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = Me.tbm.ID
    End Sub

    ''' <summary>
    ''' Title line. vPer is concatenated through ToString, so an empty period still yields the fixed
    ''' prefix.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ANEXA FACTURA perioada " & ToString(sender, vPer, True)

    End Sub

    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    ''' <summary>
    ''' Fixed label shown beside Text39, which prints tbm.NUMEM for the current group.
    ''' </summary>
    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DOCTOR"
    End Sub

    Public Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, tbm.NUMEM, True)
    End Sub

    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' First half of a sentence completed by Text42. The two components are separate, so
        ' editing the wording means keeping both in step.
        e.Value = "Va transmitem desfasuratorul cu prestatiile medicale,perioada " & ToString(sender, vPer, True)
    End Sub

    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ", in vederea facturarii."

    End Sub

    Public Sub Text43__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Va rugam sa confirmati telefonic, in termen de 3 zile daca inregistrarile noastre (numarul de interventii) corespund cu cele ale dumneavoastra."
    End Sub

    ''' <summary>
    ''' vbCrLf splits the column caption onto two lines inside one cell.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr." & vbCrLf & "crt"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si prenume pacienta"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr. Interventii"
    End Sub

    ''' <summary>
    ''' The trailing vbCrLf adds an empty line under the caption, which affects vertical layout of
    ''' this header cell. Text23 and Text24 do the same.
    ''' </summary>
    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Tip Interventie" & vbCrLf

    End Sub

    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Pret" & vbCrLf & "Interventie" & vbCrLf

    End Sub

    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Valoare Interventie" & vbCrLf

    End Sub

    ''' <summary>
    ''' Groups on wtbl.IDPREST. GroupHeaderBand2 uses the identical key, so both bands break at the
    ''' same rows. Changing one key without the other would make their groups diverge.
    ''' </summary>
    Public Sub GroupHeaderBand4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.IDPREST

    End Sub

    ''' <summary>
    ''' Group caption: DENPR with a colon appended, e.g. a value "X" prints "X:". Text22 shows the
    ''' same field without the colon.
    ''' </summary>
    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENPR, True) & ":"

    End Sub

    ''' <summary>
    ''' The value passes through CheckExcelValue and is then formatted by Text2's own TextFormat.
    ''' Any number or date format therefore belongs on the component, not in this handler. Text19,
    ''' Text27, Text29, Text30 and Text15 follow the same pattern for PRET, DATA, CANT and VAL.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, wtbl.DENSE))

    End Sub

    ''' <summary>
    ''' Row number from the engine's LineThrough counter with a period appended, e.g. 3 prints "3.".
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, LineThrough, True) & "."
    End Sub

    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NUMEP, True)

    End Sub

    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.PRET))


    End Sub

    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))

    End Sub

    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text29.TextFormat.Format(CheckExcelValue(sender, wtbl.CANT))

    End Sub

    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text30.TextFormat.Format(CheckExcelValue(sender, wtbl.VAL))
    End Sub

    ''' <summary>
    ''' Deferred total of VAL: a placeholder is stored now, and the text is replaced in
    ''' Data2__EndRender by Text31_GetValue_End once every Data2 row has been added to Text31_Sum.
    ''' </summary>
    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(wtbl.VAL)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Reads the accumulated Text31_Sum, converts it to Decimal through ChangeType and CDec, checks
    ''' it with CheckExcelValue, then formats it with Text31's TextFormat. For rows with VAL 10.5
    ''' and 4.5 the sum is 15.0 before formatting.
    ''' </summary>
    Public Function Text31_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text31_GetValue_End = Text31.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text31_Sum.GetValue(), GetType(System.Decimal), True))))
    End Function

    ''' <summary>
    ''' Same deferred pattern as Text31, but for the CANT column, accumulated in Text21_Sum over the
    ''' same Data2 rows.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(wtbl.CANT)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Formats Text21_Sum exactly as Text31_GetValue_End formats its sum; only the accumulator and
    ''' target component differ.
    ''' </summary>
    Public Function Text21_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text21_GetValue_End = Text21.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text21_Sum.GetValue(), GetType(System.Decimal), True))))
    End Function

    ''' <summary>
    ''' Group condition on IDPREST. Its BeginRender, Rendering and EndRender handlers drive the
    ''' Text38 total for each group.
    ''' </summary>
    Public Sub GroupHeaderBand2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.IDPREST
    End Sub

    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TIP PRESTATIE"

    End Sub

    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR. PREST"

    End Sub

    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRET PRESTATIE"
    End Sub

    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VALOARE PREST."
    End Sub

    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENPR, True)
    End Sub

    ''' <summary>
    ''' Composite key joining IDSERV and PRET with "|". Rows of the same service at different prices
    ''' therefore form separate groups. For example, IDSERV 7 at price 10 gives "7|10" and at price
    ''' 12 gives "7|12", so two groups result. The separator keeps 1 with 23 apart from 12 with 3.
    ''' </summary>
    Public Sub GroupHeaderBand3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = ToString(sender, wtbl.IDSERV, True) & "|" & ToString(sender, wtbl.PRET, True)

    End Sub

    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENSE, True)

    End Sub

    ''' <summary>
    ''' Deferred count total for the IDSERV-plus-PRET group, filled from Text9_Sum, which
    ''' GroupHeaderBand3 resets and feeds.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(wtbl.CANT)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Converts the group's CANT sum to Decimal and formats it with Text9's TextFormat. The value
    ''' reflects whatever CalcItem calls happened between the band's BeginRender and EndRender.
    ''' </summary>
    Public Function Text9_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text9_GetValue_End = Text9.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text9_Sum.GetValue(), GetType(System.Decimal), True))))
    End Function

    ''' <summary>
    ''' Unit price for the IDSERV-plus-PRET group. Since PRET is part of that group's key, every row
    ''' in the group carries the same value.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, wtbl.PRET))

    End Sub

    ''' <summary>
    ''' Deferred value total paired with Text9 for the same group, read from Text17_Sum.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(wtbl.VAL)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text17_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text17_GetValue_End = Text17.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text17_Sum.GetValue(), GetType(System.Decimal), True))))
    End Function

    ''' <summary>
    ''' Footer caption: "TOTAL", two spaces, then DENPR of the row current when the footer is
    ''' evaluated.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL  " & ToString(sender, wtbl.DENPR, True)
    End Sub

    ''' <summary>
    ''' Per-IDPREST value total, accumulated in Text38_Sum by GroupHeaderBand2's handlers.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(wtbl.VAL)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text38_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text38_GetValue_End = Text38.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text38_Sum.GetValue(), GetType(System.Decimal), True))))
    End Function

    ''' <summary>
    ''' Value total fed from Data3 rows into Text20_Sum and formatted by Text20_GetValue_End.
    ''' </summary>
    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(wtbl.VAL)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text20_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Text20_GetValue_End = Text20.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text20_Sum.GetValue(), GetType(System.Decimal), True))))
    End Function

    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL PRESTATII"
    End Sub

    ''' <summary>
    ''' Start of the Data2 cycle: zeroes both accumulators and blanks their texts, so each rendering
    ''' of Data2 totals only its own rows. For example, a first pass over VAL 10 and 20 shows 30,
    ''' then the reset lets a second pass over VAL 5 show 5, not 35.
    ''' </summary>
    Public Sub Data2__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text31_Sum.Init()
        Text31.TextValue = ""
        Text21_Sum.Init()
        Text21.TextValue = ""
    End Sub

    ''' <summary>
    ''' Binds the formatting functions only after every Data2 row has been added. Binding them
    ''' earlier would not matter, because the _End functions read the sum when invoked, but Init
    ''' must precede CalcItem and CalcItem must precede this step.
    ''' </summary>
    Public Sub Data2__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text31.SetText(AddressOf Text31_GetValue_End)
        Text21.SetText(AddressOf Text21_GetValue_End)
    End Sub

    ''' <summary>
    ''' Resets the count and value sums when an IDSERV-plus-PRET group starts, so Text9 and Text17
    ''' never carry over amounts from a previous group.
    ''' </summary>
    Public Sub GroupHeaderBand3__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text9_Sum.Init()
        Text9.TextValue = ""
        Text17_Sum.Init()
        Text17.TextValue = ""
    End Sub

    ''' <summary>
    ''' Closes the IDSERV-plus-PRET group cycle by attaching the two deferred formatters.
    ''' </summary>
    Public Sub GroupHeaderBand3__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text9.SetText(AddressOf Text9_GetValue_End)
        Text17.SetText(AddressOf Text17_GetValue_End)
    End Sub

    ''' <summary>
    ''' Per-IDPREST reset of the value sum behind Text38.
    ''' </summary>
    Public Sub GroupHeaderBand2__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text38_Sum.Init()
        Text38.TextValue = ""
    End Sub

    Public Sub GroupHeaderBand2__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text38.SetText(AddressOf Text38_GetValue_End)
    End Sub

    ''' <summary>
    ''' Reset of the sum behind Text20 each time Data3 starts rendering.
    ''' </summary>
    Public Sub Data3__BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        Text20_Sum.Init()
        Text20.TextValue = ""
    End Sub

    Public Sub Data3__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text20.SetText(AddressOf Text20_GetValue_End)
    End Sub

    ''' <summary>
    ''' Called for each Data2 row: adds the row's VAL and CANT to the two footer sums. A row skipped
    ''' here would be missing from both Text31 and Text21.
    ''' </summary>
    Public Sub Data2__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text31_Sum.CalcItem(wtbl.VAL)
        Text21_Sum.CalcItem(wtbl.CANT)
    End Sub

    ''' <summary>
    ''' Feeds the group sums whenever this group header renders, so the totals count these calls,
    ''' not the Data3 rows directly.
    ''' </summary>
    Public Sub GroupHeaderBand3__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text9_Sum.CalcItem(wtbl.CANT)
        Text17_Sum.CalcItem(wtbl.VAL)
    End Sub

    ''' <summary>
    ''' Adds the current row's VAL to the per-IDPREST total each time GroupHeaderBand2 renders.
    ''' </summary>
    Public Sub GroupHeaderBand2__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text38_Sum.CalcItem(wtbl.VAL)
    End Sub

    ''' <summary>
    ''' Adds each Data3 row's VAL to the Text20 total.
    ''' </summary>
    Public Sub Data3__Rendering(ByVal sender As Object, ByVal e As EventArgs)
        Text20_Sum.CalcItem(wtbl.VAL)
    End Sub

    ''' <summary>
    ''' Runs when the whole report finishes rendering, the only point at which TotalPageCount is
    ''' final. This is where the page-number text is attached.
    ''' </summary>
    Public Sub Servicii_medicaleWordsToEnd__EndRender(ByVal sender As Object, ByVal e As EventArgs)
        Text44.SetText(AddressOf Text44_GetValue_End)
    End Sub

#End Region ' methods



#Region "Editable region"
    #Region "user variables"
    #End Region
#End Region ' Editable region


#Region "StiReport Designer generated code - do not modify"
#Region "components"
    ''' <summary>
    ''' Component fields are named in the handlers above: Text2, Text15, Text19, Text27, Text29 and
    ''' Text30 for their TextFormat, and Text9, Text17, Text20, Text21, Text31 and Text38 with their
    ''' _Sum partners for deferred totals.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public HeaderBand1 As Stimulsoft.Report.Components.StiHeaderBand
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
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
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public GroupHeaderBand4 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Data2 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public FooterBand1 As Stimulsoft.Report.Components.StiFooterBand
    Public Text31 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Decimal sum accumulators, each paired with the text component of the same prefix. Init,
    ''' CalcItem and GetValue are called on them by the BeginRender, Rendering and _End handlers
    ''' respectively.
    ''' </summary>
    Public Text31_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text21_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLinePrimitive5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public GroupHeaderBand2 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupHeaderBand3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Data3 As Stimulsoft.Report.Components.StiDataBand
    Public GroupFooterBand3 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text9_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text17_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public GroupFooterBand2 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text38_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public FooterBand2 As Stimulsoft.Report.Components.StiFooterBand
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text20_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public RectanglePrimitive1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
#End Region ' components

#Region "variables"
    Public Servicii_medicale_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Row source for most fields, including IDSERV, IDPREST, DENPR, DENSE, NUMEP, PRET, DATA, CANT
    ''' and VAL. Its current row at evaluation time decides what each handler returns.
    ''' </summary>
    Public wtbl As Servicii_medicale.wtblDataSource
    ''' <summary>
    ''' Source for the outer group key (ID) and the NUMEM value shown beside the DOCTOR label.
    ''' </summary>
    Public tbm As Servicii_medicale.tbmDataSource
#End Region  ' variables

    ''' <summary>
    ''' Runs the base StiReport constructor before InitializeComponent, so base report state exists
    ''' when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region ' StiReport Designer generated code - do not modify
End Class
