Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing

''' <summary>
''' A Stimulsoft report that prints one receipt per row of wtbl. Each row fills Panel1 with the
''' receipt and Panel2 with a dashed cut line beneath it.
''' </summary>
Public Class Chitanta
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' The public fields are report variables. The caller sets them before rendering, and each is
    ''' also registered under the same name in the report dictionary. Strings default to "", numbers
    ''' to 0 and images to Nothing.
    ''' </summary>
    Public var_densoc As String

    ''' <summary>
    ''' Printed by Text65 to the right of the fixed "C.I.F.:" label in Text66, passed through the
    ''' report's ToString helper like the other string variables.
    ''' </summary>
    Public var_cf As String

    Public w_dataOra As String

    ''' <summary>
    ''' Printed by Text64 beside the "Nr.Reg.Com.:" label in Text63, one line below the company
    ''' name.
    ''' </summary>
    Public var_NrReg As String

    ''' <summary>
    ''' Shown by Text130 after the "SEDIUL:" label; wSediu goes on the line just under it, in the
    ''' smaller 6.75pt font of Text131.
    ''' </summary>
    Public wLoc As String

    Public wSediu As String

    ''' <summary>
    ''' Shown by Text134 after the "JUDETUL:" label, on the same row as Text133.
    ''' </summary>
    Public wJud As String

    ''' <summary>
    ''' The only numeric variable printed. It passes through CheckExcelValue and then Text69's
    ''' number format.
    ''' </summary>
    Public wCapSoc As Decimal

    Public wSerieFCcl As String

    ''' <summary>
    ''' The amount in words, printed as given; this code does no conversion from SUMA.
    ''' </summary>
    Public wTotSumaW As String

    ''' <summary>
    ''' The stamp image, returned as is by Image3__GetImageData.
    ''' </summary>
    Public wImgStampila As System.Drawing.Image

    ''' <summary>
    ''' The logo image, returned as is by Image2__GetImageData.
    ''' </summary>
    Public wLogoImg As System.Drawing.Image

    ''' <summary>
    ''' Printed by Text143 to the right of the "Adresa " label, above the dotted line
    ''' HorizontalLinePrimitive7.
    ''' </summary>
    Public wAdresaClient As String

    ''' <summary>
    ''' Printed by Text70 right after the "Am primit de la " label. wDela2 fills the next line down
    ''' through Text2.
    ''' </summary>
    Public wDela1 As String

    ''' <summary>
    ''' Receipts per page. Only Panel2_Conditions reads it, to decide which receipts get no cut
    ''' line. It defaults to 3 both here and in the dictionary variable.
    ''' </summary>
    Public varNrChitPG As Integer

    ''' <summary>
    ''' Printed by Text72 after "Reprezentand ". Text72 is the only text box here whose text options
    ''' turn wrapping on, and at 0.33 in it is taller than the other text boxes, so longer text can
    ''' flow down.
    ''' </summary>
    Public wVarInfFact As String

    ''' <summary>
    ''' Printed by Text28 along the bottom edge of the receipt, in gray 8pt italic.
    ''' </summary>
    Public varExpSoftSubsol As String

    ''' <summary>
    ''' Printed by Text2 at y 1.12, just below wDela1, between the dotted lines
    ''' HorizontalLinePrimitive3 and HorizontalLine12.
    ''' </summary>
    Public wDela2 As String

    ''' <summary>
    ''' A4 portrait page of 8.27 by 11.69 in, with 0.39 in margins set in InitializeComponent2.
    ''' </summary>
    Public Page1 As StiPage

    ''' <summary>
    ''' Has no child components. It only breaks the data into groups by the value its GetValue
    ''' handler returns.
    ''' </summary>
    Public GroupHeaderBand1 As StiGroupHeaderBand

    ''' <summary>
    ''' Repeats once per wtbl row and is sorted ascending by "POZ". Its height of 2.66 in holds
    ''' Panel1 at the top and Panel2 below it.
    ''' </summary>
    Public Data1 As StiDataBand

    ''' <summary>
    ''' The receipt body, 7.44 by 2 in. It holds every text, image and line of one receipt.
    ''' </summary>
    Public Panel1 As StiPanel

    Public Image2 As StiImage

    Public Text119 As StiText

    Public Text120 As StiText

    Public Text129 As StiText

    Public Text130 As StiText

    Public Text131 As StiText

    Public Text133 As StiText

    Public Text134 As StiText

    Public Text143 As StiText

    Public Text147 As StiText

    Public Text109 As StiText

    Public Text110 As StiText

    Public Text111 As StiText

    Public Text112 As StiText

    Public Text114 As StiText

    Public Text117 As StiText

    Public Text122 As StiText

    Public Text74 As StiText

    Public Text59 As StiText

    Public Text63 As StiText

    Public Text64 As StiText

    Public Text65 As StiText

    Public Text66 As StiText

    Public Text68 As StiText

    Public Text69 As StiText

    Public Text70 As StiText

    Public Text72 As StiText

    Public Text75 As StiText

    Public Text48 As StiText

    Public Text50 As StiText

    Public Text57 As StiText

    Public Text58 As StiText

    Public Text71 As StiText

    Public Text76 As StiText

    Public Text108 As StiText

    Public Text113 As StiText

    Public Text1 As StiText

    Public Text28 As StiText

    Public Image3 As StiImage

    Public Text2 As StiText

    Public HorizontalLine25 As StiHorizontalLinePrimitive

    Public HorizontalLine28 As StiHorizontalLinePrimitive

    Public HorizontalLine32 As StiHorizontalLinePrimitive

    Public HorizontalLine12 As StiHorizontalLinePrimitive

    Public HorizontalLine14 As StiHorizontalLinePrimitive

    Public HorizontalLine16 As StiHorizontalLinePrimitive

    Public HorizontalLine19 As StiHorizontalLinePrimitive

    Public HorizontalLine21 As StiHorizontalLinePrimitive

    Public HorizontalLinePrimitive7 As StiHorizontalLinePrimitive

    Public HorizontalLinePrimitive2 As StiHorizontalLinePrimitive

    Public HorizontalLine13 As StiHorizontalLinePrimitive

    Public HorizontalLine24 As StiHorizontalLinePrimitive

    ''' <summary>
    ''' The Guid in its ReferenceToGuid matches VerticalLine7, so this point and EndPointPrimitive35
    ''' tie that page-level line to x 0.04 in the panel, from y 0.08 to 1.96.
    ''' </summary>
    Public StartPointPrimitive42 As StiStartPointPrimitive

    Public EndPointPrimitive35 As StiEndPointPrimitive

    Public HorizontalLine20 As StiHorizontalLinePrimitive

    Public HorizontalLinePrimitive3 As StiHorizontalLinePrimitive

    ''' <summary>
    ''' Together with EndPointPrimitive40, it ties VerticalLine10 to the panel's right edge at x
    ''' 7.44 through the shared Guid.
    ''' </summary>
    Public StartPointPrimitive46 As StiStartPointPrimitive

    Public EndPointPrimitive40 As StiEndPointPrimitive

    ''' <summary>
    ''' Starts at y 2.44 in the data band, below where Panel1 ends at 2.05. It holds only the dashed
    ''' line HorizontalLinePrimitive1.
    ''' </summary>
    Public Panel2 As StiPanel

    Public HorizontalLinePrimitive1 As StiHorizontalLinePrimitive

    ''' <summary>
    ''' Its Guid is the value the point primitives in Panel1 reference. Changing one side without
    ''' the other breaks the link between this line and its end points.
    ''' </summary>
    Public VerticalLine7 As StiVerticalLinePrimitive

    Public VerticalLine10 As StiVerticalLinePrimitive

    ''' <summary>
    ''' Drawn behind the content at 99.75pt. No text or image is given to it here.
    ''' </summary>
    Public Page1_Watermark As StiWatermark

    Public Chitanta_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

    ''' <summary>
    ''' The receipt rows. Their columns are registered in InitializeComponent2 and read through the
    ''' typed properties of wtblDataSource.
    ''' </summary>
    Public wtbl As Chitanta.wtblDataSource

    ''' <summary>
    ''' Builds the whole component tree, variables and data source. Nothing can render before this
    ''' runs.
    ''' </summary>
    Public Sub New()
        ' InitializeComponent registers the variables and creates components. It then calls
        ' InitializeComponent2, which wires parents, children and data columns, so the tree is
        ' complete before the constructor returns.
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' The group header takes its value from EXEMPLAR, so a new group starts whenever that column
    ''' changes from one row to the next. Rows with the same EXEMPLAR must be adjacent to stay in
    ''' one group.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' Read per row from wtbl's current position. For example, EXEMPLAR values 1,1,2,1 in that
        ' order give three groups, not two.
        e.Value = Me.wtbl.EXEMPLAR
    End Sub

    Public Sub Image2__GetImageData(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        ' Nothing leaves Image2 empty. The image keeps its aspect ratio and is stretched into a
        ' 1.03 by 0.67 in box.
        e.Value = Me.wLogoImg
    End Sub

    Public Sub Text119__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Fixed label; the handler ignores the current row, like the other constant labels below.
        e.Value = "UNITATEA:"
    End Sub

    Public Sub Text120__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The company name, in bold 9pt, to the right of "UNITATEA:".
        e.Value = ToString(sender, Me.var_densoc, True)
    End Sub

    Public Sub Text129__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SEDIUL:"
    End Sub

    Public Sub Text130__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wLoc, True)
    End Sub

    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wSediu, True)
    End Sub

    Public Sub Text133__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "JUDETUL:"
    End Sub

    Public Sub Text134__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wJud, True)
    End Sub

    Public Sub Text143__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wAdresaClient, True)
    End Sub

    Public Sub Text147__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Shown to the right of "adica " on the same row as the numeric SUMA.
        e.Value = ToString(sender, Me.wTotSumaW, True)
    End Sub

    Public Sub Text109__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CHITANTA"
    End Sub

    Public Sub Text110__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DATA"
    End Sub

    Public Sub Text111__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Am primit de la "
    End Sub

    Public Sub Text112__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Adresa "
    End Sub

    Public Sub Text114__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "adica "
    End Sub

    Public Sub Text117__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Reprezentand "
    End Sub

    ''' <summary>
    ''' The date is printed through Text122's format, "dd/MM/yyyy".
    ''' </summary>
    Public Sub Text122__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' DATA comes from the current row, goes through CheckExcelValue, and is then formatted.
        ' For example, the fifth day of March prints as 05/03/ followed by the four-digit year.
        e.Value = Me.Text122.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.DATA))
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma de"
    End Sub

    ''' <summary>
    ''' NUMAR is shown twice, here and in Text108, and SERIE is shown in both Text50 and Text71.
    ''' Change both copies together so the two places on the receipt agree.
    ''' </summary>
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Sits between "NR." (Text57) and "DATA" in the header row, centered in bold 9pt.
        e.Value = ToString(sender, Me.wtbl.NUMAR, True)
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Reg.Com.:"
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_NrReg, True)
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_cf, True)
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "C.I.F.:"
    End Sub

    Public Sub Text68__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CAPITAL SOCIAL:"
    End Sub

    ''' <summary>
    ''' Formatted through Text69's own TextFormat: two decimals, "." as the decimal separator, ","
    ''' every three digits, local settings off. For example, 1234.5 prints as 1,234.50.
    ''' </summary>
    Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text69.TextFormat.Format(CheckExcelValue(sender, Me.wCapSoc))
    End Sub

    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wDela1, True)
    End Sub

    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wVarInfFact, True)
    End Sub

    ''' <summary>
    ''' Uses Text75's TextFormat. It differs from Text69's by a space group separator and the
    ''' local-settings flag being on.
    ''' </summary>
    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Uses the same CheckExcelValue then Format chain as Text69, but reads the current row's
        ' SUMA. It is printed in bold over the dotted line HorizontalLine19.
        e.Value = Me.Text75.TextFormat.Format(CheckExcelValue(sender, Me.wtbl.SUMA))
    End Sub

    Public Sub Text48__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "SERIA"
    End Sub

    Public Sub Text50__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' SERIE in the header row after the "SERIA" label. Text71 repeats it in the top-left
        ' corner.
        e.Value = ToString(sender, Me.wtbl.SERIE, True)
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "NR."
    End Sub

    Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Seria"
    End Sub

    Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wtbl.SERIE, True)
    End Sub

    Public Sub Text76__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "nr."
    End Sub

    Public Sub Text108__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The second copy of NUMAR, in the top-left corner after "nr.".
        e.Value = ToString(sender, Me.wtbl.NUMAR, True)
    End Sub

    Public Sub Text113__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Casier,"
    End Sub

    ''' <summary>
    ''' Runs before Text1 is printed for each row. The fixed text "ANULATA" shows only when ANULAT
    ''' is nonzero. A value of 0 disables the component, so an uncancelled receipt prints no marker.
    ''' Any nonzero value, not just 1, counts as cancelled.
    ''' </summary>
    Private Sub Text1_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        ' This block runs only for receipts that are not cancelled. On a cancelled row nothing is
        ' changed, so Text1 keeps its designer style: bold 11pt black at the top right.
        If Me.wtbl.ANULAT = 0 Then
            CType(sender, IStiTextBrush).TextBrush = New StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New Font("Arial", 8.0!), CType(255, Stimulsoft.Report.Components.StiConditionPermissions))
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The text is always the same. Whether it shows depends only on Text1_Conditions.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "ANULATA"
    End Sub

    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.varExpSoftSubsol, True)
    End Sub

    Public Sub Image3__GetImageData(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        ' Nothing leaves the stamp box empty. The stamp keeps its aspect ratio inside 1.37 by 1.09
        ' in, overlapping the lower-left area of the receipt.
        e.Value = Me.wImgStampila
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.wDela2, True)
    End Sub

    ''' <summary>
    ''' Runs before the dashed cut line under each receipt is printed. LineThrough is the report
    ''' engine's running row counter, taken here modulo varNrChitPG. With the default of 3, the
    ''' line is disabled under every third receipt, the last one on each page.
    ''' </summary>
    Private Sub Panel2_Conditions(ByVal sender As Object, ByVal e As EventArgs)
        ' OrElse stops the Mod when varNrChitPG is 0 or negative, so integer division by zero
        ' never happens, and every cut line is then hidden. With 3, LineThrough values 1 and 2
        ' keep the line, and 3 gives 3 Mod 3 = 0, so it is hidden.
        If Me.varNrChitPG < 1 OrElse LineThrough Mod Me.varNrChitPG = 0 Then
            CType(sender, IStiBrush).Brush = New StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, IStiBorder).Border.Side = StiBorderSides.None
            ' Disabling the panel also removes HorizontalLinePrimitive1, its only child.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

#Region " StiReport Designer generated code - do not modify"
    ''' <summary>
    ''' Initialiser le rapport
    ''' </summary>
    Private Sub InitializeComponent()
        Me.wtbl = New Chitanta.wtblDataSource
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_dataOra", "w_dataOra", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_NrReg", "var_NrReg", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wLoc", "wLoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSediu", "wSediu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wJud", "wJud", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wCapSoc", "wCapSoc", "", GetType(Decimal), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSerieFCcl", "wSerieFCcl", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotSumaW", "wTotSumaW", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wImgStampila", "wImgStampila", "", GetType(System.Drawing.Image), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wLogoImg", "wLogoImg", "", GetType(System.Drawing.Image), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wAdresaClient", "wAdresaClient", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wDela1", "wDela1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varNrChitPG", "varNrChitPG", "", GetType(Integer), "3", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wVarInfFact", "wVarInfFact", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varExpSoftSubsol", "varExpSoftSubsol", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wDela2", "wDela2", "", GetType(String), "", False, False, False))
        '
        'Chitanta
        '
        NeedsCompiling = False
        var_densoc = ""
        var_cf = ""
        w_dataOra = ""
        var_NrReg = ""
        wLoc = ""
        wSediu = ""
        wJud = ""
        wCapSoc = 0
        wSerieFCcl = ""
        wTotSumaW = ""
        wImgStampila = Nothing
        wLogoImg = Nothing
        wAdresaClient = ""
        wDela1 = ""
        varNrChitPG = 3
        wVarInfFact = ""
        varExpSoftSubsol = ""
        wDela2 = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 29823103
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Chitanta"
        Me.ReportChanged = New Date(2018, 11, 23, 13, 16, 10, 512)
        Me.ReportCreated = New Date(2012, 2, 18, 22, 14, 39, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\lchit.mrt"
        Me.ReportGuid = "ebc76a5e6fe54c6599e8f6b779230b9c"
        Me.ReportName = "Chitanta"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        '
        'Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage
        Me.Page1.Guid = "17cef103144b454bb0619c1195095ffb"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.49, 0.41)
        AddHandler Me.GroupHeaderBand1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand1__GetValue)
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand1.Guid = Nothing
        Me.GroupHeaderBand1.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.86, 7.49, 2.66)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Guid = "d231eb53cbc6410b9825b7b2030022d6"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "POZ"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.05, 7.44, 2)
        Me.Panel1.Guid = "a351fe0f7d134ec1a7d96034ed646e58"
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Image2
        '
        Me.Image2 = New Stimulsoft.Report.Components.StiImage
        Me.Image2.AspectRatio = True
        Me.Image2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.73, 0.1, 1.03, 0.67)
        Me.Image2.Guid = "88a9484eff6a449693dbf2d60773804f"
        Me.Image2.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
        AddHandler Me.Image2.GetImageData, New Stimulsoft.Report.Events.StiGetImageDataEventHandler(AddressOf Me.Image2__GetImageData)
        Me.Image2.Name = "Image2"
        Me.Image2.Stretch = True
        Me.Image2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Image2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Image2.Image = Nothing
        Me.Image2.Interaction = Nothing
        '
        'Text119
        '
        Me.Text119 = New Stimulsoft.Report.Components.StiText
        Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.27, 0.64, 0.2)
        Me.Text119.Guid = "02c3ce3cd58b4335914564619bdcdf8c"
        Me.Text119.Name = "Text119"
        AddHandler Me.Text119.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text119__GetValue)
        Me.Text119.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text119.Interaction = Nothing
        Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text120
        '
        Me.Text120 = New Stimulsoft.Report.Components.StiText
        Me.Text120.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.25, 2.44, 0.21)
        Me.Text120.Guid = "80bc95d1153e44148af235592469c8b9"
        Me.Text120.Name = "Text120"
        AddHandler Me.Text120.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text120__GetValue)
        Me.Text120.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text120.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text120.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text120.Interaction = Nothing
        Me.Text120.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text120.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text120.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.76, 0.48, 0.2)
        Me.Text129.Guid = "5813c5b353c74a1e8bfab3e0058f5032"
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text129__GetValue)
        Me.Text129.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text130
        '
        Me.Text130 = New Stimulsoft.Report.Components.StiText
        Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.56, 0.74, 2.81, 0.21)
        Me.Text130.Guid = "fbb1b8c471894dc8bc2d0a4cc7c38cbc"
        Me.Text130.Name = "Text130"
        AddHandler Me.Text130.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text130__GetValue)
        Me.Text130.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text130.Interaction = Nothing
        Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text131
        '
        Me.Text131 = New Stimulsoft.Report.Components.StiText
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, 0.89, 2.86, 0.2)
        Me.Text131.Guid = "22d9e28ba53b41ee94e3f75466d49034"
        Me.Text131.Name = "Text131"
        AddHandler Me.Text131.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text131__GetValue)
        Me.Text131.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text131.Interaction = Nothing
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 1.04, 0.56, 0.2)
        Me.Text133.Guid = "45c206ff09ca482a86d830e412bd8fc8"
        Me.Text133.Name = "Text133"
        AddHandler Me.Text133.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text133__GetValue)
        Me.Text133.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text133.Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text134
        '
        Me.Text134 = New Stimulsoft.Report.Components.StiText
        Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 1.03, 1.29, 0.2)
        Me.Text134.Guid = "f654bdefb70845a58c2c1e5dff306d0e"
        Me.Text134.Name = "Text134"
        AddHandler Me.Text134.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text134__GetValue)
        Me.Text134.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text134.Interaction = Nothing
        Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text143
        '
        Me.Text143 = New Stimulsoft.Report.Components.StiText
        Me.Text143.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.29, 1.32, 5.14, 0.2)
        Me.Text143.Guid = "3e34708e5af1439880b7584885298471"
        Me.Text143.Name = "Text143"
        AddHandler Me.Text143.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text143__GetValue)
        Me.Text143.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text143.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text143.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text143.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text143.Interaction = Nothing
        Me.Text143.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text143.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text143.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text147
        '
        Me.Text147 = New Stimulsoft.Report.Components.StiText
        Me.Text147.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.55, 1.49, 3.88, 0.2)
        Me.Text147.Guid = "ed13d506db444d3b8332e7fdb5a8e982"
        Me.Text147.Name = "Text147"
        AddHandler Me.Text147.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text147__GetValue)
        Me.Text147.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text147.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text147.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text147.Interaction = Nothing
        Me.Text147.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text147.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text147.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, 0.12, 0.81, 0.2)
        Me.Text109.Guid = "43f5c6214c7046ca984bcffdab34e372"
        Me.Text109.Name = "Text109"
        AddHandler Me.Text109.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text109__GetValue)
        Me.Text109.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.73, 0.46, 0.41, 0.2)
        Me.Text110.Guid = "e0b8139bcdaf4f079b38b5b6c53a39cb"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text110.Name = "Text110"
        AddHandler Me.Text110.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text110__GetValue)
        Me.Text110.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.87, 0.98, 0.8, 0.2)
        Me.Text111.Guid = "3fb7146889ea4b8893a2ed34183af5da"
        Me.Text111.Name = "Text111"
        AddHandler Me.Text111.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text111__GetValue)
        Me.Text111.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.89, 1.29, 0.4, 0.2)
        Me.Text112.Guid = "416e67b46e0c46c9bd6fc372593ab263"
        Me.Text112.Name = "Text112"
        AddHandler Me.Text112.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text112__GetValue)
        Me.Text112.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text112.Interaction = Nothing
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text114
        '
        Me.Text114 = New Stimulsoft.Report.Components.StiText
        Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.23, 1.5, 0.3, 0.2)
        Me.Text114.Guid = "ac4d9eea2be94fa4a20c994628c974f9"
        Me.Text114.Name = "Text114"
        AddHandler Me.Text114.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text114__GetValue)
        Me.Text114.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text114.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text114.Interaction = Nothing
        Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 1.72, 0.73, 0.2)
        Me.Text117.Guid = "e44f3b088014477297e026e50af800b8"
        Me.Text117.Name = "Text117"
        AddHandler Me.Text117.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text117__GetValue)
        Me.Text117.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text117.Interaction = Nothing
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text122
        '
        Me.Text122 = New Stimulsoft.Report.Components.StiText
        Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.19, 0.45, 0.72, 0.2)
        Me.Text122.Guid = "cd09e55de9244c0ba31ab04f826867ad"
        Me.Text122.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text122.Name = "Text122"
        AddHandler Me.Text122.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text122__GetValue)
        Me.Text122.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text122.Interaction = Nothing
        Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text122.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text74
        '
        Me.Text74 = New Stimulsoft.Report.Components.StiText
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 1.51, 0.5, 0.2)
        Me.Text74.Guid = "00f1270f81f34351ac976490b503eccb"
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text74__GetValue)
        Me.Text74.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text74.Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Me.Text59 = New Stimulsoft.Report.Components.StiText
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 0.45, 0.62, 0.2)
        Me.Text59.Guid = "2a97a617a6434dcdab9d412f57431578"
        Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text59__GetValue)
        Me.Text59.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.42, 0.72, 0.2)
        Me.Text63.Guid = "a3e1f83b0e8d436a99f36d56af1ab046"
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
        Me.Text63.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text64
        '
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.78, 0.4, 1.16, 0.2)
        Me.Text64.Guid = "ae6185105ff14d6486ac1522f307fb8b"
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.57, 1.24, 0.2)
        Me.Text65.Guid = "513cfa9ce5be4c969ca1b8ad19f91826"
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text66
        '
        Me.Text66 = New Stimulsoft.Report.Components.StiText
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.59, 0.44, 0.2)
        Me.Text66.Guid = "269359bd6ec54df1ba50a1d3558737ca"
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 1.19, 0.96, 0.15)
        Me.Text68.Guid = "8714271e85784efeb0f4a52e5bd07928"
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text68__GetValue)
        Me.Text68.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text68.Interaction = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text69
        '
        Me.Text69 = New Stimulsoft.Report.Components.StiText
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.02, 1.17, 0.71, 0.2)
        Me.Text69.Guid = "76dc8ad750d24939a1deeef4b86d3075"
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text69__GetValue)
        Me.Text69.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text70
        '
        Me.Text70 = New Stimulsoft.Report.Components.StiText
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.71, 0.96, 4.72, 0.2)
        Me.Text70.Guid = "6f0f529e72ab4575a31de380be9f76f6"
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text70__GetValue)
        Me.Text70.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text70.Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text72
        '
        Me.Text72 = New Stimulsoft.Report.Components.StiText
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.65, 1.69, 4.76, 0.33)
        Me.Text72.Guid = "de83f162f7c6433cbf00114a67b2e018"
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text72__GetValue)
        Me.Text72.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text72.Interaction = Nothing
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text75
        '
        Me.Text75 = New Stimulsoft.Report.Components.StiText
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.42, 1.48, 0.77, 0.2)
        Me.Text75.Guid = "26fe53c481b94baeb401d3e1839537fe"
        Me.Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text75__GetValue)
        Me.Text75.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text75.Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.01, 0.46, 0.48, 0.2)
        Me.Text48.Guid = "6e558e2c357049d09e00491dccc6a406"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5, 0.45, 0.8, 0.2)
        Me.Text50.Guid = "c4a18c2d117b40399834c4d802ead599"
        Me.Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Me.Text57 = New Stimulsoft.Report.Components.StiText
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.81, 0.46, 0.23, 0.2)
        Me.Text57.Guid = "a221d6b047234e15a97f66017b9c9d05"
        Me.Text57.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text57__GetValue)
        Me.Text57.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text58
        '
        Me.Text58 = New Stimulsoft.Report.Components.StiText
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.08, 0.48, 0.2)
        Me.Text58.Guid = "46d8d2188ca54fe6911943e0453dfa4b"
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text58__GetValue)
        Me.Text58.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text71
        '
        Me.Text71 = New Stimulsoft.Report.Components.StiText
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 0.08, 0.76, 0.2)
        Me.Text71.Guid = "af5556e8f838415c8c672cf158b3616c"
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text71__GetValue)
        Me.Text71.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.27, 0.08, 0.24, 0.2)
        Me.Text76.Guid = "f4bfa4def44c4e4ea31666592eb82cae"
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
        Me.Text76.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.5, 0.08, 0.72, 0.2)
        Me.Text108.Guid = "01ff6e2f41e341dda5a23c7ebcf3e046"
        Me.Text108.Name = "Text108"
        AddHandler Me.Text108.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text108__GetValue)
        Me.Text108.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text113
        '
        Me.Text113 = New Stimulsoft.Report.Components.StiText
        Me.Text113.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 1.46, 0.5, 0.2)
        Me.Text113.Guid = "f2f4c7d137124f4abf65c0b6dd61375c"
        Me.Text113.Name = "Text113"
        AddHandler Me.Text113.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text113__GetValue)
        Me.Text113.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text113.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text113.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text113.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text113.Interaction = Nothing
        Me.Text113.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text113.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text113.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.8, 0.12, 0.77, 0.2)
        AddHandler Me.Text1.BeforePrint, AddressOf Me.Text1_Conditions
        Me.Text1.Guid = "5c8e6357d309445b9475c3348fa29fae"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.14, 1.98, 4.26, 0.16)
        Me.Text28.Guid = "d8345eff383449fdbf1906ffbddb024f"
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text28.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Image3
        '
        Me.Image3 = New Stimulsoft.Report.Components.StiImage
        Me.Image3.AspectRatio = True
        Me.Image3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 1.3, 1.37, 1.09)
        Me.Image3.Guid = "8780d883a6c4436c884952cdf96f37ce"
        Me.Image3.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
        AddHandler Me.Image3.GetImageData, New Stimulsoft.Report.Events.StiGetImageDataEventHandler(AddressOf Me.Image3__GetImageData)
        Me.Image3.Name = "Image3"
        Me.Image3.Stretch = True
        Me.Image3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Image3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Image3.Image = Nothing
        Me.Image3.Interaction = Nothing
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.7, 1.12, 4.73, 0.21)
        Me.Text2.Guid = "af87210080c74388869aedda71b4df82"
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine25
        '
        Me.HorizontalLine25 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 7.4, 0.01)
        Me.HorizontalLine25.Color = System.Drawing.Color.Black
        Me.HorizontalLine25.Guid = "2115cea083424aa8957cb9c5d6f1357b"
        Me.HorizontalLine25.Name = "HorizontalLine25"
        Me.HorizontalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine25.Interaction = Nothing
        Me.HorizontalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine28
        '
        Me.HorizontalLine28 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.54, 1.64, 3.89, 0.01)
        Me.HorizontalLine28.Color = System.Drawing.Color.Black
        Me.HorizontalLine28.Guid = "95269fbb409f4d1c8f9bba3db09ddede"
        Me.HorizontalLine28.Name = "HorizontalLine28"
        Me.HorizontalLine28.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine28.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine28.Interaction = Nothing
        Me.HorizontalLine28.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine32
        '
        Me.HorizontalLine32 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 7.4, 0.01)
        Me.HorizontalLine32.Color = System.Drawing.Color.Black
        Me.HorizontalLine32.Guid = "9df1a44a99624495b7f38c7d2eb071eb"
        Me.HorizontalLine32.Name = "HorizontalLine32"
        Me.HorizontalLine32.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine32.Interaction = Nothing
        Me.HorizontalLine32.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine12
        '
        Me.HorizontalLine12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.73, 1.28, 4.71, 0.01)
        Me.HorizontalLine12.Color = System.Drawing.Color.Black
        Me.HorizontalLine12.Guid = "6ef24a4c61434f468e248b999b990f56"
        Me.HorizontalLine12.Name = "HorizontalLine12"
        Me.HorizontalLine12.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine12.Interaction = Nothing
        Me.HorizontalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine14
        '
        Me.HorizontalLine14 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 7.4, 0.01)
        Me.HorizontalLine14.Color = System.Drawing.Color.Black
        Me.HorizontalLine14.Guid = "1cc9b36f83814672a35a9592b1fa7b2e"
        Me.HorizontalLine14.Name = "HorizontalLine14"
        Me.HorizontalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine14.Interaction = Nothing
        Me.HorizontalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine16
        '
        Me.HorizontalLine16 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 1.97, 7.4, 0.01)
        Me.HorizontalLine16.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLine16.Guid = "9d636e5201294de7afbe03cdce1e4d34"
        Me.HorizontalLine16.Name = "HorizontalLine16"
        Me.HorizontalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine16.Interaction = Nothing
        Me.HorizontalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine19
        '
        Me.HorizontalLine19 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.41, 1.64, 0.8, 0.01)
        Me.HorizontalLine19.Color = System.Drawing.Color.Black
        Me.HorizontalLine19.Guid = "e119184a7252494e9aaae88756292d51"
        Me.HorizontalLine19.Name = "HorizontalLine19"
        Me.HorizontalLine19.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine19.Interaction = Nothing
        Me.HorizontalLine19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine21
        '
        Me.HorizontalLine21 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.62, 1.83, 4.83, 0.01)
        Me.HorizontalLine21.Color = System.Drawing.Color.Black
        Me.HorizontalLine21.Guid = "147d31e06d0b4f87a8ef23b4b205778b"
        Me.HorizontalLine21.Name = "HorizontalLine21"
        Me.HorizontalLine21.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine21.Interaction = Nothing
        Me.HorizontalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.35, 1.45, 5.09, 0.01)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Guid = "a8522528d877453e96450a0624d391a1"
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 7.4, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLinePrimitive2.Guid = "bc50bcfae3a6411eaee6439d69c6d426"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine13
        '
        Me.HorizontalLine13 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.06, 0.61, 0.66, 0.01)
        Me.HorizontalLine13.Color = System.Drawing.Color.Black
        Me.HorizontalLine13.Guid = "ac07bddad50e4d6183eb9de77829f079"
        Me.HorizontalLine13.Name = "HorizontalLine13"
        Me.HorizontalLine13.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine13.Interaction = Nothing
        Me.HorizontalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine24
        '
        Me.HorizontalLine24 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.11, 0.61, 0.9, 0.01)
        Me.HorizontalLine24.Color = System.Drawing.Color.Black
        Me.HorizontalLine24.Guid = "bd44bf863eb949afb5184421688e5dd4"
        Me.HorizontalLine24.Name = "HorizontalLine24"
        Me.HorizontalLine24.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine24.Interaction = Nothing
        Me.HorizontalLine24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 0, 0)
        Me.StartPointPrimitive42.Guid = "db1c5db30e5f4b568f3f179dc71176a2"
        Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
        Me.StartPointPrimitive42.ReferenceToGuid = "ee8ad7d264984149a76bc55662bf9639"
        Me.StartPointPrimitive42.Interaction = Nothing
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 1.96, 0, 0)
        Me.EndPointPrimitive35.Guid = "fe874143555e44b48426689381986314"
        Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
        Me.EndPointPrimitive35.ReferenceToGuid = "ee8ad7d264984149a76bc55662bf9639"
        Me.EndPointPrimitive35.Interaction = Nothing
        '
        'HorizontalLine20
        '
        Me.HorizontalLine20 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.51, 0.61, 0.78, 0.01)
        Me.HorizontalLine20.Color = System.Drawing.Color.Black
        Me.HorizontalLine20.Guid = "b1ef6d73c51f4168b115866dbe941d36"
        Me.HorizontalLine20.Name = "HorizontalLine20"
        Me.HorizontalLine20.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine20.Interaction = Nothing
        Me.HorizontalLine20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.71, 1.13, 4.74, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "6247bee77e83481a8fe9775ef8d316ac"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive46
        '
        Me.StartPointPrimitive46 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44, 0.08, 0, 0)
        Me.StartPointPrimitive46.Guid = "6b0c59a374f744ada03833e877d6ddc2"
        Me.StartPointPrimitive46.Name = "StartPointPrimitive46"
        Me.StartPointPrimitive46.ReferenceToGuid = "c8c70a1eba254e1ebfc2a0e3921337b5"
        Me.StartPointPrimitive46.Interaction = Nothing
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44, 1.96, 0, 0)
        Me.EndPointPrimitive40.Guid = "fc2c28c137a947cbaa22ed25c5808a36"
        Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
        Me.EndPointPrimitive40.ReferenceToGuid = "c8c70a1eba254e1ebfc2a0e3921337b5"
        Me.EndPointPrimitive40.Interaction = Nothing
        Me.Panel1.Interaction = Nothing
        '
        'Panel2
        '
        Me.Panel2 = New Stimulsoft.Report.Components.StiPanel
        Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 2.44, 7.44, 0.18)
        AddHandler Me.Panel2.BeforePrint, AddressOf Me.Panel2_Conditions
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.15, 7.44, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Guid = Nothing
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Panel2.Guid = Nothing
        Me.Panel2.Interaction = Nothing
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'VerticalLine7
        '
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.99, 0.01, 1.88)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "ee8ad7d264984149a76bc55662bf9639"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 0.99, 0.01, 1.88)
        Me.VerticalLine10.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine10.Guid = "c8c70a1eba254e1ebfc2a0e3921337b5"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.InitializeComponent2()
    End Sub

    ''' <summary>
    ''' Initialiser le rapport
    ''' </summary>
    Public Sub InitializeComponent2()
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.39, 0.39, 0.39)

        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New Font("Arial", 99.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))

        '
        'Chitanta_PrinterSettings
        '
        Me.Chitanta_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings

        '
        'Chitanta
        '
        Me.PrinterSettings = Me.Chitanta_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.Data1
        Me.Image2.Page = Me.Page1
        Me.Image2.Parent = Me.Panel1
        Me.Text119.Page = Me.Page1
        Me.Text119.Parent = Me.Panel1
        Me.Text120.Page = Me.Page1
        Me.Text120.Parent = Me.Panel1
        Me.Text129.Page = Me.Page1
        Me.Text129.Parent = Me.Panel1
        Me.Text130.Page = Me.Page1
        Me.Text130.Parent = Me.Panel1
        Me.Text131.Page = Me.Page1
        Me.Text131.Parent = Me.Panel1
        Me.Text133.Page = Me.Page1
        Me.Text133.Parent = Me.Panel1
        Me.Text134.Page = Me.Page1
        Me.Text134.Parent = Me.Panel1
        Me.Text143.Page = Me.Page1
        Me.Text143.Parent = Me.Panel1
        Me.Text147.Page = Me.Page1
        Me.Text147.Parent = Me.Panel1
        Me.Text109.Page = Me.Page1
        Me.Text109.Parent = Me.Panel1
        Me.Text110.Page = Me.Page1
        Me.Text110.Parent = Me.Panel1
        Me.Text111.Page = Me.Page1
        Me.Text111.Parent = Me.Panel1
        Me.Text112.Page = Me.Page1
        Me.Text112.Parent = Me.Panel1
        Me.Text114.Page = Me.Page1
        Me.Text114.Parent = Me.Panel1
        Me.Text117.Page = Me.Page1
        Me.Text117.Parent = Me.Panel1
        Me.Text122.Page = Me.Page1
        Me.Text122.Parent = Me.Panel1
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.Panel1
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.Panel1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.Panel1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Panel1
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Panel1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Panel1
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.Panel1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.Panel1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.Panel1
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.Panel1
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.Panel1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Panel1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.Panel1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.Panel1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.Panel1
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.Panel1
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.Panel1
        Me.Text108.Page = Me.Page1
        Me.Text108.Parent = Me.Panel1
        Me.Text113.Page = Me.Page1
        Me.Text113.Parent = Me.Panel1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Panel1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Panel1
        Me.Image3.Page = Me.Page1
        Me.Image3.Parent = Me.Panel1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Panel1
        Me.HorizontalLine25.Page = Me.Page1
        Me.HorizontalLine25.Parent = Me.Panel1
        Me.HorizontalLine28.Page = Me.Page1
        Me.HorizontalLine28.Parent = Me.Panel1
        Me.HorizontalLine32.Page = Me.Page1
        Me.HorizontalLine32.Parent = Me.Panel1
        Me.HorizontalLine12.Page = Me.Page1
        Me.HorizontalLine12.Parent = Me.Panel1
        Me.HorizontalLine14.Page = Me.Page1
        Me.HorizontalLine14.Parent = Me.Panel1
        Me.HorizontalLine16.Page = Me.Page1
        Me.HorizontalLine16.Parent = Me.Panel1
        Me.HorizontalLine19.Page = Me.Page1
        Me.HorizontalLine19.Parent = Me.Panel1
        Me.HorizontalLine21.Page = Me.Page1
        Me.HorizontalLine21.Parent = Me.Panel1
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.Panel1
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.Panel1
        Me.HorizontalLine13.Page = Me.Page1
        Me.HorizontalLine13.Parent = Me.Panel1
        Me.HorizontalLine24.Page = Me.Page1
        Me.HorizontalLine24.Parent = Me.Panel1
        Me.StartPointPrimitive42.Page = Me.Page1
        Me.StartPointPrimitive42.Parent = Me.Panel1
        Me.EndPointPrimitive35.Page = Me.Page1
        Me.EndPointPrimitive35.Parent = Me.Panel1
        Me.HorizontalLine20.Page = Me.Page1
        Me.HorizontalLine20.Parent = Me.Panel1
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.Panel1
        Me.StartPointPrimitive46.Page = Me.Page1
        Me.StartPointPrimitive46.Parent = Me.Panel1
        Me.EndPointPrimitive40.Page = Me.Page1
        Me.EndPointPrimitive40.Parent = Me.Panel1
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.Data1
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.Panel2
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Image2, Me.Text119, Me.Text120, Me.Text129, Me.Text130, Me.Text131, Me.Text133, Me.Text134, Me.Text143, Me.Text147, Me.Text109, Me.Text110, Me.Text111, Me.Text112, Me.Text114, Me.Text117, Me.Text122, Me.Text74, Me.Text59, Me.Text63, Me.Text64, Me.Text65, Me.Text66, Me.Text68, Me.Text69, Me.Text70, Me.Text72, Me.Text75, Me.Text48, Me.Text50, Me.Text57, Me.Text58, Me.Text71, Me.Text76, Me.Text108, Me.Text113, Me.Text1, Me.Text28, Me.Image3, Me.Text2, Me.HorizontalLine25, Me.HorizontalLine28, Me.HorizontalLine32, Me.HorizontalLine12, Me.HorizontalLine14, Me.HorizontalLine16, Me.HorizontalLine19, Me.HorizontalLine21, Me.HorizontalLinePrimitive7, Me.HorizontalLinePrimitive2, Me.HorizontalLine13, Me.HorizontalLine24, Me.StartPointPrimitive42, Me.EndPointPrimitive35, Me.HorizontalLine20, Me.HorizontalLinePrimitive3, Me.StartPointPrimitive46, Me.EndPointPrimitive40})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLinePrimitive1})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Panel2})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.GroupHeaderBand1, Me.Data1, Me.VerticalLine7, Me.VerticalLine10})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "NUMAR", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SERIE", "SERIE", "SERIE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXEMPLAR", "EXEMPLAR", "EXEMPLAR", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ANULAT", "ANULAT", "ANULAT", GetType(Integer))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
#End Region

    ''' <summary>
    ''' A typed view over the "wtbl" table. Every property reads the current row's column by its
    ''' string name, so these names must match the columns added in InitializeComponent2.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The name and alias "wtbl" match Data1.DataSourceName, which is how the band finds this
        ''' source.
        ''' </summary>
        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property ID() As Long
            Get
                ' MyBase.Item reads the named field of the current row. StiReport.ChangeType
                ' converts the value before CLng narrows it to the property type.
                Return CLng(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("ID"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property ID_CF() As Long
            Get
                Return CLng(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("ID_CF"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR() As Long
            Get
                ' Printed twice, by Text59 and Text108.
                Return CLng(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("NUMAR"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' Feeds Text122, whose date format turns it into text.
                Return CDate(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("DATA"), GetType(Date), True))
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA() As Decimal
            Get
                ' Feeds Text75.
                Return CDec(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("SUMA"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property SERIE() As String
            Get
                ' Printed by Text50 and Text71.
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("SERIE"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                Return CStr(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("DEN_CF"), GetType(String), True))
            End Get
        End Property

        ''' <summary>
        ''' Drives grouping through GroupHeaderBand1__GetValue.
        ''' </summary>
        Public Overridable ReadOnly Property EXEMPLAR() As Integer
            Get
                ' Integer column. Equal values must be adjacent after Data1's sort to stay in one
                ' group.
                Return CInt(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("EXEMPLAR"), GetType(Integer), True))
            End Get
        End Property

        ''' <summary>
        ''' Zero means the receipt is not cancelled; any other value prints the "ANULATA" marker.
        ''' </summary>
        Public Overridable ReadOnly Property ANULAT() As Integer
            Get
                ' Read in Text1_Conditions for each row before Text1 prints.
                Return CInt(Stimulsoft.Report.StiReport.ChangeType(MyBase.Item("ANULAT"), GetType(Integer), True))
            End Get
        End Property
    End Class
End Class
