' Defines a Stimulsoft report that prints a table of physicians, one row per record, with numeric
' columns VAL1 and up next to each name. The caller fills the public strings vPer, var_densoc and
' vNrLis, which the title and header handlers print. The column captions come from the tcol data
' source and the row values from tbm. The *_GetValue handlers supply each text box's content as
' the report renders. Each *_Conditions handler hides a value cell when its number is zero. A pair
' of page-footer methods builds the "pagina N/M" page counter.
Imports System.Math


Partial Public Class Servicii_medicale
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Public report parameters read only by the handlers below: vPer is appended to the Text12
    ''' title, var_densoc fills Text14 and vNrLis fills Text46. The caller must assign them before
    ''' rendering, or those boxes show no parameter text.
    ''' </summary>
    Public vPer As String
    Public var_densoc As String
    Public vNrLis As String
    ''' <summary>
    ''' Designer-created page, band and text components. Each TextN field is the component whose
    ''' matching TextN__GetValue or TextN_Conditions handler appears further down.
    ''' </summary>
    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public ReportTitleBand1 As Stimulsoft.Report.Components.StiReportTitleBand
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public PageFooter1 As Stimulsoft.Report.Components.StiPageFooterBand
    Public Text44 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public PageHeaderBand1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive4 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive4 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive14 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive14 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Data band that repeats once per record of the current data source. The row handlers read
    ''' Me.tbm while it is positioned on that record.
    ''' </summary>
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text1 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Summary band printed once after all data rows. Each TextN_Sum service next to a TextN field
    ''' is the decimal-sum aggregate that feeds that total box.
    ''' </summary>
    Public ReportSummaryBand1 As Stimulsoft.Report.Components.StiReportSummaryBand
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text58_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text32_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text34_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text35_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text36_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text37_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text38_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text39_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text40_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text41_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text42_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text43 As Stimulsoft.Report.Components.StiText
    Public Text43_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text45_Sum As Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
    Public RectanglePrimitive1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive22 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive24 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive27 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
    Public Servicii_medicale_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
    ''' <summary>
    ''' tbm supplies the per-physician rows (NUMEM and the VALn amounts), and tcol supplies the
    ''' column captions C1 to C13 used in the page header.
    ''' </summary>
    Public tbm As tbmDataSource
    Public tcol As tcolDataSource

    ''' <summary>
    ''' Construction does nothing beyond calling InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Prints var_densoc as is in the title band. ToString is the StiReport helper that converts
    ''' the value to text for the given component.
    ''' </summary>
    Public Sub Text14__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.var_densoc, True)
    End Sub

    ''' <summary>
    ''' Builds the report title from a fixed prefix followed by the period string in vPer. For
    ''' example, with vPer set to "03/2024" the box reads "CENTRALIZATOR PRESTATII MEDICI 03/2024".
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "CENTRALIZATOR PRESTATII MEDICI " + ToString(sender, Me.vPer, True)
    End Sub

    ''' <summary>
    ''' Prints the vNrLis parameter in the title band with no extra text.
    ''' </summary>
    Public Sub Text46__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.vNrLis, True)
    End Sub

    ''' <summary>
    ''' Page counter in the footer. The total page count is not known while page 1 is being
    ''' rendered, so the handler returns a placeholder with {PageNumber} and {TotalPageCount} tokens
    ''' instead of a final string.
    ''' </summary>
    Public Sub Text44__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' The #%# prefix marks this value as a template to be resolved after rendering, not as
        ' literal text.
        e.Value = "#%#pagina {PageNumber}/{TotalPageCount}"
        ' StoreToPrinted keeps the placeholder on each printed copy of the component, so every
        ' page can later get its own page number filled in.
        e.StoreToPrinted = True
    End Sub

    ''' <summary>
    ''' Produces the final footer text once the numbers are known. It uses the same "pagina N/M"
    ''' shape as the placeholder in Text44__GetValue, so a change to one should be mirrored in the
    ''' other.
    ''' </summary>
    Public Function Text44_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String

        Dim pageText As String

        ' Concatenates the current page and the total. For example, page 2 of a 5-page render
        ' gives "pagina 2/5", and a single-page report gives "pagina 1/1".
        pageText = "pagina " + ToString(sender, Me.PageNumber, True) + "/" + ToString(sender, Me.TotalPageCount, True)

        Return pageText
    End Function
    ''' <summary>
    ''' Returns a constant footer string that does not depend on page or data.
    ''' </summary>
    Public Sub Text10__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(c) Northwind Labs         www.northwind.example"
    End Sub

    ''' <summary>
    ''' Fixed caption over the name column. Unlike the other captions it is not read from tcol.
    ''' </summary>
    Public Sub Text4__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nume medic"
    End Sub

    ''' <summary>
    ''' Header captions are data-driven. Each box prints one tcol field, so renaming a column means
    ''' changing the tcol data, not this code. This box takes C6.
    ''' </summary>
    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C6, True)
    End Sub

    ''' <summary>
    ''' The trailing vbCrLf adds an empty line after the caption inside the header cell. The same is
    ''' done for C3 and C4 but not for the other captions, which changes how these three sit
    ''' vertically.
    ''' </summary>
    Public Sub Text33__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C1, True) + vbCrLf
    End Sub

    ''' <summary>
    ''' Caption from tcol.C8, printed with no line break added.
    ''' </summary>
    Public Sub Text23__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C8, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C9.
    ''' </summary>
    Public Sub Text24__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C9, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C2. The mapping from text boxes to C numbers is not in order (Text33 takes
    ''' C1, Text2 takes C2, Text28 takes C6), so check the field name before moving a box.
    ''' </summary>
    Public Sub Text2__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C2, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C3 with a trailing line break, like C1 and C4.
    ''' </summary>
    Public Sub Text3__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C3, True) + vbCrLf
    End Sub

    ''' <summary>
    ''' Caption from tcol.C4 with a trailing line break.
    ''' </summary>
    Public Sub Text7__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C4, True) + vbCrLf
    End Sub

    ''' <summary>
    ''' Caption from tcol.C5.
    ''' </summary>
    Public Sub Text8__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C5, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C7.
    ''' </summary>
    Public Sub Text16__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C7, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C10.
    ''' </summary>
    Public Sub Text19__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C10, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C11.
    ''' </summary>
    Public Sub Text21__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C11, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C12.
    ''' </summary>
    Public Sub Text22__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C12, True)
    End Sub

    ''' <summary>
    ''' Caption from tcol.C13, the highest caption index read here.
    ''' </summary>
    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tcol.C13, True)
    End Sub

    ''' <summary>
    ''' Runs for the VAL1 cell of each data row. When the row's VAL1 is exactly 0, the cell gets red
    ''' text on a transparent background, Arial 8 regular and no border, and is then disabled. A
    ''' nonzero value, including a negative one, leaves the designer styling unchanged.
    ''' </summary>
    Private Sub Text30_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Numeric equality test. A value such as 0.001 is not zero here, so it stays visible and
        ' goes through normal formatting.
        If Me.tbm.VAL1 = 0 Then


            ' The casts assume the sender is a text component that implements these brush, border
            ' and component interfaces. Any other sender type would throw an InvalidCastException.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            ' Transparent fill keeps the cell background from covering the grid lines drawn by the
            ' line primitives around it.
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            ' StiConditionPermissions.All lets ApplyFont replace every font attribute (name, size
            ' and style), not only some of them.
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            ' Removing all border sides leaves only the separate vertical line primitives to frame
            ' the cell.
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            ' Disabling is the final step, so the zero value is not printed for this row. The
            ' styling set above only matters if something turns the component back on.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Value for the VAL1 cell. The raw number goes through CheckExcelValue and then through the
    ''' component's own TextFormat, so the number format set in the designer decides decimals and
    ''' separators.
    ''' </summary>
    Public Sub Text30__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' This reads the field Text30, not the sender, to pick the format. The format therefore
        ' stays fixed per column, whichever copy of the component is being rendered.
        e.Value = Text30.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL1))
    End Sub

    ''' <summary>
    ''' Physician name for the current tbm row, printed in the column captioned by Text4.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, Me.tbm.NUMEM, True)
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL2, identical to the one for VAL1. For example, a row with VAL2 = 0
    ''' and VAL1 = 150 shows 150 in the first value column and a blank cell in the second.
    ''' </summary>
    Private Sub Text5_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL2 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL2 through CheckExcelValue and Text5's TextFormat, the same pipeline as the VAL1
    ''' cell.
    ''' </summary>
    Public Sub Text5__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text5.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL2))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL3. Each value column has its own copy of the rule, so changing the
    ''' hidden style means editing every one of these handlers.
    ''' </summary>
    Private Sub Text6_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL3 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL3 with the number format stored on Text6.
    ''' </summary>
    Public Sub Text6__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text6.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL3))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL4, tested on the current tbm row before that row's cell is printed.
    ''' </summary>
    Private Sub Text9_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL4 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL4 with the number format stored on Text9.
    ''' </summary>
    Public Sub Text9__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text9.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL4))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL5. Only an exact 0 disables the cell.
    ''' </summary>
    Private Sub Text11_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL5 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL5 with the number format stored on Text11.
    ''' </summary>
    Public Sub Text11__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text11.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL5))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL6, with the same red, transparent, borderless styling followed by
    ''' disabling.
    ''' </summary>
    Private Sub Text13_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL6 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL6 with the number format stored on Text13.
    ''' </summary>
    Public Sub Text13__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text13.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL6))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL7.
    ''' </summary>
    Private Sub Text15_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL7 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL7 with the number format stored on Text15.
    ''' </summary>
    Public Sub Text15__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL7))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL8.
    ''' </summary>
    Private Sub Text17_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL8 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Formats VAL8 with the number format stored on Text17.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Text17.TextFormat.Format(CheckExcelValue(sender, Me.tbm.VAL8))
    End Sub

    ''' <summary>
    ''' Zero-hiding rule for VAL9, applied to Text18 with the same styling and disabling as the
    ''' earlier value columns.
    ''' </summary>
    Private Sub Text18_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.tbm.VAL9 = 0 Then


            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)

            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Regular), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None

            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If

    End Sub

End Class
