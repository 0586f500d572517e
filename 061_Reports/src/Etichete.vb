''' <summary>
''' Prints a sheet of price labels from the rows of the TBL data source, three labels across an A4
''' page. The constructor runs InitializeComponent, which builds the page, data band, label
''' container and its twelve components, attaches the GetFilter, GetValue, GetBarCode and
''' BeforePrint handlers, and registers TBL's columns and the source itself. When the report
''' renders, the engine raises those handlers for each row. Value handlers either read the current
''' row through TBL's typed properties or return fixed captions. The caller's only lever is the
''' wcuCB field, which must be set after construction and before rendering to show barcodes.
''' </summary>
Public Class Etichete
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' BarCode1_Conditions reads this switch, and 0 hides the barcode.
    ''' </summary>
    Public wcuCB As Integer
    ''' <summary>
    ''' The only page, 21 × 29.7 cm with 1 cm margins, and DataBand1 is its only child.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    ''' <summary>
    ''' Three label columns: 3 × 5.7 cm plus two 0.6 cm gaps is 18.3 cm, within the 19 cm band on a
    ''' 21 cm page with 1 cm margins.
    ''' </summary>
    Public DataBand1 As Stimulsoft.Report.Components.StiDataBand
    ''' <summary>
    ''' White box with a border on all four sides, 3.4 cm tall inside the 3.6 cm band. Every label
    ''' component is a child of it, so their rectangles are relative to its top-left corner.
    ''' </summary>
    Public Container1 As Stimulsoft.Report.Components.StiContainer
    Public Text1 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Placed at (2.2, 2.2), 3.6 × 1.1 cm, in the lower right of the label, and typed as EAN-13.
    ''' </summary>
    Public BarCode1 As Stimulsoft.Report.BarCodes.StiBarCode
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Etichete_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' Created first in InitializeComponent and added to DataSources last, after its columns are
    ''' registered. Every row-reading handler goes through it.
    ''' </summary>
    Public TBL As TBLDataSource

    Public Sub New()
        ' Sets wcuCB back to 0, so any value a caller wants must be assigned after New returns.
        Me.InitializeComponent()
    End Sub

#Region "Handlers"
    ''' <summary>
    ''' A row becomes a label only when both ALES and INCLUS are exactly 1. Any other value,
    ''' including 0, skips the row.
    ''' </summary>
    Public Sub DataBand1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
        ' VB's And does not short-circuit here, so both ALES and INCLUS are read for every row.
        e.Value = TBL.ALES = 1 And TBL.INCLUS = 1
    End Sub

    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Product name in bold 9.75 pt across the full 6 cm top line of the label.
        e.Value = ToString(sender, TBL.DENUMIRE, True)

    End Sub

    Public Sub BarCode1__GetBarCode(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' This value feeds an EAN-13 barcode type.
        e.Value = TBL.COD_BARE
    End Sub


    ''' <summary>
    ''' Runs before each barcode prints. wcuCB starts at 0, so the barcode and its border stay
    ''' hidden unless the caller sets the variable to a nonzero value before rendering.
    ''' </summary>
    Private Sub BarCode1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reads the field Me.wcuCB directly, not the dictionary variable of the same name
        ' registered in InitializeComponent.
        If wcuCB = 0 Then
            ' The border is cleared on the same sender component that is then disabled.
            DirectCast(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            DirectCast(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption printed at the left of the 0.7 cm row, next to Text5's unit value.
        e.Value = "UM:"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption to the left of the large price, which Text6 and Text2 print.
        e.Value = "PRET:"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, TBL.UM, True)
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' Only the whole part is shown here, with the decimal point appended, so 12.05 shows "12."
        ' and Text2 supplies the cents.
        e.Value = ToString(sender, Math.Floor(TBL.PRET_IES), True) + "."
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Cents are the fractional part times 100, rounded to a whole number and left-padded to
        ' two digits. For example, 12.05 gives 5 and shows "05". This runs separately from Text6,
        ' so both must read the same PRET_IES.
        e.Value = ToString(sender, Math.Round((100 * (TBL.PRET_IES - Math.Floor(TBL.PRET_IES))), 0).ToString().Trim().PadLeft(2, "0"c), True)
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Caption on the 1.8 cm row, followed by Text8's rate and Text9's "%".
        e.Value = "TVA:"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The rate goes through Text8.TextFormat, so changing that format changes how the VAT rate
        ' appears.
        e.Value = Text8.TextFormat.Format(CheckExcelValue(sender, TBL.PR_TVA_IES))
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "%"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Printed in 8 pt Arial, 2.2 cm wide, on the 2.6 cm row below the VAT line.
        e.Value = ToString(sender, TBL.AINF, True)
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)

        ' The literal "Id:" is joined to the formatted ID, and the result is shown in gray italic
        ' on the bottom row.
        e.Value = "Id:" + ToString(sender, TBL.ID, True)
    End Sub

#End Region

    Private Sub InitializeComponent()

        'Get the table from the Data Dictionary of the report. 
        TBL = New TBLDataSource()
        'Create report variables
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wcuCB", "wcuCB", "", GetType(Integer), "", False, False, False))
        'User defined properties
        Me.NeedsCompiling = False
        Me.wcuCB = 0
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30347359
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Etichete"
        Me.ReportChanged = New Date(2015, 1, 14, 10, 58, 55, 442)
        Me.ReportCreated = New Date(2004, 5, 29, 10, 59, 0, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\etichete.mrt"
        Me.ReportGuid = "c689a99891dd4462895854a5641ce459"
        Me.ReportName = "Etichete"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB

        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "237ad47852d249188effed3daf050200"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 29.7
        Me.Page1.PageWidth = 21.0
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.DataBand1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.DataBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.4, 19, 3.6)
        Me.DataBand1.ColumnGaps = 0.6
        Me.DataBand1.Columns = 3
        Me.DataBand1.ColumnWidth = 5.7
        Me.DataBand1.DataSourceName = "TBL"
        AddHandler Me.DataBand1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.DataBand1__GetFilter)
        Me.DataBand1.Name = "DataBand1"
        Me.DataBand1.Sort = New String() {}
        Me.DataBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.DataBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.DataBand1.BusinessObjectGuid = Nothing

        Me.Container1 = New Stimulsoft.Report.Components.StiContainer()
        Me.Container1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0, 6, 3.4)
        Me.Container1.Name = "Container1"
        Me.Container1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Left + Stimulsoft.Base.Drawing.StiBorderSides.Right + Stimulsoft.Base.Drawing.StiBorderSides.Top + Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Container1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.01, 6, 0.8)
        Me.Text1.Name = "Text1"
        AddHandler DirectCast(Me.Text1, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 9.75, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'BarCode1
        '
        Me.BarCode1 = New Stimulsoft.Report.BarCodes.StiBarCode()
        Me.BarCode1.AutoScale = True
        Me.BarCode1.BackColor = System.Drawing.Color.Transparent
        Me.BarCode1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.2, 2.2, 3.6, 1.1)
        AddHandler Me.BarCode1.GetBarCode, AddressOf Me.BarCode1__GetBarCode
        AddHandler Me.BarCode1.BeforePrint, AddressOf Me.BarCode1_Conditions
        Me.BarCode1.ForeColor = System.Drawing.Color.Black
        Me.BarCode1.Name = "BarCode1"
        Me.BarCode1.BarCodeType = New Stimulsoft.Report.BarCodes.StiEAN13BarCodeType(13, 1, Stimulsoft.Report.BarCodes.StiEanSupplementType.None, Nothing, True)
        Me.BarCode1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.BarCode1.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.BarCode1.Guid = Nothing
        Me.BarCode1.Interaction = Nothing
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.7, 0.8, 0.6)
        Me.Text3.Guid = "2107aec7a1fa4e8e990e8a101662b33d"
        Me.Text3.Name = "Text3"
        AddHandler DirectCast(Me.Text3, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text3.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.2, 1.2, 0.6)
        Me.Text4.Guid = "517734aa862643cbaa10637c7e0b9f10"
        Me.Text4.Name = "Text4"
        AddHandler DirectCast(Me.Text4, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text4.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 0.7, 3.2, 0.6)
        Me.Text5.Guid = "4f0d173f907745cdb6077f7a86d11f58"
        Me.Text5.Name = "Text5"
        AddHandler DirectCast(Me.Text5, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text5.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 1, 3.2, 0.8)
        Me.Text6.Guid = "5cba3a7cb16f414881c4df0f2a51a718"
        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text6.Name = "Text6"
        AddHandler DirectCast(Me.Text6, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text6.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 20.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.6, 1.4, 0.8)
        Me.Text2.Guid = "47f0155a27494ebfa54ca85087aea816"
        Me.Text2.Name = "Text2"
        AddHandler DirectCast(Me.Text2, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text2.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 14.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 1.8, 1.2, 0.6)
        Me.Text7.Guid = "274d50d22dfa45d1bb39d79679ddb7d8"
        Me.Text7.Name = "Text7"
        AddHandler DirectCast(Me.Text7, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text7.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 1.8, 0.8, 0.6)
        Me.Text8.Guid = "c19ebb6b6a5e455fbe5a697ffb99350a"
        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text8.Name = "Text8"
        AddHandler DirectCast(Me.Text8, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text8.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8, 1.8, 0.4, 0.6)
        Me.Text9.Guid = "1a898f704e124c89857b402860b96570"
        Me.Text9.Name = "Text9"
        AddHandler DirectCast(Me.Text9, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text9.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Peru, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 2.6, 2.2, 0.4)
        Me.Text10.Name = "Text10"
        AddHandler DirectCast(Me.Text10, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8)
        Me.Text10.Guid = Nothing
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3, 2.4, 0.4)
        Me.Text11.Guid = "fb2522cf444d4c12829093c4ff139064"
        Me.Text11.Name = "Text11"
        AddHandler DirectCast(Me.Text11, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text11__GetValue
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0 _
                        , Byte))
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer)))
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Container1.Guid = Nothing
        Me.Container1.Interaction = Nothing
        Me.DataBand1.DataRelationName = Nothing
        Me.DataBand1.Guid = Nothing
        Me.DataBand1.Interaction = Nothing
        Me.DataBand1.MasterComponent = Nothing
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(1, 1, 1, 1)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 70, System.Drawing.FontStyle.Bold)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        Me.Etichete_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        'Report
        '
        Me.ReportAuthor = Nothing
        Me.ReportDescription = Nothing
        Me.PrinterSettings = Me.Etichete_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.DataBand1.Page = Me.Page1
        Me.DataBand1.Parent = Me.Page1
        Me.Container1.Page = Me.Page1
        Me.Container1.Parent = Me.DataBand1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Container1
        Me.BarCode1.Page = Me.Page1
        Me.BarCode1.Parent = Me.Container1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.Container1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.Container1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.Container1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Container1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Container1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.Container1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Container1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Container1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Container1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Container1

        Me.Container1.Components.Clear()
        Me.Container1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.BarCode1, Me.Text3, Me.Text4, Me.Text5, Me.Text6, Me.Text2, Me.Text7, Me.Text8, Me.Text9, Me.Text10, Me.Text11})
        '
        'DataBand1
        '
        Me.DataBand1.Components.Clear()
        Me.DataBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Container1})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.DataBand1})
        '
        'Etichete
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        TBL.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(String)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("COD_BARE", "COD_BARE", "COD_BARE", GetType(String)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_IES", "PRET_IES", "PRET_IES", GetType(Decimal)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("INCLUS", "INCLUS", "INCLUS", GetType(Integer)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("PR_TVA_IES", "PR_TVA_IES", "PR_TVA_IES", GetType(Decimal)), _
                 New Stimulsoft.Report.Dictionary.StiDataColumn("AINF", "AINF", "AINF", GetType(String))})
        Me.DataSources.Add(TBL)

    End Sub


    ''' <summary>
    ''' Typed access to the current row of the "TBL" source. The name must match
    ''' DataBand1.DataSourceName, and each property's key must match a registered column.
    ''' </summary>
    Public Class TBLDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource


        Public Sub New()
            MyBase.New("TBL", "TBL")
        End Sub


        Public Overridable ReadOnly Property ID() As String
            Get
                ' Looks up the current row's "ID" by column name and converts it to String through
                ' StiReport.ChangeType. The other getters follow the same pattern with their own
                ' key and type.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property COD_BARE() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("COD_BARE"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("UM"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_IES() As Decimal
            Get
                ' Returned as Decimal, so Math.Floor and Math.Round in Text6 and Text2 use the
                ' Decimal overloads. For 12.05 the fraction is exactly 0.05, and 0.05 × 100 gives
                ' exactly 5 with no binary rounding error.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_IES"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ALES() As Integer
            Get
                ' Integer result, compared with 1 in DataBand1__GetFilter together with INCLUS.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ALES"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property INCLUS() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("INCLUS"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property PR_TVA_IES() As Decimal
            Get
                ' Decimal rate that Text8 passes through CheckExcelValue and then its own
                ' TextFormat.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("PR_TVA_IES"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property AINF() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("AINF"), GetType(String), True), String)
            End Get
        End Property
    End Class
End Class
