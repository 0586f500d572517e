' Supplies the text and totals for a Stimulsoft stock report: fixed captions, per-row fields from
' the stoc, wtrec and wtrec1 sources, and money totals built from those rows. Each total runs the
' same cycle. A header's BeginRender calls Init on the box's Sum accumulator and blanks the box.
' Each row's Rendering event feeds the accumulator through CalcItem. The header's EndRender then
' binds the box to a _GetValue_End function that formats what the accumulator holds. Until that
' binding, the box's GetValue leaves a "#%#{Sum(...)}" placeholder with StoreToPrinted set, and
' six Conditions handlers hide their band when the shared wVisRec field is 0.
#Region "Imports"
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Drawing.Printing
#End Region

Partial Public Class Lista_stoc
  Inherits Stimulsoft.Report.StiReport
  Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "TOTAL gestiune : "
  End Sub
  Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' DEN_GEST of the current stoc row goes through the report's ToString helper with the sender,
    ' the same way Text59 shows ID_GEST.
    e.Value = Me.ToString(sender, Me.stoc.DEN_GEST, True)
  End Sub
  Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' The number that is finally printed comes from Text50_Sum through Text50_GetValue_End, so
    ' keep this expression matching the CalcItem formula for Text50_Sum in Data1__Rendering when
    ' either one changes.
    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
    ' StoreToPrinted keeps this value on the printed copy of the component, which
    ' GroupHeader2__EndRender later binds to Text50_GetValue_End.
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Reads whatever Text50_Sum holds when called; GroupHeader2__BeginRender resets it and
  ''' Data1__Rendering feeds it. ChangeType converts the value to Decimal, then it passes through
  ''' CheckExcelValue and Text50's TextFormat. Each row is rounded before it is added. For example,
  ''' two rows with INTRARE 1 and PRET_I 0.334 each add 0.33, so the total is 0.66, not the 0.67
  ''' that rounding the raw sum 0.668 would give.
  ''' </summary>
  Public Function Text50_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text50.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text50_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Same shape as Text50, but it sums IESIRE times PRET_I into Text51_Sum.
    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text51_Sum the same way Text50_GetValue_End formats Text50_Sum.
  ''' </summary>
  Public Function Text51_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text51.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text51_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = Me.ToString(sender, Me.stoc.ID_GEST, True)
  End Sub
  Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "#%#{Sum(Data1,(Math.Round(stoc.CANT*stoc.PRET_i,2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Total of per-row Math.Round(CANT * PRET_I, 2). For example, rows with CANT 3 at PRET_I 2.5 and
  ''' CANT 2 at PRET_I 1.2 add 7.5 + 2.4 = 9.9.
  ''' </summary>
  Public Function Text33_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text33.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text33_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' The per-row amount is (CANT - INTRARE + IESIRE) * PRET_I rounded to 2 places. For example,
    ' CANT 10, INTRARE 4, IESIRE 1 and PRET_I 2.5 give 7 * 2.5 = 17.5.
    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text61_Sum, which GroupHeader2__BeginRender resets and Data1__Rendering feeds.
  ''' </summary>
  Public Function Text61_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text61.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text61_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Text82_Sum receives exactly the same per-row amount as Text61_Sum and is reset by the same
    ' header, so the two boxes show equal totals.
    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  Public Function Text82_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text82.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text82_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Text52 and Text53 use the Text50/Text51 formulas but belong to the set reset by
    ' GroupHeaderBand1, so they cover a different span of Data1 rows.
    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.INTRARE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text52_Sum, which is fed in Data1__Rendering and reset in
  ''' GroupHeaderBand1__BeginRender.
  ''' </summary>
  Public Function Text52_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text52.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text52_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.IESIRE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text53_Sum, the IESIRE total of the GroupHeaderBand1 set.
  ''' </summary>
  Public Function Text53_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text53.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text53_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "TOTAL GENERAL"
  End Sub
  Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' CANT times price total for the GroupHeaderBand1 set; it pairs with Text34_Sum in
    ' Data1__Rendering.
    e.Value = "#%#{Sum(Data1,(Math.Round(stoc.CANT*stoc.PRET_i,2)))}"
    e.StoreToPrinted = True
  End Sub
  Public Function Text34_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text34.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text34_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Text62 and Text83 accumulate the same per-row amount and are reset together, so they always
    ' show the same figure.
    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text62_Sum from the GroupHeaderBand1 set.
  ''' </summary>
  Public Function Text62_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text62.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text62_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "#%#{Sum(Data1,(Math.Round((stoc.CANT-stoc.INTRARE+stoc.IESIRE)*(stoc.PRET_I),2)))}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text83_Sum, which holds the same sum as Text62_Sum.
  ''' </summary>
  Public Function Text83_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text83.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text83_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  ''' <summary>
  ''' When wVisRec is 0, the band gets a transparent brush and no borders and is disabled, so it is
  ''' not rendered; any other value leaves the designed look untouched. CType throws
  ''' InvalidCastException if the sender does not implement IStiBrush and IStiBorder, so only
  ''' components with both can use this handler.
  ''' </summary>
  Private Sub GroupHeaderBand2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)

    If Me.wVisRec = 0 Then
      CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Gestiune"
  End Sub
  Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Tip document"
  End Sub
  Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Valoare intrare"
  End Sub
  Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Valoare iesire"
  End Sub
  ''' <summary>
  ''' ID_GEST is the group value, so a new group starts whenever ID_GEST changes between wtrec rows.
  ''' Rows with ID_GEST 1, 1, 2 make two groups, and Text75 and Text73 restart at each one.
  ''' </summary>
  Public Sub GroupHeaderBand3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)

    e.Value = Me.wtrec.ID_GEST
  End Sub
  ''' <summary>
  ''' Applies the same wVisRec rule to the header that groups wtrec rows by ID_GEST.
  ''' </summary>
  Private Sub GroupHeaderBand3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)

    If Me.wVisRec = 0 Then
      CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  ''' <summary>
  ''' Applies the same wVisRec rule to the band that iterates wtrec rows.
  ''' </summary>
  Private Sub DataBand1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)

    If Me.wVisRec = 0 Then
      CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Shows the same ID_GEST value that GroupHeaderBand3 groups on.
    e.Value = Me.ToString(sender, Me.wtrec.ID_GEST, True)
  End Sub
  Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = Me.ToString(sender, Me.wtrec.TIP_DOC, True)
  End Sub
  Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' VALI is formatted directly from the current row, so this box needs no accumulator or
    ' deferred binding.
    e.Value = Me.Text67.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtrec.VALI))
  End Sub
  Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = Me.Text68.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtrec.VALE))
  End Sub
  ''' <summary>
  ''' Applies the same wVisRec rule to the footer that follows each ID_GEST group.
  ''' </summary>
  Private Sub GroupFooterBand3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)

    If Me.wVisRec = 0 Then
      CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' The printed value comes from Text75_Sum, which DataBand1__Rendering feeds with wtrec.VALE
    ' unrounded, unlike the Data1 totals.
    e.Value = "#%#{Sum(DataBand1,wtrec.VALE)}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text75_Sum; GroupHeaderBand3__BeginRender resets it at each ID_GEST group.
  ''' </summary>
  Public Function Text75_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text75.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text75_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Pairs with Text73_Sum, which is fed with wtrec.VALI, so VALI and VALE land in separate
    ' boxes.
    e.Value = "#%#{Sum(DataBand1,wtrec.VALI)}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text73_Sum, the VALI total for the current ID_GEST group.
  ''' </summary>
  Public Function Text73_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text73.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text73_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Total gestiune"
  End Sub
  Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Shows ID_GEST again, this time in the group's total row, next to the "Total gestiune"
    ' caption.
    e.Value = Me.ToString(sender, Me.wtrec.ID_GEST, True)
  End Sub
  ''' <summary>
  ''' Applies the same wVisRec rule to the band that iterates wtrec1 rows.
  ''' </summary>
  Private Sub DataBand2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)

    If Me.wVisRec = 0 Then
      CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' TIP_DOC, VALI and VALE here come from wtrec1, not wtrec, so these rows feed only Text74 and
    ' Text76.
    e.Value = Me.ToString(sender, Me.wtrec1.TIP_DOC, True)
  End Sub
  Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = Me.Text79.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtrec1.VALI))
  End Sub
  Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = Me.Text80.TextFormat.Format(Me.CheckExcelValue(sender, Me.wtrec1.VALE))
  End Sub
  ''' <summary>
  ''' Applies the same wVisRec rule to the footer that holds the wtrec1 totals.
  ''' </summary>
  Private Sub GroupFooterBand4_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)

    If Me.wVisRec = 0 Then
      CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
      CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
      CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
    End If
  End Sub
  Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' Keep this expression matching the Text74_Sum CalcItem in DataBand2__Rendering.
    e.Value = "#%#{Sum(DataBand2,wtrec1.VALI)}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text74_Sum, the VALI total of DataBand2 rows since GroupHeaderBand4__BeginRender.
  ''' </summary>
  Public Function Text74_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text74.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text74_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    ' The VALE counterpart of Text74, fed into Text76_Sum.
    e.Value = "#%#{Sum(DataBand2,wtrec1.VALE)}"
    e.StoreToPrinted = True
  End Sub
  ''' <summary>
  ''' Formats Text76_Sum, reset with Text74_Sum in GroupHeaderBand4__BeginRender.
  ''' </summary>
  Public Function Text76_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

    Dim _value As String = Me.Text76.TextFormat.Format(Me.CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Text76_Sum.GetValue(), GetType(Decimal), True))))

    Return _value
  End Function
  Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "TOTAL GENERAL"
  End Sub
  Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Director economic :"
  End Sub
  Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Gestionar :"
  End Sub
  Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

    e.Value = "Intocmit : "
  End Sub
  ''' <summary>
  ''' Init resets each accumulator so one group's rows do not carry into the next, and clearing
  ''' TextValue leaves the box empty until EndRender binds its end function.
  ''' </summary>
  Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text48_Sum.Init()
    CType(Me.Text48, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text49_Sum.Init()
    CType(Me.Text49, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text24_Sum.Init()
    CType(Me.Text24, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text43_Sum.Init()
    CType(Me.Text43, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text81_Sum.Init()
    CType(Me.Text81, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
  End Sub
  ''' <summary>
  ''' Binds each box of the GroupHeader1 set to its _GetValue_End function, which formats the
  ''' accumulator the matching CalcItem line feeds.
  ''' </summary>
  Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)

    CType(Me.Text48, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text48_GetValue_End)
    CType(Me.Text49, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text49_GetValue_End)
    CType(Me.Text24, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text24_GetValue_End)
    CType(Me.Text43, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text43_GetValue_End)
    CType(Me.Text81, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text81_GetValue_End)
  End Sub
  ''' <summary>
  ''' Resets the Text50/51/33/61/82 set at the start of each GroupHeader2 group.
  ''' </summary>
  Public Sub GroupHeader2__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text50_Sum.Init()
    CType(Me.Text50, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text51_Sum.Init()
    CType(Me.Text51, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text33_Sum.Init()
    CType(Me.Text33, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text61_Sum.Init()
    CType(Me.Text61, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text82_Sum.Init()
    CType(Me.Text82, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
  End Sub
  ''' <summary>
  ''' Binds the GroupHeader2 set to the end functions defined above.
  ''' </summary>
  Public Sub GroupHeader2__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)

    CType(Me.Text50, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text50_GetValue_End)
    CType(Me.Text51, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text51_GetValue_End)
    CType(Me.Text33, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text33_GetValue_End)
    CType(Me.Text61, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text61_GetValue_End)
    CType(Me.Text82, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text82_GetValue_End)
  End Sub
  ''' <summary>
  ''' Resets the Text52/53/34/62/83 set, which has the same formulas as the other two Data1 sets but
  ''' covers the span started by GroupHeaderBand1.
  ''' </summary>
  Public Sub GroupHeaderBand1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text52_Sum.Init()
    CType(Me.Text52, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text53_Sum.Init()
    CType(Me.Text53, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text34_Sum.Init()
    CType(Me.Text34, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text62_Sum.Init()
    CType(Me.Text62, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text83_Sum.Init()
    CType(Me.Text83, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
  End Sub
  ''' <summary>
  ''' Binds the GroupHeaderBand1 set to its end functions.
  ''' </summary>
  Public Sub GroupHeaderBand1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)

    CType(Me.Text52, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text52_GetValue_End)
    CType(Me.Text53, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text53_GetValue_End)
    CType(Me.Text34, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text34_GetValue_End)
    CType(Me.Text62, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text62_GetValue_End)
    CType(Me.Text83, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text83_GetValue_End)
  End Sub
  ''' <summary>
  ''' Only the two wtrec totals restart here, once per ID_GEST group.
  ''' </summary>
  Public Sub GroupHeaderBand3__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text75_Sum.Init()
    CType(Me.Text75, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text73_Sum.Init()
    CType(Me.Text73, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
  End Sub
  Public Sub GroupHeaderBand3__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)

    CType(Me.Text75, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text75_GetValue_End)
    CType(Me.Text73, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text73_GetValue_End)
  End Sub
  ''' <summary>
  ''' Resets the wtrec1 totals fed by DataBand2.
  ''' </summary>
  Public Sub GroupHeaderBand4__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text74_Sum.Init()
    CType(Me.Text74, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    Me.Text76_Sum.Init()
    CType(Me.Text76, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
  End Sub
  ''' <summary>
  ''' Binds the wtrec1 totals to their end functions.
  ''' </summary>
  Public Sub GroupHeaderBand4__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)

    CType(Me.Text74, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text74_GetValue_End)
    CType(Me.Text76, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text76_GetValue_End)
  End Sub
  ''' <summary>
  ''' Feeds every stoc row into all fifteen accumulators: five amounts for each of three sets, reset
  ''' by GroupHeader1, GroupHeader2 and GroupHeaderBand1. Each amount is rounded to 2 places before
  ''' it is added, so a total is the sum of rounded rows. Adding a new total here means adding its
  ''' Init in the right header and its SetText in that header's EndRender.
  ''' </summary>
  Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text48_Sum.CalcItem(Math.Round(Me.stoc.INTRARE * Me.stoc.PRET_I, 2))
    Me.Text49_Sum.CalcItem(Math.Round(Me.stoc.IESIRE * Me.stoc.PRET_I, 2))
    Me.Text24_Sum.CalcItem(Math.Round(Me.stoc.CANT * Me.stoc.PRET_I, 2))
    Me.Text43_Sum.CalcItem(Math.Round(((Me.stoc.CANT - Me.stoc.INTRARE) + Me.stoc.IESIRE) * Me.stoc.PRET_I, 2))
    Me.Text81_Sum.CalcItem(Math.Round(((Me.stoc.CANT - Me.stoc.INTRARE) + Me.stoc.IESIRE) * Me.stoc.PRET_I, 2))
    Me.Text50_Sum.CalcItem(Math.Round(Me.stoc.INTRARE * Me.stoc.PRET_I, 2))
    Me.Text51_Sum.CalcItem(Math.Round(Me.stoc.IESIRE * Me.stoc.PRET_I, 2))
    Me.Text33_Sum.CalcItem(Math.Round(Me.stoc.CANT * Me.stoc.PRET_I, 2))
    Me.Text61_Sum.CalcItem(Math.Round(((Me.stoc.CANT - Me.stoc.INTRARE) + Me.stoc.IESIRE) * Me.stoc.PRET_I, 2))
    Me.Text82_Sum.CalcItem(Math.Round(((Me.stoc.CANT - Me.stoc.INTRARE) + Me.stoc.IESIRE) * Me.stoc.PRET_I, 2))
    Me.Text52_Sum.CalcItem(Math.Round(Me.stoc.INTRARE * Me.stoc.PRET_I, 2))
    Me.Text53_Sum.CalcItem(Math.Round(Me.stoc.IESIRE * Me.stoc.PRET_I, 2))
    Me.Text34_Sum.CalcItem(Math.Round(Me.stoc.CANT * Me.stoc.PRET_I, 2))
    Me.Text62_Sum.CalcItem(Math.Round(((Me.stoc.CANT - Me.stoc.INTRARE) + Me.stoc.IESIRE) * Me.stoc.PRET_I, 2))
    Me.Text83_Sum.CalcItem(Math.Round(((Me.stoc.CANT - Me.stoc.INTRARE) + Me.stoc.IESIRE) * Me.stoc.PRET_I, 2))
  End Sub
  ''' <summary>
  ''' Adds the raw VALE and VALI of each wtrec row; Text75 takes VALE and Text73 takes VALI,
  ''' matching their placeholder expressions.
  ''' </summary>
  Public Sub DataBand1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text75_Sum.CalcItem(Me.wtrec.VALE)
    Me.Text73_Sum.CalcItem(Me.wtrec.VALI)
  End Sub
  ''' <summary>
  ''' Adds the raw VALI and VALE of each wtrec1 row; here the order is reversed, with Text74 taking
  ''' VALI and Text76 taking VALE.
  ''' </summary>
  Public Sub DataBand2__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)

    Me.Text74_Sum.CalcItem(Me.wtrec1.VALI)
    Me.Text76_Sum.CalcItem(Me.wtrec1.VALE)
  End Sub
  ''' <summary>
  ''' Text44 is bound in the report's own EndRender rather than in a band's, and no Init is called
  ''' for it here, so it has no per-group reset cycle.
  ''' </summary>
  Public Sub Lista_stocWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)

    CType(Me.Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(AddressOf Me.Text44_GetValue_End)
  End Sub
End Class
