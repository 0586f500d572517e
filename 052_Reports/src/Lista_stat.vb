Imports System.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

''' <summary>
''' Payroll pay-list report with one page layout. Employee rows come from the stat source, grouped
''' by IDSUBUNIT, with a subtotal per group and a grand total. The caller sets the public fields
''' below before rendering.
''' </summary>
Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' These public fields match the dictionary variables registered in InitializeComponent. Each
    ''' one defaults to an empty string, 0, False or -1.
    ''' </summary>
    Public vAdresa As String
    Public varTitlu As String
    Public var_an As String
    ''' <summary>
    ''' var_cf feeds two components with the same fixed prefix: Text47 in the title band and Text168
    ''' in the page footer.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' var_densoc is printed twice: once by Text46 in the title band, and by Text167 in the page
    ''' footer of every page.
    ''' </summary>
    Public var_densoc As String
    Public var_pr_pen As String
    Public var_pr_som As String
    Public var_pr_san As String
    ''' <summary>
    ''' wSemnat1 to wSemnat4 are printed unchanged in the summary band. Text65 and Text66 sit on the
    ''' left and Text67 and Text69 on the right, so each appears once, below the grand total.
    ''' </summary>
    Public wSemnat1 As String
    Public wSemnat2 As String
    Public wSemnat3 As String
    Public wSemnat4 As String
    ''' <summary>
    ''' 0 hides the LUNA0 value on each row. Any other value shows it.
    ''' </summary>
    Public wShowLuna As Integer
    Public var_denSP1 As String
    Public var_denSP2 As String
    Public var_denSP3 As String
    Public var_denSP4 As String
    ''' <summary>
    ''' When True, every sub-unit after the first starts on a new page.
    ''' </summary>
    Public var_NewPageGrp As Boolean
    ''' <summary>
    ''' Starts at -1. GroupHeader1_BeginRender depends on that start value so the first group does
    ''' not get a page break of its own.
    ''' </summary>
    Public wGrpNr As Integer
    Public var_denO75 As String
    ''' <summary>
    ''' Read once per group by Text88__GetValue. It is used as given, with no check for an empty
    ''' value.
    ''' </summary>
    Public vTxtSubgr As String
    Public varLA As String

    ''' <summary>
    ''' InitializeComponent sets every public field to its default, so a caller must set the fields
    ''' after New and before rendering. Values assigned during construction would be overwritten.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Text7 sits in ReportTitle1, which prints once. With TitleBeforeHeader set on Page1, the
    ''' title appears on the first page above the column captions.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' With varTitlu left at its empty default, the title line prints blank.
        e.Value = ToString(sender, varTitlu, True)
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text167 prints the same value in a smaller font in the page footer, so both places must
        ' change together if the source of this text changes.
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The label is fixed, so with var_cf empty the line still reads "Cod fiscal : ". Text168
        ' builds the identical string for the page footer.
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub

    ''' <summary>
    ''' The "#%#" prefix and StoreToPrinted hold this text back. The total page count is unknown
    ''' until the whole report has been laid out.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#" + "pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Builds the same "pagina n/m" shape as the placeholder in Text44__GetValue, so the stored
    ''' text and its final replacement agree.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Used only after rendering has finished, when PageNumber and TotalPageCount are final for
        ' each page.
        Dim __value As String = "pagina " + ToString(sender, Me.PageNumber, True) + "/" + ToString(sender, Me.TotalPageCount, True)
        Return __value
    End Function

    Public Sub Text167__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Page-footer copy of var_densoc, printed on every page next to the page number.
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text168__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Cod fiscal : " + ToString(sender, var_cf, True)
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed text printed in gray italic in every page footer. It reads no variable and no data
        ' column.
        e.Value = "(c) Contoso Payroll     www.contoso.example"
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The caption handlers below return constants for PageHeader1, which repeats at the top of
        ' each page. Their left-to-right order comes from each component's ClientRectangle in
        ' InitializeComponent, not from the order of these methods.
        e.Value = "Nr.crt"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si Prenume"
    End Sub

    Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "REST PLATA"
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sits above the column where Text1 prints MARCA and Text8 prints FUNCTIE on each row.
        e.Value = "Marca / Functia"
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura"
    End Sub

    Public Sub Text159__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption for the CNP value that Text158 prints in the upper part of the same column on
        ' each row.
        e.Value = "CNP"
    End Sub

    ''' <summary>
    ''' The grouping key is IDSUBUNIT. Rows with the same value must arrive next to each other,
    ''' because groups are sorted descending by this key.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Each change of this value from one row to the next closes the previous group and starts
        ' a new one. A new group fires GroupHeader1_BeginRender and GroupHeader1__BeginRender
        ' before its header is placed.
        e.Value = stat.IDSUBUNIT
    End Sub

    ''' <summary>
    ''' vTxtSubgr supplies the label in front of the sub-unit code, for example " Sectie :".
    ''' </summary>
    Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The string is always built as " " + label + " :". With vTxtSubgr left empty, the header
        ' shows only the space and " :" before the sub-unit code.
        e.Value = " " + ToString(sender, vTxtSubgr, True) + " :"
    End Sub

    ''' <summary>
    ''' Text99 in the group footer uses the same "code - name" format, so the header and footer of a
    ''' group match.
    ''' </summary>
    Public Sub Text90__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Example: IDSUBUNIT "05" with DEN_SUBUNIT "Atelier" prints "05 - Atelier". An empty name
        ' still leaves the trailing " - ".
        e.Value = ToString(sender, stat.IDSUBUNIT, True) + " - " + ToString(sender, stat.DEN_SUBUNIT, True)
    End Sub

    ''' <summary>
    ''' Runs once per sub-unit group, before GroupHeader1__BeginRender, which is attached later to
    ''' the same event. From the default -1, the first group moves the counter to 0 and gets no
    ''' break. Every later group gets a counter above 0, so it starts on a new page when
    ''' var_NewPageGrp is True. Example: groups A, B and C with the flag set give counters 0, 1 and
    ''' 2, and page breaks before B and C only.
    ''' </summary>
    Public Sub GroupHeader1_BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The check only fires when the counter is still 0 after page one. It moves the counter to
        ' 1, and the next line raises it to 2.
        If Me.PageNumber > 1 And wGrpNr = 0 Then wGrpNr = 1
        ' Increments for every group, even when no break is wanted, so the counter keeps counting
        ' headers from the value it started at.
        wGrpNr = wGrpNr + 1
        ' VB And evaluates both sides here. With var_NewPageGrp False no group ever breaks,
        ' whatever the counter holds. Only InitializeComponent sets wGrpNr to -1, so a second
        ' render of the same instance needs it set back to -1 first, or its first group also
        ' breaks.
        If var_NewPageGrp And wGrpNr > 0 Then
            ' Ends the current page before this header is placed, so the header, its rows and its
            ' footer start on the next page under PageHeader1.
            Me.Engine.NewPage()
        End If
    End Sub

    ''' <summary>
    ''' Only rows with both ALES and ALES1 equal to 1 are printed. A row with either flag at any
    ''' other value is left out.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        ' A row prints only when both comparisons are True. Example: ALES 1 with ALES1 0 gives
        ' False, so the row is skipped and its REST_PLATA is not added by Data1__Rendering.
        e.Value = stat.ALES = 1 And stat.ALES1 = 1
    End Sub

    ''' <summary>
    ''' Line is the row's position within its group, printed as "n.". Text6 prints the same number
    ''' in the signature column.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Example: the third printed row of a sub-unit shows "3.".
        e.Value = ToString(sender, Line, True) + "."
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.NUME, True)
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.MARCA, True)
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.FUNCTIE, True)
    End Sub

    ''' <summary>
    ''' The number format uses no decimals and groups digits by three with a space, so 1234567
    ''' prints as "1 234 567".
    ''' </summary>
    Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' REST_PLATA already comes back as Decimal from the typed property, so unlike the two sum
        ' getters no ChangeType step is needed before formatting.
        e.Value = Text86.TextFormat.Format(Me.CheckExcelValue(sender, stat.REST_PLATA))
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same expression as Text9__GetValue. Edit both together, or the two number columns on one
        ' row will show different values.
        e.Value = ToString(sender, Line, True) + "."
    End Sub

    Public Sub Text151__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' A positive CARD fills the signature box with a hatch mark. Zero or a negative value
        ' leaves the box empty for a handwritten signature.
        e.Value = ToString(sender, IIF(stat.CARD > 0, "///////////////", ""), True)
    End Sub

    Public Sub Text158__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.CNP, True)
    End Sub

    ''' <summary>
    ''' Runs before each row prints. When wShowLuna is 0, LUNA0 is hidden by disabling the
    ''' component. Any other value leaves it shown with the designed style.
    ''' </summary>
    Private Sub Text165_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the exact value 0 hides the month. Values such as -1 or 2 keep it visible, just
        ' like 1.
        If wShowLuna = 0 Then
            ' Text colour, background and font are set first, and the component is disabled last.
            ' Without the Enabled line, LUNA0 would still print, in regular Arial 8 instead of the
            ' designed bold.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            ' wShowLuna is a report field, not a row value, so this branch takes the same path for
            ' every row of one render.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text165__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' LUNA0 is a String column and Text165 has no TextFormat, so the value prints exactly as
        ' stored.
        e.Value = ToString(sender, stat.LUNA0, True)
    End Sub

    Public Sub Text89__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total"
    End Sub

    Public Sub Text99__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Header and footer both read IDSUBUNIT from the current stat row, and all rows of a group
        ' share that key, so the two captions show the same code.
        e.Value = ToString(sender, stat.IDSUBUNIT, True) + " - " + ToString(sender, stat.DEN_SUBUNIT, True)
    End Sub

    Public Sub Text126__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The printed number comes from Text126_Sum through Text126_GetValue_End, once
        ' GroupHeader1__EndRender has attached that getter with SetText.
        e.Value = "#%#" + "{Sum(Data1,stat.REST_PLATA)}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Converts the collected sum to Decimal and formats it with Text126's number format.
    ''' </summary>
    Public Function Text126_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Dim __value As String = Text126.TextFormat.Format(Me.CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text126_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' Here Line gives the count shown in brackets for the sub-unit. Text64 uses LineThrough, which
    ''' does not restart at each group, so the summary shows the total across all groups.
    ''' </summary>
    Public Sub Text153__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Example: a sub-unit with 12 printed rows shows "(12)" in its footer.
        e.Value = "(" + ToString(sender, Line, True) + ")"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "TOTAL GENERAL"
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Example: sub-units of 12 and 5 printed rows give "(17)" in the summary band.
        e.Value = "(" + ToString(sender, LineThrough, True) + ")"
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat1, True)
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat2, True)
    End Sub

    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat3, True)
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSemnat4, True)
    End Sub

    Public Sub Text179__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Same placeholder as Text126__GetValue. The two totals differ only in which sum object
        ' they read and where that sum is reset.
        e.Value = "#%#" + "{Sum(Data1,stat.REST_PLATA)}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text179_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Text179's TextFormat is built with the same arguments as Text126's, so the grand total
        ' prints in the same style as the subtotals.
        Dim __value As String = Text179.TextFormat.Format(Me.CheckExcelValue(sender, CType(Stimulsoft.Report.StiReport.ChangeType(Text179_Sum.GetValue(), GetType(Decimal), True), Decimal)))
        Return __value
    End Function

    ''' <summary>
    ''' Sets the subtotal back to zero at the start of each sub-unit. Without this, each group
    ''' footer would carry the previous groups' amounts.
    ''' </summary>
    Public Sub GroupHeader1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text126_Sum.Init()
        ' Clearing TextValue removes any text left from the previous group before
        ' GroupHeader1__EndRender attaches the deferred getter again.
        CType(Text126, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Sets up Text126 to read its sum later through Text126_GetValue_End. The footer then shows
    ''' the group total after all of the group's rows have been added, not the zero present when the
    ''' header rendered.
    ''' </summary>
    Public Sub GroupHeader1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs once per group. Each time it replaces the getter with the same Text126_GetValue_End
        ' delegate, which reads the sum that belongs to the current group.
        CType(Text126, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text126_GetValue_End))
    End Sub

    ''' <summary>
    ''' The grand total is reset only when Data1 begins rendering, not per group, so it covers every
    ''' row added by Data1__Rendering.
    ''' </summary>
    Public Sub Data1__BeginRender(ByVal sender As Object, ByVal e As System.EventArgs)
        Text179_Sum.Init()
        ' Same clearing step as for Text126, done once for the whole data band.
        CType(Text179, Stimulsoft.Report.Components.StiSimpleText).TextValue = ""
    End Sub

    ''' <summary>
    ''' Like the group subtotal, the summary value is read later through Text179_GetValue_End so
    ''' that it includes the last row.
    ''' </summary>
    Public Sub Data1__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(Text179, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text179_GetValue_End))
    End Sub

    ''' <summary>
    ''' Adds each employee row's REST_PLATA to both running sums. If this line is removed or
    ''' duplicated, the subtotal and the grand total both go wrong.
    ''' </summary>
    Public Sub Data1__Rendering(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Example: rows of 1500 and 2300 in a first sub-unit and 800 in a second give footers of
        ' 3800 and 800, because Text126_Sum is reset at the second header. Text179_Sum, never
        ' reset between groups, gives a grand total of 4600.
        Text126_Sum.CalcItem(stat.REST_PLATA)
        Text179_Sum.CalcItem(stat.REST_PLATA)
    End Sub

    ''' <summary>
    ''' When the report finishes, the page footer gets its final text from Text44_GetValue_End. By
    ''' then TotalPageCount is known, so every page shows, for example, "pagina 3/7".
    ''' </summary>
    Public Sub Lista_statWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Attached to the report's own EndRender in InitializeComponent2, so it runs once for the
        ' whole report rather than once per page.
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

    Private Sub InitializeComponent()
        Me.stat = New statDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "vAdresa", "vAdresa", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(String), "", True, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "varTitlu", "varTitlu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_pr_pen", "var_pr_pen", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_pr_som", "var_pr_som", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_pr_san", "var_pr_san", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat1", "wSemnat1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat2", "wSemnat2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat3", "wSemnat3", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat4", "wSemnat4", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wShowLuna", "wShowLuna", "", GetType(Integer), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP1", "var_denSP1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP2", "var_denSP2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP3", "var_denSP3", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP4", "var_denSP4", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_NewPageGrp", "var_NewPageGrp", "", GetType(Boolean), "False", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wGrpNr", "wGrpNr", "", GetType(Integer), "-1", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denO75", "var_denO75", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "vTxtSubgr", "vTxtSubgr", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "varLA", "varLA", "", GetType(String), "", False, False, False))
        Me.NeedsCompiling = False
        Me.Text179_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text126_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.vAdresa = ""
        Me.varTitlu = ""
        Me.var_an = ""
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.var_pr_pen = ""
        Me.var_pr_som = ""
        Me.var_pr_san = ""
        Me.wSemnat1 = ""
        Me.wSemnat2 = ""
        Me.wSemnat3 = ""
        Me.wSemnat4 = ""
        Me.wShowLuna = 0
        Me.var_denSP1 = ""
        Me.var_denSP2 = ""
        Me.var_denSP3 = ""
        Me.var_denSP4 = ""
        Me.var_NewPageGrp = False
        Me.wGrpNr = -1
        Me.var_denO75 = ""
        Me.vTxtSubgr = ""
        Me.varLA = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista stat"
        Me.ReportChanged = New Date(2023, 11, 21, 11, 26, 13, 2)
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\salarii_app\reports\rstatrp.mrt"
        Me.ReportGuid = "e9643759b14d4fa78673b997a23c0a3f"
        Me.ReportName = "Lista stat"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 12.0R
        Me.Page1.PageWidth = 8.27R
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 0.15R, 7.77R, 0.79R)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.67R, 0.57R, 4.34R, 0.2R)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1R, 0.12R, 4.04R, 0.2R)
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11R, 0.33R, 3.15R, 0.2R)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 11.21R, 7.77R, 0.39R)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03R, 0.04R, 0.99R, 0.2R)
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text167 = New Stimulsoft.Report.Components.StiText()
        Me.Text167.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.03R, 0.06R, 3.17R, 0.2R)
        Me.Text167.Guid = "d2a4271217494dde90c606320a572d71"
        Me.Text167.Name = "Text167"
        AddHandler Me.Text167.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text167__GetValue)
        Me.Text167.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text167.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text167.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text167.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text167.Interaction = Nothing
        Me.Text167.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text167.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text167.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text168 = New Stimulsoft.Report.Components.StiText()
        Me.Text168.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.19R, 0.04R, 3.78R, 0.2R)
        Me.Text168.Guid = "d2a70c92352049fba1490f1b03f3251a"
        Me.Text168.Name = "Text168"
        AddHandler Me.Text168.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text168__GetValue)
        Me.Text168.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text168.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text168.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text168.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text168.Interaction = Nothing
        Me.Text168.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text168.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text168.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.58R, 0.22R, 2.49R, 0.15R)
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.DarkGray, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Guid = Nothing
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 1.24R, 7.77R, 0.63R)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.34R, 0.05R, 0.2R, 0.3R)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.65R, 0.05R, 1.2R, 0.2R)
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text5.Guid = Nothing
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.53R, 0.13R, 0.85R, 0.2R)
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text37.Guid = Nothing
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.96R, 0.38R, 1.2R, 0.2R)
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text58__GetValue)
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text58.Guid = Nothing
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.56R, 0.1R, 0.65R, 0.17R)
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text36.Guid = Nothing
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text159 = New Stimulsoft.Report.Components.StiText()
        Me.Text159.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.21R, 0.06R, 0.5R, 0.2R)
        Me.Text159.Guid = "138e90d93b064bc0baf9bab6b6c5c5a9"
        Me.Text159.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text159.Name = "Text159"
        AddHandler Me.Text159.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text159__GetValue)
        Me.Text159.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text159.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text159.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text159.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text159.Interaction = Nothing
        Me.Text159.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text159.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text159.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91R, 0.01R, 0R, 0R)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91R, 0.61R, 0R, 0R)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 0.02R, 0R, 0R)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "faed9164b1f04e71b55f28258f03fad3"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 0.62R, 0R, 0R)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "faed9164b1f04e71b55f28258f03fad3"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42R, 0.02R, 0R, 0R)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "7f53401a11c0478b970a166e7f911dea"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3R, 0.62R, 0R, 0R)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42R, 0.61R, 0R, 0R)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "7f53401a11c0478b970a166e7f911dea"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 0.01R, 0R, 0R)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 2.17R, 7.77R, 0.41R)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.SortDirection = Stimulsoft.Report.Components.StiGroupSortDirection.Descending
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.32R, 0.08R, 4.22R, 0.26R)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        Me.Text88 = New Stimulsoft.Report.Components.StiText()
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, -0.01R, 0.77R, 0.42R)
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text88__GetValue)
        Me.Text88.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text88.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text88.Guid = Nothing
        Me.Text88.Interaction = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text90 = New Stimulsoft.Report.Components.StiText()
        Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07R, -0.01R, 5.22R, 0.42R)
        Me.Text90.Name = "Text90"
        AddHandler Me.Text90.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text90__GetValue)
        Me.Text90.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text90.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text90.Guid = Nothing
        Me.Text90.Interaction = Nothing
        Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader1.Guid = Nothing
        Me.GroupHeader1.Interaction = Nothing
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1_BeginRender)
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 2.88R, 7.77R, 0.55R)
        Me.Data1.DataSourceName = "stat"
        Me.Data1.Name = "Data1"
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 0.36R, 0.2R, 0.2R)
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.31R, 0.04R, 1.6R, 0.25R)
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text19.Guid = Nothing
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.99R, 0.35R, 0.3R, 0.2R)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.39R, 0.38R, 1.73R, 0.16R)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text86 = New Stimulsoft.Report.Components.StiText()
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.41R, 0.05R, 0.65R, 0.2R)
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text86__GetValue)
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text86.Guid = Nothing
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, " ", 3, True, False, " ")
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.65R, 0.06R, 0.23R, 0.2R)
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text6.Guid = Nothing
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text151 = New Stimulsoft.Report.Components.StiText()
        Me.Text151.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.62R, 0.3R, 0.59R, 0.14R)
        Me.Text151.Name = "Text151"
        AddHandler Me.Text151.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text151__GetValue)
        Me.Text151.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text151.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text151.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text151.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text151.Guid = Nothing
        Me.Text151.Interaction = Nothing
        Me.Text151.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text151.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text151.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text158 = New Stimulsoft.Report.Components.StiText()
        Me.Text158.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.11R, 0.1R, 1.12R, 0.14R)
        Me.Text158.Guid = "49dd45edd19748fa8a093710056bfb7b"
        Me.Text158.Name = "Text158"
        AddHandler Me.Text158.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text158__GetValue)
        Me.Text158.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text158.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text158.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text158.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text158.Interaction = Nothing
        Me.Text158.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text158.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text158.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text165 = New Stimulsoft.Report.Components.StiText()
        Me.Text165.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4R, 0.25R, 0.15R, 0.16R)
        AddHandler Me.Text165.BeforePrint, New System.EventHandler(AddressOf Me.Text165_Conditions)
        Me.Text165.Guid = "f0fb1ac910c248f89f414df88f7c4ab2"
        Me.Text165.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text165.Name = "Text165"
        AddHandler Me.Text165.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text165__GetValue)
        Me.Text165.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text165.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text165.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text165.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text165.Interaction = Nothing
        Me.Text165.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text165.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text165.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68R, 0.49R, 0.48R, 0.01R)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Guid = Nothing
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91R, -0.01R, 0R, 0R)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "ae5a512c91eb4f01898874026828d416"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91R, 0.54R, 0R, 0R)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "ae5a512c91eb4f01898874026828d416"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42R, 0.01R, 0R, 0R)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "d0e22a59000d4453b5ea6f811ef9f9e6"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42R, 0.55R, 0R, 0R)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "d0e22a59000d4453b5ea6f811ef9f9e6"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 0.01R, 0R, 0R)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "4fc0c236a8234d00982d43029051eb4d"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 0.55R, 0R, 0R)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "4fc0c236a8234d00982d43029051eb4d"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3R, 0R, 0R, 0R)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "852d7a942e384f99a6a9282b9e7580d5"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 0.01R, 0R, 0R)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "379efc97ab564c7c8771cae88c106675"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 0.54R, 0R, 0R)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "379efc97ab564c7c8771cae88c106675"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 0.55R, 6.0R, 0.01R)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3R, 0.54R, 0R, 0R)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "852d7a942e384f99a6a9282b9e7580d5"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 3.73R, 7.77R, 0.49R)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89 = New Stimulsoft.Report.Components.StiText()
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.33R, 0.03R, 0.36R, 0.2R)
        Me.Text89.Name = "Text89"
        AddHandler Me.Text89.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text89__GetValue)
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text89.Guid = Nothing
        Me.Text89.Interaction = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text99 = New Stimulsoft.Report.Components.StiText()
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.74R, 0.03R, 2.33R, 0.2R)
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text99__GetValue)
        Me.Text99.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text99.Guid = Nothing
        Me.Text99.Interaction = Nothing
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text126 = New Stimulsoft.Report.Components.StiText()
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.63R, 0.05R, 0.59R, 0.2R)
        Me.Text126.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text126.Name = "Text126"
        AddHandler Me.Text126.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text126__GetValue)
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text126.Guid = Nothing
        Me.Text126.Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text153 = New Stimulsoft.Report.Components.StiText()
        Me.Text153.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.57R, 0.28R, 0.52R, 0.14R)
        Me.Text153.Guid = "3cc023371e10430dbe419f43faf3904b"
        Me.Text153.Name = "Text153"
        AddHandler Me.Text153.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text153__GetValue)
        Me.Text153.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text153.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text153.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text153.Interaction = Nothing
        Me.Text153.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text153.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text153.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        Me.ReportSummaryBand1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummaryBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0R, 4.52R, 7.77R, 1.15R)
        Me.ReportSummaryBand1.Guid = "2c03ee0672734b4f8d592904cd5b4a92"
        Me.ReportSummaryBand1.Name = "ReportSummaryBand1"
        Me.ReportSummaryBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummaryBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 0.03R, 1.37R, 0.2R)
        Me.Text4.Guid = "e0d835290dbc4c24949cd4ad8a1fa731"
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text64 = New Stimulsoft.Report.Components.StiText()
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.56R, 0.22R, 0.52R, 0.14R)
        Me.Text64.Guid = "d7ee7c9ce222473b9a9a428e09c804b1"
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text65 = New Stimulsoft.Report.Components.StiText()
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15R, 0.54R, 2.7R, 0.18R)
        Me.Text65.Guid = "88f3c01bf3e64d05a3dbed2ec2880365"
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text66 = New Stimulsoft.Report.Components.StiText()
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12R, 0.9R, 2.63R, 0.18R)
        Me.Text66.Guid = "1b4b78277cc446ba8283b578b1d83715"
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text67 = New Stimulsoft.Report.Components.StiText()
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.26R, 0.57R, 2.55R, 0.18R)
        Me.Text67.Guid = "69fc784ca79249b9b35ba3f7d7ade167"
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text67__GetValue)
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text69 = New Stimulsoft.Report.Components.StiText()
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.25R, 0.9R, 2.62R, 0.18R)
        Me.Text69.Guid = "4a30063f05eb405b9e56777b194b3f66"
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text69__GetValue)
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text179 = New Stimulsoft.Report.Components.StiText()
        Me.Text179.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.57R, 0.07R, 0.59R, 0.2R)
        Me.Text179.Guid = "8651643d2eca4a47addb886d9e6aa4f9"
        Me.Text179.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text179.Name = "Text179"
        AddHandler Me.Text179.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text179__GetValue)
        Me.Text179.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text179.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text179.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text179.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text179.Interaction = Nothing
        Me.Text179.Margins = New Stimulsoft.Report.Components.StiMargins(0R, 0R, 0R, 0R)
        Me.Text179.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text179.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text179.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28R, 0R, 6.0R, 0.01R)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "2f5f67c33314473ca7e3ea2484cc4809"
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.ReportSummaryBand1.Interaction = Nothing
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 1.25R, 6.0R, 0.61R)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91R, 1.25R, 0.01R, 0.6R)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 1.26R, 0.01R, 0.6R)
        Me.VerticalLine13.Color = System.Drawing.Color.Black
        Me.VerticalLine13.Guid = "faed9164b1f04e71b55f28258f03fad3"
        Me.VerticalLine13.Name = "VerticalLine13"
        Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13.Interaction = Nothing
        Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42R, 1.26R, 0.01R, 0.59R)
        Me.VerticalLine14.Color = System.Drawing.Color.Black
        Me.VerticalLine14.Guid = "7f53401a11c0478b970a166e7f911dea"
        Me.VerticalLine14.Name = "VerticalLine14"
        Me.VerticalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine14.Interaction = Nothing
        Me.VerticalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91R, 2.87R, 0.01R, 0.55R)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "ae5a512c91eb4f01898874026828d416"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.InitializeComponent2()
    End Sub

    Public Sub InitializeComponent2()
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42R, 2.89R, 0.01R, 0.54R)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "d0e22a59000d4453b5ea6f811ef9f9e6"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2R, 2.89R, 0.01R, 0.54R)
        Me.VerticalLine18.Color = System.Drawing.Color.Black
        Me.VerticalLine18.Guid = "4fc0c236a8234d00982d43029051eb4d"
        Me.VerticalLine18.Name = "VerticalLine18"
        Me.VerticalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine18.Interaction = Nothing
        Me.VerticalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine28 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3R, 2.88R, 0.01R, 0.54R)
        Me.VerticalLine28.Color = System.Drawing.Color.Black
        Me.VerticalLine28.Guid = "852d7a942e384f99a6a9282b9e7580d5"
        Me.VerticalLine28.Name = "VerticalLine28"
        Me.VerticalLine28.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine28.Interaction = Nothing
        Me.VerticalLine28.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3R, 2.89R, 0.01R, 0.53R)
        Me.VerticalLine29.Color = System.Drawing.Color.Black
        Me.VerticalLine29.Guid = "379efc97ab564c7c8771cae88c106675"
        Me.VerticalLine29.Name = "VerticalLine29"
        Me.VerticalLine29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine29.Interaction = Nothing
        Me.VerticalLine29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39R, 0.11R, 0.01R, 0.39R)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Page1_Watermark.ShowBehind = True
        Page1_Watermark.Font = New System.Drawing.Font("Arial", 72.0!)
        Page1_Watermark.Image = Nothing
        Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        Me.Lista_stat_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        MyBase.PrinterSettings = Me.Lista_stat_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Page1_Watermark
        ReportTitle1.Page = Me.Page1
        ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text167.Page = Me.Page1
        Me.Text167.Parent = Me.PageFooter1
        Me.Text168.Page = Me.Page1
        Me.Text168.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        PageHeader1.Page = Me.Page1
        PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.PageHeader1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.PageHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.PageHeader1
        Me.Text159.Page = Me.Page1
        Me.Text159.Parent = Me.PageHeader1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        GroupHeader1.Page = Me.Page1
        GroupHeader1.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupHeader1
        Me.Text88.Page = Me.Page1
        Me.Text88.Parent = Me.GroupHeader1
        Me.Text90.Page = Me.Page1
        Me.Text90.Parent = Me.GroupHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.Data1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Data1
        Me.Text151.Page = Me.Page1
        Me.Text151.Parent = Me.Data1
        Me.Text158.Page = Me.Page1
        Me.Text158.Parent = Me.Data1
        Me.Text165.Page = Me.Page1
        Me.Text165.Parent = Me.Data1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.Data1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.Data1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.Data1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.Data1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.Data1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Data1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.Data1
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.Data1
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.Data1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.Data1
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.GroupFooter1
        Me.Text99.Page = Me.Page1
        Me.Text99.Parent = Me.GroupFooter1
        Me.Text126.Page = Me.Page1
        Me.Text126.Parent = Me.GroupFooter1
        Me.Text153.Page = Me.Page1
        Me.Text153.Parent = Me.GroupFooter1
        Me.ReportSummaryBand1.Page = Me.Page1
        Me.ReportSummaryBand1.Parent = Me.Page1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.ReportSummaryBand1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.ReportSummaryBand1
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.ReportSummaryBand1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.ReportSummaryBand1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.ReportSummaryBand1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.ReportSummaryBand1
        Me.Text179.Page = Me.Page1
        Me.Text179.Parent = Me.ReportSummaryBand1
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.ReportSummaryBand1
        Me.Rectangle1.Page = Me.Page1
        Me.Rectangle1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        Me.VerticalLine28.Page = Me.Page1
        Me.VerticalLine28.Parent = Me.Page1
        Me.VerticalLine29.Page = Me.Page1
        Me.VerticalLine29.Parent = Me.Page1
        AddHandler GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        AddHandler Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler MyBase.EndRender, New System.EventHandler(AddressOf Me.Lista_statWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text126_Sum, Me.Text179_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text167, Me.Text168, Me.Text45})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text5, Me.Text37, Me.Text58, Me.Text36, Me.Text159, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.StartPointPrimitive15, Me.EndPointPrimitive1, Me.EndPointPrimitive15, Me.StartPointPrimitive1})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Text88, Me.Text90})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text9, Me.Text19, Me.Text1, Me.Text8, Me.Text86, Me.Text6, Me.Text151, Me.Text158, Me.Text165, Me.HorizontalLine2, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive18, Me.EndPointPrimitive18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive29, Me.StartPointPrimitive30, Me.EndPointPrimitive30, Me.HorizontalLine1, Me.EndPointPrimitive29})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text89, Me.Text99, Me.Text126, Me.Text153})
        Me.ReportSummaryBand1.Components.Clear()
        Me.ReportSummaryBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text64, Me.Text65, Me.Text66, Me.Text67, Me.Text69, Me.Text179, Me.HorizontalLinePrimitive1})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.ReportSummaryBand1, Me.Rectangle1, Me.VerticalLine2, Me.VerticalLine13, Me.VerticalLine14, Me.VerticalLine1, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine28, Me.VerticalLine29})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.stat.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("FUNCTIE", "FUNCTIE", "FUNCTIE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("REST_PLATA", "REST_PLATA", "REST_PLATA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CARD", "CARD", "CARD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IDSUBUNIT", "IDSUBUNIT", "IDSUBUNIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_SUBUNIT", "DEN_SUBUNIT", "DEN_SUBUNIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CNP", "CNP", "CNP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES1", "ALES1", "ALES1", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA0", "LUNA0", "LUNA0", GetType(String))})
        Me.DataSources.Add(Me.stat)
    End Sub

    ''' <summary>
    ''' Component fields are created in InitializeComponent and InitializeComponent2, and the Parent
    ''' and Components assignments there decide which band each one prints in. The handlers above
    ''' reach Text44, Text86, Text126 and Text179 through these fields.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text167 As Stimulsoft.Report.Components.StiText
    Public Text168 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text159 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' Carries the grouping-key handler, two BeginRender handlers and one EndRender handler. Its
    ''' SortDirection is set to Descending in InitializeComponent.
    ''' </summary>
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Text88 As Stimulsoft.Report.Components.StiText
    Public Text90 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' DataSourceName "stat" ties this band to the source registered under that name by
    ''' statDataSource's constructor. Renaming only one side leaves the band without its source.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text86 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text151 As Stimulsoft.Report.Components.StiText
    Public Text158 As Stimulsoft.Report.Components.StiText
    Public Text165 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Holds the subtotal line: the "Total" label, the sub-unit caption, Text126 and the row count
    ''' from Text153.
    ''' </summary>
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Text89 As Stimulsoft.Report.Components.StiText
    Public Text99 As Stimulsoft.Report.Components.StiText
    Public Text126 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Running sum for the current sub-unit. It is reset in GroupHeader1__BeginRender and fed in
    ''' Data1__Rendering.
    ''' </summary>
    Public Text126_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text153 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Printed once after all groups. It holds the grand total, the overall row count and the four
    ''' signature lines.
    ''' </summary>
    Public ReportSummaryBand1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text179 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Running sum for the whole report. It is reset in Data1__BeginRender and fed in
    ''' Data1__Rendering.
    ''' </summary>
    Public Text179_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' Rectangle1 and the vertical lines belong to Page1 directly. The start and end point
    ''' primitives in PageHeader1 and Data1 name their Guid values through ReferenceToGuid, which
    ''' anchors each frame line to those bands.
    ''' </summary>
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLine2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine28 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    ''' <summary>
    ''' Assigned to MyBase.PrinterSettings in InitializeComponent2. No other printer setting is
    ''' changed in this class.
    ''' </summary>
    Public Lista_stat_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Created first in InitializeComponent and added to DataSources at the end of
    ''' InitializeComponent2, after its twelve columns are declared.
    ''' </summary>
    Public stat As statDataSource

    ''' <summary>
    ''' Typed access to the columns of the "stat" table. Each property converts the raw cell to the
    ''' declared column type through ChangeType.
    ''' </summary>
    Public Class statDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' "stat" is used as both the name and the alias of the source.
            MyBase.New("stat", "stat")
        End Sub

        ''' <summary>
        ''' Me("NUME") reads the named column of the current row. Each getter converts on every
        ''' access instead of caching, so its value always follows the row the band is currently on.
        ''' </summary>
        Public Overridable ReadOnly Property NUME() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NUME"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property MARCA() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("MARCA"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property FUNCTIE() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FUNCTIE"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Decimal value that feeds both the row amount and the two running sums.
        ''' </summary>
        Public Overridable ReadOnly Property REST_PLATA() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("REST_PLATA"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Only compared against zero, to decide whether the hatch mark appears in the signature
        ''' box.
        ''' </summary>
        Public Overridable ReadOnly Property CARD() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CARD"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property IDSUBUNIT() As String
            Get
                ' Read by the grouping key and by both group captions. Because the key is a
                ' String, the descending group order compares text, so "9" comes before "10".
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("IDSUBUNIT"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_SUBUNIT() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_SUBUNIT"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CNP() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CNP"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' ALES and ALES1 must both equal 1 for a row to print.
        ''' </summary>
        Public Overridable ReadOnly Property ALES() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ALES"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property ALES1() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ALES1"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property LUNA() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("LUNA"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property LUNA0() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("LUNA0"), GetType(String), True), String)
            End Get
        End Property
    End Class
End Class
