' Supplies the row values, visibility rules and deferred totals for a sales journal report built
' on a Stimulsoft StiReport. Row-level text boxes read fields of the current wtbl row, pass them
' through CheckExcelValue, and format them with the component's own TextFormat. The _Conditions
' handlers style a component and then disable it when the row fails a TIP, TI or INVISBT test.
' Summary boxes store a Sum expression as a placeholder when printed, and the paired _GetValue_End
' function later turns the matching _Sum aggregate into text. Data1_Rendering keeps two running
' fields that Text110 and Text109 print, and the wtrec handlers drive the group breaks, the
' DataBand1 filter and the per-rate subtotals.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Jurnal_vanzari
	Inherits Stimulsoft.Report.StiReport
	
	''' <summary>
	''' Text98 stays visible when TIP or TI is zero. Only rows where both are nonzero reach the Else
	''' branch, which restyles the box and then disables it. VB's Or evaluates both operands, so
	''' both fields are read on every row. For example, TIP=1 and TI=2 hides the number, while TIP=0
	''' and TI=2 shows it.
	''' </summary>
	Private Sub Text98_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 0 Or wtbl.TI = 0 Then
		Else
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",6.75F),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			' Clearing Enabled is what keeps the component out of the rendered row. The brush,
			' font and border set just before are applied first, and every _Conditions handler
			' here repeats this same order.
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text98__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' The value goes through CheckExcelValue before the component's TextFormat formats it.
		' Every formatted value and every _GetValue_End result in this class uses this same
		' two-step path.
		e.Value = Text98.TextFormat.Format(CheckExcelValue(sender, wtbl.NUMAR))
	End Sub
	
	''' <summary>
	''' Text48 follows the opposite rule to Text98: it is hidden whenever TIP is 0, whatever TI
	''' holds, so SUMPI appears only on rows with a nonzero TIP.
	''' </summary>
	Private Sub Text48_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 0 Then
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8,FontStyle.Bold),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text48.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMPI))
	End Sub
	
	''' <summary>
	''' Text49 shares Text48's rule, so DOCPI and SUMPI are hidden or shown together on each row.
	''' </summary>
	Private Sub Text49_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 0 Then
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text49__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' DOCPI is converted with ToString instead of going through TextFormat.Format, so no
		' format string of the component is applied to it here.
		e.Value = ToString(sender, wtbl.DOCPI, True)
	End Sub
	
	Public Sub Text101__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Line is the report's running line counter, so a value of 3 prints as "3.".
		e.Value = ToString(sender, Line, True) +"."
	End Sub
	
	''' <summary>
	''' Text99 uses the same test as Text98: the date is hidden only when both TIP and TI are
	''' nonzero. The red brush belongs to the disabled state.
	''' </summary>
	Private Sub Text99_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 0 Or wtbl.TI = 0 Then
		Else
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text99__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text99.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
	End Sub
	
	''' <summary>
	''' Text65 is hidden only when TIP is exactly 1. Any other TIP value, including 0 or 2, leaves
	''' it visible.
	''' </summary>
	Private Sub Text65_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 1 Then
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text65__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text65.TextFormat.Format(CheckExcelValue(sender, wtbl.PREST_INTRAC_SCDD))
	End Sub
	
	''' <summary>
	''' Text133 uses the Text98 rule, so PRTVA is hidden only on rows where both TIP and TI are
	''' nonzero.
	''' </summary>
	Private Sub Text133_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 0 Or wtbl.TI = 0 Then
		Else
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text133__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, wtbl.PRTVA, True)
	End Sub
	
	''' <summary>
	''' Text136 uses the same rule for TIP_DOC, so the document type, date and number disappear
	''' together on such rows.
	''' </summary>
	Private Sub Text136_Conditions(sender As Object, e As EventArgs)
		If wtbl.TIP = 0 Or wtbl.TI = 0 Then
		Else
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text136__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, wtbl.TIP_DOC, True)
	End Sub
	
	''' <summary>
	''' Runs for each rendered Data1 row and adds BNEEX and TNEEX into report fields only when
	''' LATOTNEEX is 1. For rows (LATOTNEEX 1, BNEEX 100), (0, 50) and (1, 20), wTotNeexB rises by
	''' 120. These fields are only added to in this class and never reset here, so their value
	''' depends on how many rows have rendered when Text110 and Text109 read them.
	''' </summary>
	Public Sub Data1_Rendering(sender As Object, e As EventArgs)
		' IIF evaluates both branches before choosing one, so BNEEX and TNEEX are read even when
		' LATOTNEEX is not 1. The zero branch then discards them.
		Me.wTotNeexB += IIF(wtbl.LATOTNEEX = 1, wtbl.BNEEX, 0)
		Me.wTotNeexT += IIF(wtbl.LATOTNEEX = 1, wtbl.TNEEX, 0)
	End Sub
	
	''' <summary>
	''' The sum of TEX over Data1 is not known when this box first renders. The "#%#" expression is
	''' therefore kept with the printed component through StoreToPrinted, and the final text comes
	''' later from Text116_GetValue_End.
	''' </summary>
	Public Sub Text116__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.TEX)}"
		e.StoreToPrinted = True
	End Sub
	
	''' <summary>
	''' Reads the Text116_Sum aggregate, converts it to Decimal through ChangeType and CDec, and
	''' formats it like the row values. Each later _GetValue_End function repeats this sequence for
	''' its own _Sum aggregate.
	''' </summary>
	Public Function Text116_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text116.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text116_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text112__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Only rows with TIP=0 add their SUMA. For example, rows (TIP 0, SUMA 10) and (TIP 1, SUMA
		' 5) total 10.
		e.Value = "#%#{Sum(Data1,iif(wtbl.TIP=0,wtbl.SUMA,0))}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text112_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text112.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text112_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text114__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' SUMPI is summed over every Data1 row, including TIP=0 rows where Text48 is hidden. The
		' total can therefore exceed the sum of the figures shown on the rows.
		e.Value = "#%#{Sum(Data1,wtbl.SUMPI)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text114_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text114.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text114_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text115__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Uses the same placeholder and _GetValue_End pattern as Text116, this time over BEX for
		' all rows.
		e.Value = "#%#{Sum(Data1,wtbl.BEX)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text115_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text115.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text115_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text32__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' LIV_TARA_B here and LIV_TARA_T in Text33 are summed unconditionally, unlike Text112,
		' which filters by TIP.
		e.Value = "#%#{Sum(Data1,wtbl.LIV_TARA_B)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text32_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text32.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text32_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text33__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.LIV_TARA_T)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text33_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text33.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text33_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text44__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' LIV_NEIMP is totalled over every Data1 row, and the result comes from Text44_Sum in
		' Text44_GetValue_End.
		e.Value = "#%#{Sum(Data1,wtbl.LIV_NEIMP)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text44_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text44.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text44_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text54__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.TXINV1_B)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text54_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text54.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text54_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text57__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Text57 and Text59 total LIV_SCUT_FD and LIV_SCUT_DD over all rows, each with its own
		' _Sum aggregate.
		e.Value = "#%#{Sum(Data1,wtbl.LIV_SCUT_FD)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text57_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text57.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text57_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text59__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.LIV_SCUT_DD)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text59_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text59.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text59_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text63__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.LIV_REGSPEC_TVA)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text63_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text63.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text63_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text73__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Text73 and Text76 total LV_INTR_145AD and LV_INTR_145BC in the same way, with no row
		' condition.
		e.Value = "#%#{Sum(Data1,wtbl.LV_INTR_145AD)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text73_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text73.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text73_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text76__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.LV_INTR_145BC)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text76_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text76.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text76_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text110__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Text110 prints the running field wTotNeexB, not a Sum aggregate. It covers only rows
		' with LATOTNEEX=1 that rendered before this box was evaluated.
		e.Value = Text110.TextFormat.Format(CheckExcelValue(sender, wTotNeexB))
	End Sub
	
	Public Sub Text67__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' PREST_INTRAC_SCDD is summed over every row, while the per-row Text65 is hidden when TIP
		' is 1. The total therefore includes values from rows that show no figure.
		e.Value = "#%#{Sum(Data1,wtbl.PREST_INTRAC_SCDD)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text67_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text67.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text67_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text68__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "#%#{Sum(Data1,wtbl.PREST_INTRAC_SFDD)}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text68_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text68.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text68_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text109__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Text109 works like Text110, but prints wTotNeexT, the TNEEX part accumulated by
		' Data1_Rendering.
		e.Value = Text109.TextFormat.Format(CheckExcelValue(sender, wTotNeexT))
	End Sub
	
	''' <summary>
	''' The group breaks whenever wtrec.TOT differs from the previous record's value. Records
	''' sharing a TOT value form one group only if they arrive next to each other.
	''' </summary>
	Public Sub GroupHeaderBand2__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
		e.Value = wtrec.TOT
	End Sub
	
	''' <summary>
	''' This group breaks the same way on each change of wtrec.PROC. Text126 later prints PROC in
	''' the footer label.
	''' </summary>
	Public Sub GroupHeaderBand3__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiValueEventArgs)
		e.Value = wtrec.PROC
	End Sub
	
	Public Sub DataBand1__GetFilter(sender As Object, e As Stimulsoft.Report.Events.StiFilterEventArgs)
		' Only records whose ACTIV is exactly 1 reach DataBand1. Any other value, including 0,
		' drops the record.
		e.Value = wtrec.ACTIV = 1
	End Sub
	
	Public Sub Text177__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' EXPL is converted with ToString, without the TextFormat path.
		e.Value = ToString(sender, wtrec.EXPL, True)
	End Sub
	
	Private Sub Text178_Conditions(sender As Object, e As EventArgs)
		' Records with INVISBT=1 lose the "Baza :" label here, as well as the "Tva :" label and
		' TVA value below. Text179 has no condition here, so BAZA still prints.
		If wtrec.INVISBT = 1 Then
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text178__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Baza :"
	End Sub
	
	Public Sub Text179__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' BAZA is formatted through TextFormat for every record that passes the ACTIV filter.
		e.Value = Text179.TextFormat.Format(CheckExcelValue(sender, wtrec.BAZA))
	End Sub
	
	Private Sub Text175_Conditions(sender As Object, e As EventArgs)
		If wtrec.INVISBT = 1 Then
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text175__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Tva :"
	End Sub
	
	Private Sub Text158_Conditions(sender As Object, e As EventArgs)
		If wtrec.INVISBT = 1 Then
			CType(sender,Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Red)
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial",8),Stimulsoft.Report.Components.StiConditionPermissions.All)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text158__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' TVA is formatted like BAZA, but Text158_Conditions disables it when INVISBT is 1.
		e.Value = Text158.TextFormat.Format(CheckExcelValue(sender, wtrec.TVA))
	End Sub
	
	Private Sub GroupFooterBand3_Conditions(sender As Object, e As EventArgs)
		' The footer is disabled whenever the Line counter equals 1 when its conditions are
		' checked. Brush and border are set first, as in the text conditions, but there is no font
		' or text brush because this is a band, not a text box.
		If Line = 1 Then
			CType(sender,Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
			CType(sender,Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,Stimulsoft.Report.Components.StiComponent).Enabled = False
		End If
	End Sub
	
	Public Sub Text126__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' If EXPLTOT is "X" and PROC is 19, the label reads "TOTAL X 19%:".
		e.Value = "TOTAL " + ToString(sender, wtrec.EXPLTOT, True) + " " + ToString(sender, wtrec.PROC, True) +"%:"
	End Sub
	
	Public Sub Text127__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Sums TVA over DataBand1. Only records with ACTIV=1 enter that band, so filtered-out
		' records never contribute.
		e.Value = "#%#{Sum(DataBand1,(wtrec.TVA))}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text127_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text127.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text127_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text128__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' Sums BAZA over the same filtered DataBand1 records, with its final text produced by
		' Text128_GetValue_End.
		e.Value = "#%#{Sum(DataBand1,(wtrec.BAZA))}"
		e.StoreToPrinted = True
	End Sub
	
	Public Function Text128_GetValue_End(sender As Stimulsoft.Report.Components.StiComponent) As String
		Dim valueAfter As String
		valueAfter = Text128.TextFormat.Format(CheckExcelValue(sender, CDec(ChangeType(Text128_Sum.GetValue(), GetType(Decimal), True))))
		Return valueAfter
	End Function
	
	Public Sub Text124__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		' The expression is identical to Text127's, so both boxes carry the TVA sum over DataBand1
		' as a placeholder kept through StoreToPrinted.
		e.Value = "#%#{Sum(DataBand1,(wtrec.TVA))}"
		e.StoreToPrinted = True
	End Sub
	
End Class
