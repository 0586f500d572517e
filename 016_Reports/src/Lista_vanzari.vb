''' <summary>
''' Recipe list report. A title band carries the company name and tax code, one group per finished
''' product shows its unit and measure, and one data row per component item shows its quantity.
''' </summary>
Public Class Lista_vanzari
    Inherits Stimulsoft.Report.StiReport


    ''' <summary>
    ''' These fields mirror the dictionary variables of the same names and are set by the caller
    ''' before rendering. var_densoc and var_cf feed the title band.
    ''' </summary>
    Public var_lunaRO As String
    Public var_an As String
    ''' <summary>
    ''' Text47 appends this value to the "Cod fiscal : " label, so an empty value leaves only the
    ''' label on the page.
    ''' </summary>
    Public var_cf As String
    ''' <summary>
    ''' Text46 prints this value as it stands, and InitializeComponent sets it to an empty string,
    ''' so the caller must assign it after the constructor runs and before rendering or the company
    ''' line prints blank.
    ''' </summary>
    Public var_densoc As String

#Region " StiReport Designer generated code - do not modify"
#Region " Component Designer generated code "
    
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitle1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text45 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Starts a new group whenever the key from GroupHeader3__GetValue changes between consecutive
    ''' Data1 rows, and GroupFooter1 closes each group with a top border line.
    ''' </summary>
    Public GroupHeader3 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' The only band bound to tbl1; it walks the rows in source order, and Data1__GetFilter decides
    ''' row by row which ones print.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Lista_retete_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

