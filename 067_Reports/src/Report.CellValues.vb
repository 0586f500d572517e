' Supplies the displayed value of each text component in a Stimulsoft report that lists rows of
' the data source wtbl, grouped by its DATA column. Caption handlers set fixed header strings;
' some of them split a label over two lines with a carriage return and line feed pair. Detail
' handlers read one column of the current wtbl row, pass it to CheckExcelValue with the component
' as sender, and then format it with that component's own TextFormat. Total handlers work in two
' steps. First they emit a Sum placeholder over band Data1 and mark it StoreToPrinted. Then the
' matching _GetValue_End function reads the TextN_Sum aggregate, converts it to Decimal and
' formats it the same way a detail cell is formatted.
Imports System
Imports System.Data
Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Caption handlers ignore sender and row data and always set the same string. Editing one
    ''' changes only the header label, not which wtbl column fills the cells under it.
    ''' </summary>
    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "HLG"
    End Sub

    ''' <summary>
    ''' "TQ" is a literal label. The detail value shown beneath a caption comes from a separate
    ''' handler that names the wtbl column, so the two must be kept in step by hand.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TQ"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TH"
    End Sub

    ''' <summary>
    ''' Like every caption here, this runs on each print of its component and gives the same text on
    ''' every page where the header repeats.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "INR"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "APTT"
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Chr(13) & Chr(10) is a carriage return plus line feed, so the caption renders as "FIBRI"
        ' above "NOGEN". This keeps a long label inside a narrow column; removing the pair turns
        ' it into one long line.
        e.Value = "FIBRI" & Chr(13) & Chr(10) & "NOGEN"
    End Sub

    Public Sub Text32__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "UREE"
    End Sub

    Public Sub Text33__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The same two-line split: "CREATI" on the first line and "NINA" on the second.
        e.Value = "CREATI" & Chr(13) & Chr(10) & "NINA"
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TGP"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TGO"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The label is broken at a fixed point as "GLICE" / "MIE". The break position is chosen by
        ' hand in the string, not computed from the column width.
        e.Value = "GLICE" & Chr(13) & Chr(10) & "MIE"
    End Sub

    Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text34 and Text35 share the first line "BLRB." and differ only in the second line,
        ' "TOT." versus "DIR.", so the second line is what tells the two headers apart.
        e.Value = "BLRB." & Chr(13) & Chr(10) & "TOT."
    End Sub

    Public Sub Text35__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BLRB." & Chr(13) & Chr(10) & "DIR."
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PROT.C"
    End Sub

    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A two-line caption again: "EX." over "URINA".
        e.Value = "EX." & Chr(13) & Chr(10) & "URINA"
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A two-line caption split as "UROCUL" / "TURA".
        e.Value = "UROCUL" & Chr(13) & Chr(10) & "TURA"
    End Sub

    Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CULT."
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "HIV"
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ALTELE"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Unlike most captions, this one is mixed case and carries a period inside the word. The
        ' string is printed exactly as written.
        e.Value = "Gr.sang"
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "RH"
    End Sub

    Public Sub Text101__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "VSH"
    End Sub

    Public Sub Text103__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "B-HCG"
    End Sub

    Public Sub Text105__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Copro"
    End Sub

    ''' <summary>
    ''' This is a group condition handler, so it takes StiValueEventArgs rather than
    ''' StiGetValueEventArgs. It returns the current row's DATA, and a new group starts when this
    ''' value changes from one row to the next. For example, rows with DATA A, A, B, A produce three
    ''' groups, because only adjacent equal values are merged.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.DATA
    End Sub

    ''' <summary>
    ''' Detail cell for DATA. The raw column value goes through CheckExcelValue with this component
    ''' as sender. The result is then formatted by Text4's TextFormat, so the display pattern is
    ''' configured on the component, not in this code.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text4.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    ''' <summary>
    ''' All detail handlers follow this shape: the wtbl column picks the data, and the TextN named
    ''' in the same line supplies the format. When copying a handler to a new cell, rename both, or
    ''' the value will be shown with another cell's format.
    ''' </summary>
    Public Sub Text38__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text38.TextFormat.Format(CheckExcelValue(sender, wtbl.CA))
    End Sub

    Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text40.TextFormat.Format(CheckExcelValue(sender, wtbl.HLG))
    End Sub

    ''' <summary>
    ''' TQ of the current row, formatted by Text41. The header caption "TQ" and this cell are wired
    ''' independently.
    ''' </summary>
    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, wtbl.TQ))
    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.TH))
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text45.TextFormat.Format(CheckExcelValue(sender, wtbl.INR))
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, wtbl.APTT))
    End Sub

    ''' <summary>
    ''' Text12 uses the class's three-argument ToString with sender, the row's DENUMIRE and True,
    ''' instead of CheckExcelValue plus TextFormat. No component TextFormat is applied to this
    ''' value.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENUMIRE, True)
    End Sub

    ''' <summary>
    ''' Line is passed through the same ToString call, and a period is appended after it. A value
    ''' that renders as 3 therefore prints as "3.".
    ''' </summary>
    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' FIBRINOGEN cell. Its caption is the two-line "FIBRI"/"NOGEN" set by Text31.
    ''' </summary>
    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text25.TextFormat.Format(CheckExcelValue(sender, wtbl.FIBRINOGEN))
    End Sub

    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text53.TextFormat.Format(CheckExcelValue(sender, wtbl.UREE))
    End Sub

    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text54.TextFormat.Format(CheckExcelValue(sender, wtbl.CREATININA))
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text57.TextFormat.Format(CheckExcelValue(sender, wtbl.TGP))
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text58.TextFormat.Format(CheckExcelValue(sender, wtbl.TGO))
    End Sub

    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wtbl.GLICEMIE))
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' BILIRUBINA_T and BILIRUBINA_D go to the adjacent handlers Text62 and Text63. Swapping
        ' the field names would swap the two columns without any error.
        e.Value = Text62.TextFormat.Format(CheckExcelValue(sender, wtbl.BILIRUBINA_T))
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text63.TextFormat.Format(CheckExcelValue(sender, wtbl.BILIRUBINA_D))
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text64.TextFormat.Format(CheckExcelValue(sender, wtbl.PROTEINA_R))
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text65.TextFormat.Format(CheckExcelValue(sender, wtbl.EX_URINA))
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text66.TextFormat.Format(CheckExcelValue(sender, wtbl.UROCULTURA))
    End Sub

    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text67.TextFormat.Format(CheckExcelValue(sender, wtbl.CULTURI))
    End Sub

    ''' <summary>
    ''' TESTHIV is formatted by Text68. As with every detail cell, whatever CheckExcelValue returns
    ''' is what TextFormat.Format receives.
    ''' </summary>
    Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text68.TextFormat.Format(CheckExcelValue(sender, wtbl.TESTHIV))
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text69.TextFormat.Format(CheckExcelValue(sender, wtbl.ALTELE))
    End Sub

    ''' <summary>
    ''' Text99 shows ID_ALTELE, while ALTELE itself feeds Text69. These are two separate columns of
    ''' the row, each with its own component format.
    ''' </summary>
    Public Sub Text99__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text99.TextFormat.Format(CheckExcelValue(sender, wtbl.ID_ALTELE))
    End Sub

    ''' <summary>
    ''' Constant "x", printed the same on every row regardless of the data.
    ''' </summary>
    Public Sub Text98__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "x"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, wtbl.GSANGUIN))
    End Sub

    Public Sub Text100__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text100.TextFormat.Format(CheckExcelValue(sender, wtbl.RH))
    End Sub

    Public Sub Text102__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text102.TextFormat.Format(CheckExcelValue(sender, wtbl.VSH))
    End Sub

    Public Sub Text104__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text104.TextFormat.Format(CheckExcelValue(sender, wtbl.BHCG))
    End Sub

    Public Sub Text106__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text106.TextFormat.Format(CheckExcelValue(sender, wtbl.COPRO))
    End Sub

    ''' <summary>
    ''' Text6 shows DATA just as Text4 does, but it uses Text6's own TextFormat. The two cells can
    ''' therefore display the same value in different formats.
    ''' </summary>
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text6.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    ''' <summary>
    ''' First step of a total. The string is a placeholder naming Sum over band Data1 of wtbl.CA.
    ''' StoreToPrinted = True asks the engine to keep this printed component so that
    ''' Text13_GetValue_End can supply its text after the Data1 rows have been summed.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CA)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Second step of the total. It reads the aggregate from Text13_Sum and converts it to Decimal
    ''' with ChangeType and CDec. It then sends the result through CheckExcelValue and Text13's
    ''' format, the same path a detail cell uses. Example: CA values 2, 3.5 and 1 over the band give
    ''' 6.5 before formatting. If the converted object is Nothing, CDec yields 0.
    ''' </summary>
    Public Function Text13_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text13.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text13_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    ''' <summary>
    ''' Total of HLG. The column named in this placeholder and the Text16_Sum aggregate read by
    ''' Text16_GetValue_End are configured separately. Both must refer to the same column, or the
    ''' printed total will not match the rows above it.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.HLG)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Same conversion as Text13_GetValue_End. The total uses Text16's TextFormat, not the format
    ''' of the HLG detail cell Text40, so the two can be styled differently.
    ''' </summary>
    Public Function Text16_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text16.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text16_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TQ)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Text17_Sum is converted to Decimal before formatting, so a TQ total always reaches
    ''' CheckExcelValue as a Decimal, whatever type the aggregate held.
    ''' </summary>
    Public Function Text17_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text17.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text17_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TH)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text21_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text21.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text21_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.INR)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text27_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text27.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text27_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.APTT)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text29_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text29.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text29_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    ''' <summary>
    ''' FIBRINOGEN total over Data1. It follows the same placeholder-then-end-function order as the
    ''' other totals.
    ''' </summary>
    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.FIBRINOGEN)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' The end function returns its formatted string rather than setting an event argument. It is a
    ''' function called by the engine, not an event handler like the ones above.
    ''' </summary>
    Public Function Text70_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text70.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text70_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.UREE)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text71_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text71.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text71_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TGP)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text73_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text73.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text73_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TGO)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text74_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text74.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text74_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.GLICEMIE)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text75_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text75.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text75_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    ''' <summary>
    ''' BILIRUBINA_T total. Text76 and Text77 (BILIRUBINA_D) are separate sums, and each reads its
    ''' own TextN_Sum aggregate.
    ''' </summary>
    Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.BILIRUBINA_T)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text76_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text76.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text76_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.BILIRUBINA_D)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text77_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text77.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text77_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.PROTEINA_R)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text78_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text78.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text78_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.EX_URINA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text79_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text79.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text79_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.UROCULTURA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text80_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text80.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text80_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CULTURI)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text81_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text81.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text81_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    ''' <summary>
    ''' TESTHIV total. Sum is applied to this column like any other, so the rows must contain values
    ''' that ChangeType can turn into Decimal; otherwise the conversion in Text82_GetValue_End
    ''' fails.
    ''' </summary>
    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.TESTHIV)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text82_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text82.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text82_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.ALTELE)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text83_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text83.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text83_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    ''' <summary>
    ''' Label for the totals row. The two spaces before the colon are part of the printed text.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL  : "
    End Sub

    ''' <summary>
    ''' CREATININA total. Its handler sits after the TOTAL caption rather than between Text71 (UREE)
    ''' and Text73 (TGP), but it works exactly like the other totals.
    ''' </summary>
    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.CREATININA)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Converts Text72_Sum to Decimal and formats it with Text72's TextFormat after
    ''' CheckExcelValue, matching the path used by the CREATININA detail cell Text54.
    ''' </summary>
    Public Function Text72_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim a As String = Text72.TextFormat.Format(CheckExcelValue(sender, CDec(Stimulsoft.Report.StiReport.ChangeType(Text72_Sum.GetValue(), GetType(Decimal), True))))
        Return a
    End Function

    ''' <summary>
    ''' COPRO total over Data1. It uses the same placeholder string and StoreToPrinted setting as
    ''' the other column totals.
    ''' </summary>
    Public Sub Text107__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#{Sum(Data1,wtbl.COPRO)}"
        e.StoreToPrinted = True
    End Sub

End Class
