' Supplies the text and the conditional styling for a Stimulsoft timesheet report. Each *_GetValue
' handler writes the text of one component into e.Value. That text is either a fixed caption
' (title, column headings, the abbreviation legend, day numbers 1 to 28) or a class member
' formatted through ToString(sender, value, True). Two group handlers give the grouping keys
' vnz.ID_SUBUNIT and vnz.GRUPA. Each *_Conditions handler shades one day cell when its paired
' boolean is set, and the matching GetValue prints that cell's S value. The page counter hands its
' text to Text44_GetValue_End, because the page total is known only after rendering. The handlers
' keep no state of their own: they read class members and change only e.Value or the sender.
Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Runs InitializeComponent when the report object is created and does nothing else, so any
    ''' extra setup for a run has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Every handler here has the same contract: the report engine calls it with the component
    ''' being rendered as sender, and whatever is left in e.Value becomes that component's text.
    ''' Handlers that assign a literal, like this one, give identical text on every page and every
    ''' row.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "FOAIE COLECTIVA DE PREZENTA"
    End Sub
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Formats var_densoc through the report's ToString helper and passes sender as the
        ' component being filled. Every variable-based text in this class uses this same
        ' three-argument call shape.
        e.Value = ToString(sender, var_densoc, True)
    End Sub
    Public Sub Text34__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Month and year come from the separate members var_lunaRO and var_an, so they are set
        ' independently, and nothing in this class checks that they describe the same period.
        e.Value = ToString(sender, var_lunaRO, True)

    End Sub
    Public Sub Text69__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_an, True)
    End Sub
    Public Sub Text47__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' From here to Text83, plus Text132, Text32 and Text39, the texts form a legend. Each
        ' pairs an abbreviation used in the column headings with its description, for example CO
        ' here in Text76 and the CO heading in Text56. Renaming a code means updating both the
        ' legend and the heading.
        e.Value = "In - intreruperi"
    End Sub
    Public Sub Text70__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "S1 - ore suplimentare"
    End Sub
    Public Sub Text71__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "S2 - ore suplimentare"
    End Sub
    Public Sub Text72__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ON - ore de noapte"
    End Sub
    Public Sub Text73__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SA - ore sambata"
    End Sub
    Public Sub Text74__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "M - maternitate"
    End Sub
    Public Sub Text75__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DU - ore duminica"
    End Sub
    Public Sub Text76__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CO - concediu de odihna"
    End Sub
    Public Sub Text77__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BO - boala obisnuita"
    End Sub
    Public Sub Text78__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BP - boala profesionala"
    End Sub
    Public Sub Text79__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "AM - accidente de munca"
    End Sub
    Public Sub Text80__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CFP - concediu fara plata"
    End Sub
    Public Sub Text81__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nem - absente nemotivate"
    End Sub
    Public Sub Text82__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRM - program redus de maternitate"
    End Sub
    Public Sub Text83__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRB - program redus de boala"
    End Sub
    Public Sub Text132__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lp. - Liber platit"
    End Sub
    Public Sub Text134__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prepends the literal CIF: with no space, so a var_cf value that formats as ABC gives
        ' CIF:ABC.
        e.Value = "CIF:" + ToString(sender, var_cf, True)
    End Sub
    Public Sub Text135__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The address text is whatever the helper makes of wAdresa. No line breaking or trimming
        ' is done here, so the component's own layout decides how a long address wraps.
        e.Value = ToString(sender, wAdresa, True)
    End Sub
    Public Sub Text32__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CM - concediu medical"
    End Sub
    Public Sub Text39__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "St - Somaj tehnic"
    End Sub
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The #%# prefix marks the template for evaluation after rendering, and StoreToPrinted
        ' keeps it on the printed component. TotalPageCount is only final once every page exists,
        ' so evaluating the text now would print a wrong total.
        e.Value = "#%#pagina {PageNumber} din {TotalPageCount}"
        e.StoreToPrinted = True
    End Sub
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        ' Produces Text44's final text once the page counts are known; for page 3 of 7 it returns
        ' pagina 3 din 7. Its wording has to stay in step with the template in Text44__GetValue,
        ' because the two are written separately.
        Dim value As String = "pagina " + ToString(sender, PageNumber, True) + " din " + ToString(sender, TotalPageCount, True)
        Return value
    End Function
    Public Sub Text31__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The string ends with a CR LF pair, so the component gets an empty line below the text.
        e.Value = "(c) Northwind Apps  www.northwind.example" & ChrW(13) & ChrW(10)
    End Sub
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The column headings start here. Like the legend, they are fixed literals, so changing a
        ' heading never depends on report data.
        e.Value = "Nr.crt."
    End Sub
    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume si Prenume"
    End Sub
    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text10 and Text12 return the same caption, so a wording change has to be made in both.
        e.Value = "din care:"
    End Sub
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "din care:"
    End Sub
    Public Sub Text27__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ChrW(13) & ChrW(10) is a CR LF pair, so this heading prints on three lines: Total, ore
        ' and neluc. Text2 uses the same pattern with luc on the last line.
        e.Value = "Total" & ChrW(13) & ChrW(10) & "ore" & ChrW(13) & ChrW(10) & "neluc"
    End Sub
    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Functia"
    End Sub
    Public Sub Text56__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text56 to Text68 give the short codes for the absence columns, spelled as in the legend
        ' entries above, for example CO, BO and BP.
        e.Value = "CO"
    End Sub
    Public Sub Text57__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BO"
    End Sub
    Public Sub Text62__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "BP"
    End Sub
    Public Sub Text63__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "AM"
    End Sub
    Public Sub Text64__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "M"
    End Sub
    Public Sub Text65__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CFP"
    End Sub
    Public Sub Text66__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "N"
    End Sub
    Public Sub Text67__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRM"
    End Sub
    Public Sub Text68__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "PRB"
    End Sub
    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Total" & ChrW(13) & ChrW(10) & "ore" & ChrW(13) & ChrW(10) & "luc"
    End Sub
    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' S, then CR LF, then 1 stacks the two characters into a two-line heading. Text58 and
        ' Text60 do the same for S2 and SA, while ON and DU stay on one line.
        e.Value = "S" & ChrW(13) & ChrW(10) & "1"
    End Sub
    Public Sub Text58__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "S" & ChrW(13) & ChrW(10) & "2"
    End Sub
    Public Sub Text59__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ON"
    End Sub
    Public Sub Text60__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "S" & ChrW(13) & ChrW(10) & "A"
    End Sub
    Public Sub Text61__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DU"
    End Sub
    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "In"
    End Sub
    Public Sub Text45__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Lp."
    End Sub
    Public Sub Text38__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The day-number headings are declared in pairs whose values differ by 16: 1 with 17, 2
        ' with 18, on up to 12 with 28. From 13 on, the partner heading comes from wZ29, wZ30 and
        ' wZ31 instead of a literal, so those three headings can change from run to run while 1 to
        ' 28 never do.
        e.Value = "6"
    End Sub
    Public Sub Text40__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "22"
    End Sub
    Public Sub Text53__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "7"
    End Sub
    Public Sub Text85__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "23"
    End Sub
    Public Sub Text87__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "8"
    End Sub
    Public Sub Text89__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "24"
    End Sub
    Public Sub Text91__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "9"
    End Sub
    Public Sub Text93__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "25"
    End Sub
    Public Sub Text95__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "10"
    End Sub
    Public Sub Text97__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "26"
    End Sub
    Public Sub Text99__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "11"
    End Sub
    Public Sub Text101__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "27"
    End Sub
    Public Sub Text103__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "12"
    End Sub
    Public Sub Text105__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "28"
    End Sub
    Public Sub Text107__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "13"
    End Sub
    Public Sub Text109__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Unlike the headings for days 1 to 28, this one is formatted from wZ29 when the report
        ' runs, and whatever the helper returns is shown as it is.
        e.Value = ToString(sender, wZ29, True)
    End Sub
    Public Sub Text111__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "14"
    End Sub
    Public Sub Text113__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Second variable day heading, paired with the literal 14 in Text111 and formatted from
        ' wZ30.
        e.Value = ToString(sender, wZ30, True)
    End Sub
    Public Sub Text137__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "15"
    End Sub
    Public Sub Text140__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Third variable day heading, paired with the literal 15 in Text137 and formatted from
        ' wZ31.
        e.Value = ToString(sender, wZ31, True)
    End Sub
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "1"
    End Sub
    Public Sub Text51__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "17"
    End Sub
    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "2"
    End Sub
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "18"
    End Sub
    Public Sub Text18__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "3"
    End Sub
    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "19"
    End Sub
    Public Sub Text26__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "4"
    End Sub
    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "20"
    End Sub
    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "5"
    End Sub
    Public Sub Text36__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "21"
    End Sub
    Public Sub Text142__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text142 is the only day heading with no partner: 16 plus 16 is 32, which is past the
        ' last paired heading, wZ31.
        e.Value = "16"
    End Sub
    Public Sub Text86__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text86 and Text15 return the same caption, so a wording change has to be made in both.
        e.Value = "I-S / pauza"
    End Sub
    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "I-S / pauza"
    End Sub
    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The long caption uses slashes as separators and no line breaks, so how it wraps depends
        ' only on the component's size.
        e.Value = "Ore Zilnic / Ora inceput-Ora sfarsit/Pauza"
    End Sub
    Public Sub Text35__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Marca"
    End Sub
    Public Sub GroupHeader3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Returns the raw ID_SUBUNIT value as the grouping key for the outer group band. A new
        ' subunit section starts whenever the key changes from one row to the next, so rows have
        ' to arrive ordered by subunit, or the same subunit shows up in several sections.
        e.Value = vnz.ID_SUBUNIT
    End Sub
    Public Sub Text133__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SUBUNITATE : "
    End Sub
    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Joins ID_SUBUNIT and DENSUBUNIT with a spaced dash; an id of 12 and a name of Central
        ' give 12 - Central. The id here is formatted text, while GroupHeader3__GetValue groups on
        ' the raw value.
        e.Value = ToString(sender, vnz.ID_SUBUNIT, True) + " - " + ToString(sender, vnz.DENSUBUNIT, True)
    End Sub
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints the formatted GRUPA value next to the GRUPA caption from Text21, while
        ' GroupHeaderBand1__GetValue uses the raw value as its grouping key.
        e.Value = ToString(sender, vnz.GRUPA, True)
    End Sub
    ''' <summary>
    ''' The grouping value for the group band inside each subunit: a new group starts whenever
    ''' GRUPA differs from the previous row's value.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = vnz.GRUPA
    End Sub
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "GRUPA : "
    End Sub
    Private Sub Text170_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Restyles the day cell only when Sb31 is True: gray text on a light gray fill, Arial 6,
        ' no border, and the component forced enabled so it still renders. When Sb31 is False
        ' nothing is reset, so the cell keeps its designed look. The casts need sender to be a
        ' component with a text brush, a fill brush and a border, or they throw
        ' InvalidCastException.
        If Sb31 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            ' StiConditionPermissions.All lets the helper replace every font attribute, so both
            ' family and size become Arial 6 whatever font the design gave the cell.
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Setting Enabled to True inside the branch means a shaded day is drawn even if the
            ' component had been disabled. When the flag is False, Enabled is left as it was.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text170__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S31 in the cell whose style Text170_Conditions sets from Sb31. The value and the
        ' shading come from separate members, so both have to describe the same day.
        e.Value = ToString(sender, S31, True)
    End Sub
    Private Sub Text169_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Repeats the five styling steps of Text170_Conditions, driven by Sb30 for the cell that
        ' prints S30. Each Conditions handler has its own copy, so a change to the shading must be
        ' made in every one.
        If Sb30 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text169__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S30 in the cell that Text169_Conditions shades from Sb30.
        e.Value = ToString(sender, S30, True)
    End Sub
    Private Sub Text166_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb29 for the cell printed by Text166__GetValue.
        If Sb29 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text166__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S29 in the cell that Text166_Conditions shades from Sb29.
        e.Value = ToString(sender, S29, True)
    End Sub
    Private Sub Text158_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb28 for the cell printed by Text158__GetValue.
        If Sb28 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text158__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S28 in the cell that Text158_Conditions shades from Sb28.
        e.Value = ToString(sender, S28, True)
    End Sub
    Private Sub Text157_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb27 for the cell printed by Text157__GetValue.
        If Sb27 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text157__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S27 in the cell that Text157_Conditions shades from Sb27.
        e.Value = ToString(sender, S27, True)
    End Sub
    Private Sub Text154_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb26 for the cell printed by Text154__GetValue.
        If Sb26 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text154__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S26 in the cell that Text154_Conditions shades from Sb26.
        e.Value = ToString(sender, S26, True)
    End Sub
    Private Sub Text153_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb25 for the cell printed by Text153__GetValue.
        If Sb25 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text153__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S25 in the cell that Text153_Conditions shades from Sb25.
        e.Value = ToString(sender, S25, True)
    End Sub
    Private Sub Text150_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb24 for the cell printed by Text150__GetValue.
        If Sb24 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text150__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S24 in the cell that Text150_Conditions shades from Sb24.
        e.Value = ToString(sender, S24, True)
    End Sub
    Private Sub Text149_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb23 for the cell printed by Text149__GetValue.
        If Sb23 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text149__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S23 in the cell that Text149_Conditions shades from Sb23.
        e.Value = ToString(sender, S23, True)
    End Sub
    Private Sub Text146_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb22 for the cell printed by Text146__GetValue.
        If Sb22 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text146__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S22 in the cell that Text146_Conditions shades from Sb22.
        e.Value = ToString(sender, S22, True)
    End Sub
    Private Sub Text145_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb21 for the cell printed by Text145__GetValue.
        If Sb21 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text145__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S21 in the cell that Text145_Conditions shades from Sb21.
        e.Value = ToString(sender, S21, True)
    End Sub
    Private Sub Text42_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shading, driven by Sb19 for the cell printed by Text42__GetValue. Here too the
        ' pairing is by the digits in the names, so Sb19 must belong to the same day as S19.
        If Sb19 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub
    Public Sub Text42__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Prints S19 in the cell that Text42_Conditions shades from Sb19. As with the other day
        ' cells, the text is formatted through the report helper whether or not the cell is
        ' shaded.
        e.Value = ToString(sender, S19, True)
    End Sub
End Class