#End Region 'Component Designer generated code

    ''' <summary>
    ''' InitializeComponent builds the whole layout and wires every handler in this class.
    ''' </summary>
    Public Sub New()
        ' The base constructor must run first, because InitializeComponent fills the Dictionary,
        ' Pages and DataSources collections that the base report holds.
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region 'StiReport Designer generated code

#Region " StiReport Script"


    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "LISTA RETETE"
    End Sub

    Public Sub Text46__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' For example, var_cf set to "123" prints "Cod fiscal : 123".
        e.Value = "Cod fiscal : " & Me.ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "d" pattern prints the date in the current culture's short form, so the layout
        ' depends on the machine's regional settings.
        e.Value = Me.ToString(sender, Me.Today.ToString("d"), True) & "    " & Me.ToString(sender, Me.Time.ToString("hh:mmm:ss tt"), True)
    End Sub

    Public Sub Text44__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The "#%#" prefix and StoreToPrinted keep this text as a placeholder, because the total
        ' page count is not known until every page has been rendered.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Called only after rendering, when TotalPageCount is final. For example, page 3 of 7 prints
    ''' "pagina 3/7".
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return "pagina " & Me.ToString(sender, Me.PageNumber, True) & "/" & Me.ToString(sender, Me.TotalPageCount, True)
    End Function

    Public Sub Text31__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The trailing carriage return and line feed leave the footer text ending in a line break.
        e.Value = "(c) Contoso Systems  www.contoso.example" + ChrW(13) + ChrW(10)
    End Sub

    Public Sub Text45__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text45 is placed directly on Page1 and not inside a band, unlike the other footer and
        ' title texts.
        e.Value = "(c) Contoso Systems S.R.L. " + ChrW(13) + ChrW(10)
    End Sub

    ''' <summary>
    ''' The group key is the product name followed by its ID, so two products that share a name but
    ''' have different IDs start separate groups. For example, "Paine" with ID 12 gives "Paine12".
    ''' Data1 has no sort, so each product's rows must arrive next to each other or its group
    ''' repeats.
    ''' </summary>
    Public Sub GroupHeader3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Both values come from tbl1's current row, so the key changes as Data1 moves to rows of a
        ' different product.
        e.Value = Me.tbl1.DEN_PROD_FIN + Me.tbl1.ID_PROD_F.ToString
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Produs  : "
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Read from the row that is current when the group header prints, which is the group's
        ' first row.
        e.Value = Me.ToString(sender, Me.tbl1.DEN_PROD_FIN, True)
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' ID_PROD_F is a Long shown with a zero-decimal number format, so it prints without a
        ' fraction.
        e.Value = Me.Text22.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbl1.ID_PROD_F))
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sits at 4.72 in, over Text19 at 4.66 in the data band, so the two must move together to
        ' keep the unit column aligned.
        e.Value = "UM"
    End Sub

    Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sits at 5.32 in, over Text2 at 5.27 in the data band, which prints each component's
        ' quantity.
        e.Value = "Cantitate"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Placed at 7.09 in, right of Text10's label at 6.01 in and Text9's measure at 6.42 in, so
        ' the header reads the label, then the measure, then the unit.
        e.Value = Me.Text4.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbl1.UM_PROD_FIN))
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text9's format gives UNITATE three decimal places, unlike the whole-number formats used
        ' for the IDs.
        e.Value = Me.Text9.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbl1.UNITATE))
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Masura:"
    End Sub

    ''' <summary>
    ''' Only rows with ALES = 1 are printed. Any other value, including 0, drops the component row.
    ''' </summary>
    Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        e.Value = (Me.tbl1.ALES = 1)
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text2's format gives three decimals with "." as the separator, so a quantity of 1.5
        ' prints "1.500".
        e.Value = Me.Text2.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbl1.CANTITATE))
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Line is the engine's running row number with a dot added, so the third row prints "3.".
        e.Value = Me.ToString(sender, Me.Line, True) & "."
    End Sub

    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Printed through ToString and not through a text format, unlike the ID and quantity
        ' columns in the same band.
        e.Value = Me.ToString(sender, Me.tbl1.UM_PROD_COMP, True)
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text1.TextFormat.Format(Me.CheckExcelValue(sender, tbl1.DEN_PROD_COMP))
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Printed at 0.49 in, between the row number at 0.1 in and the component name at 0.92 in,
        ' so each row reads number, component ID, name, unit, quantity.
        e.Value = Me.Text3.TextFormat.Format(Me.CheckExcelValue(sender, Me.tbl1.ID_PROD_C))
    End Sub

    ''' <summary>
    ''' Runs once rendering ends and swaps the footer text over to Text44_GetValue_End, which fills
    ''' in the real page numbers.
    ''' </summary>
    Public Sub Lista_reteteWordsToEnd__EndRender(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SetText installs a delegate as Text44's text source, so later text requests for it go to
        ' Text44_GetValue_End in place of the "#%#" placeholder; InitializeComponent attaches this
        ' handler to EndRender.
        Me.Text44.SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Me.Text44_GetValue_End))
    End Sub

#End Region 'StiReport Script

    ''' <summary>
    ''' Typed view of the "tbl1" source. Each property reads its column by name from the current
    ''' row, so the names must match the columns registered in InitializeComponent.
    ''' </summary>
    Public Class tbl1DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Both the name and the alias are "tbl1", which must match Data1.DataSourceName for
            ' the band to find this source.
            MyBase.New("tbl1", "tbl1")
        End Sub


        Public Overridable ReadOnly Property DEN_PROD_FIN() As String
            Get
                ' Me("DEN_PROD_FIN") looks up the column by name in the current row, so a
                ' misspelled name here is only found at run time and not by the compiler.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_PROD_FIN"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD_F() As Long
            Get
                ' Converted to Long to match the column type registered for ID_PROD_F;
                ' GroupHeader3 and Text22 both read this value.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD_F"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property UM_PROD_FIN() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("UM_PROD_FIN"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD_C() As Long
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD_C"), GetType(Long), True), Long)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_PROD_COMP() As String
            Get
                ' Text1 reads this name and passes it through its own format before printing.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_PROD_COMP"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                ' Kept as Decimal so that Text2's three-decimal format can print fractional
                ' quantities, such as 0.25 printing as "0.250".
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property UM_PROD_COMP() As String
            Get
                ' Text19 prints this unit next to each component's quantity.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("UM_PROD_COMP"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_PROD_FIN() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_PROD_FIN"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Compared with 1 by the Data1 filter.
        ''' </summary>
        Public Overridable ReadOnly Property ALES() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ALES"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property UNITATE() As Decimal
            Get
                ' Decimal, so Text9's three-decimal format can show a fractional measure, such as
                ' 2 printing as "2.000".
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("UNITATE"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' InitializeComponent creates this first, registers its columns near the end and only then
    ''' adds it to DataSources; every handler reads the current row through it.
    ''' </summary>
    Public tbl1 As tbl1DataSource

    Private Sub InitializeComponent()
        Me.tbl1 = New tbl1DataSource
        
        
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(String), "", True, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_lunaRO", "var_lunaRO", "", GetType(String), "''", False, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(String), "", False, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(String), "", False, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(String), "", False, false, false))
        Me.NeedsCompiling = False
        Me.var_lunaRO = "''"
        Me.var_an = ""
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista retete"
        Me.ReportChanged = New Date(2019, 8, 30, 17, 1, 17, 611)
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\lretet.mrt"
        Me.ReportGuid = "1bbb3acac0ce430b8741fca7f877128d"
        Me.ReportName = "Lista retete"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB

        Me.Page1 = New Stimulsoft.Report.Components.StiPage
        Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 0.15, 8.07, 0.78)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.01, 0.37, 1.57, 0.2)
        Me.Text7.Name = "Text7"

        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)


        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.18, 3.77, 0.21)
        Me.Text46.Name = "Text46"

        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)


        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.39, 2.63, 0.2)
        Me.Text47.Name = "Text47"

        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)


        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.0!, 0.56, 1.96, 0.2)
        Me.Text5.Guid = "a88ecdfddd734555acf9c67f455eb71b"
        Me.Text5.Name = "Text5"

        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)


        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 11.25, 8.07, 0.34)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.07, 2.05, 0.2)
        Me.Text44.Name = "Text44"

        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)


        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.46, 0.08, 1.99, 0.15)
        Me.Text31.Guid = "a0aea109241c4c4493ca12bd7cf94a18"
        Me.Text31.Name = "Text31"

        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)


        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 1.23, 8.07, 0.12)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.0!, 14.83, 1.35, 0.15)
        Me.Text45.Name = "Text45"

        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)


        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Guid = Nothing
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader3 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeader3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 1.65, 8.07, 0.38)

        AddHandler Me.GroupHeader3.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader3__GetValue)

        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.06, 0.64, 0.2)
        Me.Text21.Name = "Text21"

        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)


        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Guid = Nothing
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.28, 0.06, 3.44, 0.2)
        Me.Text6.Guid = "3edb5e10729a4ea5b2b4e0ce630b7277"
        Me.Text6.Name = "Text6"

        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)


        Me.Text6.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.66, 0.06, 0.59, 0.2)
        Me.Text22.Name = "Text22"

        AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)


        Me.Text22.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Guid = Nothing
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, "", 0, "", 0, false, false, " ")
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.72, 0.06, 0.24, 0.2)
        Me.Text28.Guid = "3d41f992f0e146f9a420eeedae02eddb"
        Me.Text28.Name = "Text28"

        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)


        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.32, 0.06, 0.56, 0.2)
        Me.Text30.Guid = "586337ab18da4f40bc75d1e97bac8485"
        Me.Text30.Name = "Text30"

        AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)


        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.09, 0.06, 0.65, 0.16)
        Me.Text4.Guid = "8904c06dc48f4f409fb16ebb71dec62b"
        Me.Text4.Name = "Text4"

        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)


        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, "", 0, "", 0, false, false, " ")
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.42, 0.06, 0.65, 0.16)
        Me.Text9.Guid = "eec27435478e437892ee727027136615"
        Me.Text9.Name = "Text9"

        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)


        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, "", 3, "", 0, true, false, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.01, 0.06, 0.41, 0.2)
        Me.Text10.Guid = "18336f3e3d4b46c9850a16e6c118eadf"
        Me.Text10.Name = "Text10"

        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)


        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupHeader3.Guid = Nothing
        Me.GroupHeader3.Interaction = Nothing
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 2.33, 8.07, 0.2)
        Me.Data1.DataSourceName = "tbl1"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.27, 0.0!, 0.6, 0.2)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text2.Name = "Text2"

        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)


        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, true, false, " ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.0!, 0.3, 0.2)
        Me.Text8.Name = "Text8"

        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)


        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.66, 0.0!, 0.3, 0.2)
        Me.Text19.Name = "Text19"

        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)


        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text19.Guid = Nothing
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.92, 0.0!, 3.18, 0.2)
        Me.Text1.Guid = "581fd4ec640e4cd6a05a674c0a4f9ce2"
        Me.Text1.Name = "Text1"

        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)


        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text3 = New Stimulsoft.Report.Components.StiText
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.49, 0.0!, 0.42, 0.2)
        Me.Text3.Guid = "074c64c3aeb048c2bace5a2db9064a82"
        Me.Text3.Name = "Text3"

        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)


        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, "", 0, "", 3, false, false, " ")
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 2.83, 8.07, 0.32)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.1, 0.0!, 0.1)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Lista_retete_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.PrinterSettings = Me.Lista_retete_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Page1
        Me.GroupHeader3.Page = Me.Page1
        Me.GroupHeader3.Parent = Me.Page1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupHeader3
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader3
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupHeader3
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.GroupHeader3
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.GroupHeader3
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeader3
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.GroupHeader3
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader3
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1

        AddHandler Me.EndRender, New EventHandler(AddressOf Me.Lista_reteteWordsToEnd__EndRender)

        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47, Me.Text5})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text31})
        Me.GroupHeader3.Components.Clear()
        Me.GroupHeader3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text6, Me.Text22, Me.Text28, Me.Text30, Me.Text4, Me.Text9, Me.Text10})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text19, Me.Text1, Me.Text3})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text45, Me.GroupHeader3, Me.Data1, Me.GroupFooter1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.tbl1.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_PROD_FIN", "DEN_PROD_FIN", "DEN_PROD_FIN", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD_F", "ID_PROD_F", "ID_PROD_F", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM_PROD_FIN", "UM_PROD_FIN", "UM_PROD_FIN", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD_C", "ID_PROD_C", "ID_PROD_C", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_PROD_COMP", "DEN_PROD_COMP", "DEN_PROD_COMP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM_PROD_COMP", "UM_PROD_COMP", "UM_PROD_COMP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_PROD_FIN", "PRET_PROD_FIN", "PRET_PROD_FIN", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("UNITATE", "UNITATE", "UNITATE", GetType(Decimal))})
        Me.DataSources.Add(Me.tbl1)
    End Sub

End Class
