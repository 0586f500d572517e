' Supplies the text and visibility rules for the components of the Stimulsoft report Lista_stat.
' It covers fixed column headings, headings taken from report variables, header lines, and one
' detail row per stat record, grouped by IDSUBUNIT. The engine calls each GetValue handler as it
' renders the matching component and prints whatever is placed in e.Value. Numeric cells send a
' stat field through CheckExcelValue and then through that component's TextFormat. Each Conditions
' handler disables its component when a controlling value is zero. Rows reach the detail band only
' through the Data1 filter, and group headers share the wGrpNr counter to decide on page breaks.
Option Strict Off
Option Explicit On

Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Column heading returned as a fixed literal every time the header renders, so the caption is
    ''' changed here and not in the data; the other literal headings below work the same way.
    ''' </summary>
    Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "O.Inv/Nm/Cf"
    End Sub

    Public Sub Text61__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "O.Susp|AltZ"
    End Sub

    Public Sub Text62__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sal.Realizat"
    End Sub

    ''' <summary>
    ''' The caption comes from var_denSP2 rather than a literal, so it shows whatever that variable
    ''' holds when the header renders; Text63, Text21, Text64, Text65, Text69, Text70 and Text75 do
    ''' the same with their own variables.
    ''' </summary>
    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_denSP2, True)
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_denSP3, True)
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_denO75, True)
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vDenO100, True)
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, pColVech, True)
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Ad.Brute"
    End Sub

    ''' <summary>
    ''' The trailing space is part of the returned text and is printed with it.
    ''' </summary>
    Public Sub Text29__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma CO "
    End Sub

    Public Sub Text67__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Alt.sume"
    End Sub

    Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BRUT"
    End Sub

    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, txtPens, True)
    End Sub

    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, txtSan, True)
    End Sub

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Deduceri"
    End Sub

    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Venit Imp."
    End Sub

    Public Sub Text73__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Impozit"
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Debit"
    End Sub

    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vDenRetP, True)
    End Sub

    Public Sub Text36__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura"
    End Sub

    Public Sub Text159__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CNP"
    End Sub

    ''' <summary>
    ''' When wShowLuna is 0 the month heading is restyled and then disabled, so it is not rendered.
    ''' Text165_Conditions tests the same flag for the month cell in each row, so the heading and
    ''' its cells appear or vanish together. Any change to the flag's meaning must be made in both
    ''' handlers.
    ''' </summary>
    Private Sub Text166_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        If wShowLuna = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text166__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Luna"
    End Sub

    Public Sub Text170__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Alt.Sm.Imp."
    End Sub

    Public Sub Text181__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ONorma"
    End Sub

    Public Sub Text184__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "InHr."
    End Sub

    Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma CM"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sm.neimp."
    End Sub

    ''' <summary>
    ''' The #%# prefix together with StoreToPrinted makes Stimulsoft keep this box and fill it later
    ''' from Text44_GetValue_End. This is needed because TotalPageCount is not final while early
    ''' pages are still being built.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    ''' <summary>
    ''' Runs once rendering has finished, when PageNumber is the page holding this box and
    ''' TotalPageCount is known. On page 3 of 7 it yields pagina 3/7.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As StiComponent) As String
        Text44_GetValue_End = "pagina " & ToString(sender, PageNumber, True) & "/" & ToString(sender, TotalPageCount, True)
    End Function

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSftExp, True)
    End Sub

    ''' <summary>
    ''' Joins varLA and var_densoc with one space, then adds a fixed run of spaces before the
    ''' fiscal-code label. For example, X, Y and 123 give X Y      cod fiscal : 123.
    ''' </summary>
    Public Sub Text167__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, varLA, True) & " " & ToString(sender, var_densoc, True) & "      cod fiscal : " & ToString(sender, var_cf, True)

    End Sub

    ''' <summary>
    ''' Group condition: a new group, and so a GroupHeader1_BeginRender call, starts whenever
    ''' stat.IDSUBUNIT differs from the previous row's value. Rows with the same IDSUBUNIT that are
    ''' not adjacent therefore form separate groups.
    ''' </summary>
    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)

        e.Value = stat.IDSUBUNIT

    End Sub

    ''' <summary>
    ''' The leading space is part of the printed caption and comes before the value of vTxtSubgr.
    ''' </summary>
    Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = " " & ToString(sender, vTxtSubgr, True)

    End Sub

    Public Sub Text90__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stat.DEN_SUBUNIT, True)

    End Sub

    ''' <summary>
    ''' wGrpNr keeps its value between calls and counts group headers. The first group on page 1
    ''' moves it from 0 to 1. If it is still 0 when a header starts on page 2 or later, it is first
    ''' set to 1 and then becomes 2. After the increment it is above zero whenever it started at
    ''' zero or more, so the page break depends in practice on var_NewPageGrp.
    ''' </summary>
    Public Sub GroupHeader1_BeginRender(ByVal sender As Object, ByVal e As EventArgs)
        If PageNumber > 1 And wGrpNr = 0 Then wGrpNr = 1
        wGrpNr = wGrpNr + 1
        If var_NewPageGrp And wGrpNr > 0 Then
            Engine.NewPage()
        End If
    End Sub

    ''' <summary>
    ''' Only rows whose ALES and ALES1 both equal 1 reach the detail band, so a row with ALES 1 and
    ''' ALES1 0 is skipped. VB's And evaluates both comparisons before combining them.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (stat.ALES = 1) And (stat.ALES1 = 1)
    End Sub

    ''' <summary>
    ''' Numeric cells pass their stat field through CheckExcelValue and then through the component's
    ''' own TextFormat. Number formatting is therefore set on each component, not in these handlers,
    ''' and the handlers below for other stat fields follow this pattern.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text2.TextFormat.Format(CheckExcelValue(sender, stat.SAL_INC))
    End Sub

    ''' <summary>
    ''' Line is the engine's running line counter for the data band, so each printed row gets its
    ''' number followed by a period, such as 5.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' Text fields such as NUME, MARCA, FUNCTIE and CNP go through ToString only, without
    ''' CheckExcelValue or the component's TextFormat.
    ''' </summary>
    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stat.NUME, True)

    End Sub

    Public Sub Text24__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text24.TextFormat.Format(CheckExcelValue(sender, stat.Z_CO))
    End Sub

    Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, stat.S_SPOR_1))
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stat.MARCA, True)

    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stat.FUNCTIE, True)

    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text10.TextFormat.Format(CheckExcelValue(sender, stat.ZILE_LUCRATE))
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text11.TextFormat.Format(CheckExcelValue(sender, stat.ORE_LUCRATE))
    End Sub

    ''' <summary>
    ''' The two day fields are added before formatting, so one cell shows their total; 3 and 2 print
    ''' as 5 in that cell's format.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, stat.Z_CM_U + stat.Z_CM_A))
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, stat.SUM_REALIZ))
    End Sub

    Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text76.TextFormat.Format(CheckExcelValue(sender, stat.S_SPOR_2))
    End Sub

    Public Sub Text77__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text77.TextFormat.Format(CheckExcelValue(sender, stat.S_SPOR_3))
    End Sub

    Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text78.TextFormat.Format(CheckExcelValue(sender, stat.S_SPOR_4))
    End Sub

    Public Sub Text79__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text79.TextFormat.Format(CheckExcelValue(sender, stat.ORESUP_75))
    End Sub

    Public Sub Text80__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text80.TextFormat.Format(CheckExcelValue(sender, stat.S_ORESUP_75))
    End Sub

    Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text81.TextFormat.Format(CheckExcelValue(sender, stat.ORESUP_100))
    End Sub

    Public Sub Text82__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text82.TextFormat.Format(CheckExcelValue(sender, stat.S_ORESUP_100))
    End Sub

    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text12.TextFormat.Format(CheckExcelValue(sender, stat.ORESUP_ALT))
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, stat.S_ORESUP_ALT))
    End Sub

    ''' <summary>
    ''' When P_VECHIME is 0 the cell is restyled red, on a transparent background, in Arial 8 with
    ''' no border sides, and then disabled. As a result, no zero percentage is printed for that row.
    ''' Text174_Conditions and Text175_Conditions apply the same rule to P_SPOR_1 and P_SPOR_2.
    ''' </summary>
    Private Sub Text16_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        If (stat.P_VECHIME = 0) Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text16.TextFormat.Format(CheckExcelValue(sender, stat.P_VECHIME))
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, stat.SUMA_VECHIME))
    End Sub

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text31.TextFormat.Format(CheckExcelValue(sender, stat.S_ADAOS_BR))
    End Sub

    ''' <summary>
    ''' Adds the two amounts before formatting so a single cell carries their total, in the same way
    ''' as the day total in Text14.
    ''' </summary>
    Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text39.TextFormat.Format(CheckExcelValue(sender, stat.S_CM_U + stat.S_CM_A))
    End Sub

    Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text41.TextFormat.Format(CheckExcelValue(sender, stat.BRUT_CO))
    End Sub

    Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text42.TextFormat.Format(CheckExcelValue(sender, stat.PRIMA))
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text48.TextFormat.Format(CheckExcelValue(sender, stat.SUMA_ACORD))
    End Sub

    Public Sub Text49__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text49.TextFormat.Format(CheckExcelValue(sender, stat.BRUT))
    End Sub

    ''' <summary>
    ''' Two contributions share one column; 120.50 and 30.25 print as 150.75 in the cell's format.
    ''' </summary>
    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text50.TextFormat.Format(CheckExcelValue(sender, stat.SOMAJ + stat.CCANG))
    End Sub

    Public Sub Text51__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text51.TextFormat.Format(CheckExcelValue(sender, stat.PENSIE))
    End Sub

    Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text52.TextFormat.Format(CheckExcelValue(sender, stat.SANATATE))
    End Sub

    Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text53.TextFormat.Format(CheckExcelValue(sender, stat.VENIT_NET))
    End Sub

    Public Sub Text54__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text54.TextFormat.Format(CheckExcelValue(sender, stat.DEDUCERI))
    End Sub

    Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text55.TextFormat.Format(CheckExcelValue(sender, stat.ALTE_SUME_IMPOZ))
    End Sub

    Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text56.TextFormat.Format(CheckExcelValue(sender, stat.VENIT_IMPOZABIL))
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text57.TextFormat.Format(CheckExcelValue(sender, stat.IMPOZIT))
    End Sub

    Public Sub Text83__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text83.TextFormat.Format(CheckExcelValue(sender, stat.AVANS))
    End Sub

    Public Sub Text84__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text84.TextFormat.Format(CheckExcelValue(sender, stat.DEBIT))
    End Sub

    Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text85.TextFormat.Format(CheckExcelValue(sender, stat.ALTE_RETINERI))
    End Sub

    Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text86.TextFormat.Format(CheckExcelValue(sender, stat.REST_PLATA))
    End Sub

    Public Sub Text87__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text87.TextFormat.Format(CheckExcelValue(sender, stat.CARD))
    End Sub

    ''' <summary>
    ''' Uses the same Line counter as Text9, so both components show the same number for a given
    ''' row.
    ''' </summary>
    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' The slash string is printed only when CARD is positive and REST_PLATA is exactly zero. CARD
    ''' 1500 with REST_PLATA 0 gives the slashes, while REST_PLATA 10 or CARD 0 gives an empty
    ''' string. IIF evaluates both branches, and both are literals here.
    ''' </summary>
    Public Sub Text151__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, IIF(stat.CARD > 0 And stat.REST_PLATA = 0, "///////////////", ""), True)
    End Sub

    Public Sub Text158__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        e.Value = ToString(sender, stat.CNP, True)

    End Sub

    ''' <summary>
    ''' A literal slash goes through the same CheckExcelValue and TextFormat path as the numeric
    ''' cells, so this cell's format settings also apply to it; Text164 does the same.
    ''' </summary>
    Public Sub Text161__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text161.TextFormat.Format(CheckExcelValue(sender, "/"))
    End Sub

    Public Sub Text162__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text162.TextFormat.Format(CheckExcelValue(sender, stat.ORE_INVOIRI))
    End Sub

    Public Sub Text163__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text163.TextFormat.Format(CheckExcelValue(sender, stat.ORE_NEMOTIV))
    End Sub

    Public Sub Text164__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text164.TextFormat.Format(CheckExcelValue(sender, "/"))
    End Sub

    ''' <summary>
    ''' This is the row-level partner of Text166_Conditions, with the same wShowLuna test and the
    ''' same restyling. Keeping the two identical keeps the month column and its heading in step.
    ''' </summary>
    Private Sub Text165_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        If wShowLuna = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Black)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' LUNA0 is printed only while wShowLuna is nonzero, because Text165_Conditions disables this
    ''' cell otherwise.
    ''' </summary>
    Public Sub Text165__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.LUNA0, True)
    End Sub

    ''' <summary>
    ''' Sums two hour fields into one cell, so 8 and 16 show as 24 in the cell's format.
    ''' </summary>
    Public Sub Text169__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text169.TextFormat.Format(CheckExcelValue(sender, stat.ORE_CFP + stat.ORE_SUSPEND))
    End Sub

    ''' <summary>
    ''' A zero P_SPOR_1 restyles this cell and then disables it, so that row prints no percentage.
    ''' </summary>
    Private Sub Text174_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        If stat.P_SPOR_1 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Appends a percent sign to the raw value, so 15 prints as 15%. This value skips
    ''' CheckExcelValue and TextFormat, unlike the numeric cells. A zero is not shown as 0% because
    ''' Text174_Conditions disables the box when P_SPOR_1 is 0.
    ''' </summary>
    Public Sub Text174__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, stat.P_SPOR_1, True) & "%"
    End Sub

    ''' <summary>
    ''' Uses the same zero test and restyling as Text174_Conditions, applied here to P_SPOR_2.
    ''' </summary>
    Private Sub Text175_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        If stat.P_SPOR_2 = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8), StiConditionPermissions.All)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

End Class
