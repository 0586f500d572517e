/*
 * Builds a one-page A4 Stimulsoft report that lists the rows of the "tb" data source. It has a
 * title band, a page header with column captions and ruled lines, one data-band row per record, a
 * summary band with the grand total of SUMA, and a footer with page numbering. The caller sets
 * public string fields, which the GetValue handlers read at render time. The total flows through
 * Text1_Sum: Data1__BeginRender resets it, Data1__Rendering adds each row's SUMA, and
 * Data1__EndRender points Text1 at Text1_GetValue_End. The page counter in Text44 is likewise
 * resolved only when the whole report's EndRender fires.
 */
namespace Reports
{
    using System;
    using System.Drawing;
    using System.Collections.Generic;
    using System.Windows.Forms;
    using System.ComponentModel;
    using Stimulsoft.Base.Drawing;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Print;
    using Stimulsoft.Report.Dictionary;
    using Stimulsoft.Report.Components;
    using Stimulsoft.Report.Chart;

    /// <summary>
    /// Summary description for Report.
    /// </summary>
    public class Lista_facturi : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Printed in the title band after the "Cod fiscal : " prefix added by Text47__GetValue. It
        /// starts empty in InitializeComponent.
        /// </summary>
        public string vCif;

        public string vDensoc;

        /// <summary>
        /// Centered bold title shown by Text7.
        /// </summary>
        public string pTitlu;

        public string wSftExp;

        public string pTipPart;

        /// <summary>
        /// Caption over the STAREF column. Unlike the other string fields, which start empty,
        /// InitializeComponent gives it the default "Stare".
        /// </summary>
        public string pColStare;

        public StiPage Page1;

        public StiReportTitleBand ReportTitle1;

        public StiText Text7;

        public StiText Text46;

        public StiText Text47;

        public StiPageFooterBand PageFooter1;

        public StiText Text44;

        public StiText Text45;

        public StiPageHeaderBand PageHeader1;

        public StiText Text3;

        public StiText Text4;

        public StiText Text20;

        public StiText Text19;

        public StiText Text12;

        public StiText Text14;

        public StiText Text10;

        public StiStartPointPrimitive StartPointPrimitive3;

        public StiEndPointPrimitive EndPointPrimitive3;

        public StiEndPointPrimitive EndPointPrimitive5;

        public StiStartPointPrimitive StartPointPrimitive6;

        public StiEndPointPrimitive EndPointPrimitive6;

        public StiStartPointPrimitive StartPointPrimitive11;

        public StiEndPointPrimitive EndPointPrimitive11;

        public StiHorizontalLinePrimitive HorizontalLinePrimitive6;

        public StiStartPointPrimitive StartPointPrimitive25;

        public StiEndPointPrimitive EndPointPrimitive25;

        public StiHorizontalLinePrimitive HorizontalLinePrimitive9;

        public StiStartPointPrimitive StartPointPrimitive1;

        public StiEndPointPrimitive EndPointPrimitive1;

        public StiStartPointPrimitive StartPointPrimitive2;

        public StiEndPointPrimitive EndPointPrimitive2;

        public StiStartPointPrimitive StartPointPrimitive4;

        public StiEndPointPrimitive EndPointPrimitive4;

        public StiStartPointPrimitive StartPointPrimitive5;

        public StiHorizontalLinePrimitive HorizontalLinePrimitive1;

        public StiDataBand Data1;

        public StiText Text60;

        public StiText Text2;

        public StiText Text61;

        public StiText Text8;

        public StiText Text31;

        public StiText Text9;

        public StiText Text11;

        public StiReportSummaryBand ReportSummaryBand1;

        public StiText Text1;

        /// <summary>
        /// Decimal accumulator for the grand total, registered in AggregateFunctions. Its Init,
        /// CalcItem and GetValue calls must run in that order across one pass of Data1.
        /// </summary>
        public StiSumDecimalFunctionService Text1_Sum;

        public StiText Text6;

        public StiHorizontalLinePrimitive HorizontalLinePrimitive2;

        public StiVerticalLinePrimitive VerticalLine2;

        public StiVerticalLinePrimitive VerticalLine4;

        public StiVerticalLinePrimitive VerticalLine5;

        public StiVerticalLinePrimitive VerticalLine10;

        public StiVerticalLinePrimitive VerticalLine12;

        public StiVerticalLinePrimitive VerticalLinePrimitive16;

        public StiStartPointPrimitive StartPointPrimitive13;

        public StiEndPointPrimitive EndPointPrimitive13;

        public StiVerticalLinePrimitive VerticalLinePrimitive1;

        public StiVerticalLinePrimitive VerticalLinePrimitive2;

        public StiVerticalLinePrimitive VerticalLinePrimitive3;

        public StiWatermark Page1_Watermark;

        public StiPrinterSettings Lista_facturi_PrinterSettings;

        /// <summary>
        /// Source of every data-band value. Rows are read through the typed properties of
        /// tbDataSource, and Data1 finds it by the name "tb".
        /// </summary>
        public tbDataSource tb;

        public Lista_facturi()
        {
            this.InitializeComponent();
        }

        public void Text7__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The field is read when the cell renders, so a value assigned after construction but
            // before rendering still appears.
            e.Value = this.ToString(sender, this.pTitlu, true);
        }

        public void Text46__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vDensoc, true);
        }

        public void Text47__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cod fiscal : " + this.ToString(sender, this.vCif, true);
        }

        public void Text44__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Stores a placeholder rather than final text. Lista_facturiWordsToEnd__EndRender
            // later installs Text44_GetValue_End, because TotalPageCount is known only after every
            // page exists.
            e.Value = "#%#pagina {PageNumber} din {TotalPageCount}";
            e.StoreToPrinted = true;
        }

        public string Text44_GetValue_End(StiComponent sender)
        {
            // Page 2 of a 5-page report yields "pagina 2 din 5".
            return ("pagina " + this.ToString(sender, this.PageNumber, true) + " din " + this.ToString(sender, this.TotalPageCount, true));
        }

        public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.wSftExp, true);
        }

        public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Nr.crt.";
        }

        public void Text4__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.pTipPart, true);
        }

        public void Text20__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Suma";
        }

        public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Factura";
        }

        public void Text12__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.pColStare, true);
        }

        public void Text14__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Index";
        }

        public void Text10__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Data";
        }

        private void Text60_Conditions(object sender, EventArgs e)
        {
            // Highlights a row only when the trimmed STAREF has more than two characters and
            // starts with "B2". For example, " B2X " trims to "B2X", which has length 3 and the
            // right prefix, so it turns red. "B2" alone fails the length test and keeps the black
            // text set in InitializeComponent.
            if (StiFunctionsStrings.Length(tb.STAREF.Trim()) > 2 && StiFunctionsStrings.Substring(tb.STAREF.Trim(), 0, 2) == "B2")
            {
            	((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.Red);
            	((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            	// The permission flags cover font, size, every style and both colors. The Arial 8
            	// font therefore replaces the 6.75-point font Text60 otherwise uses.
            	StiConditionHelper.ApplyFont((sender), new System.Drawing.Font("Arial", 8f), StiConditionPermissions.Font | StiConditionPermissions.FontSize | StiConditionPermissions.FontStyleBold | StiConditionPermissions.FontStyleItalic | StiConditionPermissions.FontStyleUnderline | StiConditionPermissions.FontStyleStrikeout | StiConditionPermissions.TextColor | StiConditionPermissions.BackColor);
            	((IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
            	((StiComponent)(sender)).Enabled = true;
            }
        }

        public void Text60__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.tb.STAREF, true);
        }

        public void Text2__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Uses the number format given to Text2 in InitializeComponent. Text1 uses the same
            // format except its fourth argument is a space instead of a comma.
            e.Value = this.Text2.TextFormat.Format(CheckExcelValue(sender, this.tb.SUMA));
        }

        public void Text61__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.tb.IDX, true);
        }

        public void Text8__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Line is the row counter of the data band, so the third row prints "3.".
            e.Value = this.ToString(sender, this.Line, true) + ".";
        }

        public void Text31__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.tb.NUMAR, true);
        }

        public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text9.TextFormat.Format(CheckExcelValue(sender, this.tb.DEN));
        }

        public void Text11__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Formatted with the "d" short-date pattern that InitializeComponent assigns to
            // Text11.
            e.Value = this.Text11.TextFormat.Format(CheckExcelValue(sender, this.tb.DATA));
        }

        public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Same deferred scheme as Text44. The final text comes from Text1_GetValue_End, which
            // Data1__EndRender installs once all rows have been added.
            e.Value = "#%#{Sum(Data1,tb.SUMA)}";
            e.StoreToPrinted = true;
        }

        public string Text1_GetValue_End(StiComponent sender)
        {
            // Converts the accumulated sum to decimal before formatting. For example, rows with
            // SUMA 10.50 and 4.25 give 14.75.
            return this.Text1.TextFormat.Format(CheckExcelValue((object)sender, (decimal)ChangeType(this.Text1_Sum.GetValue(), typeof(decimal), true)));
        }

        public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "TOTAL GENERAL";
        }

        public void Data1__BeginRender(object sender, EventArgs e)
        {
            // Resets the accumulator and clears Text1 before the first row. Without this, a
            // repeated render would add onto the previous total.
            this.Text1_Sum.Init();
            this.Text1.TextValue = "";
        }

        public void Data1__EndRender(object sender, EventArgs e)
        {
            // Runs after the last row, when Text1_Sum holds the full total.
            this.Text1.SetText(new StiGetValue(this.Text1_GetValue_End));
        }

        public void Data1__Rendering(object sender, EventArgs e)
        {
            // Adds the current row's SUMA. The same value is printed per row by Text2, so the
            // total matches the visible rows.
            this.Text1_Sum.CalcItem(this.tb.SUMA);
        }

        public void Lista_facturiWordsToEnd__EndRender(object sender, EventArgs e)
        {
            // Installed at the end of the whole report because TotalPageCount is final only then.
            this.Text44.SetText(new StiGetValue(this.Text44_GetValue_End));
        }

        #region StiReport Designer generated code - do not modify
        /// <summary>
        /// Registers the dictionary variables, creates each component with its position in inches,
        /// links parents, wires events, then fills the band and page collections and the tb
        /// columns. Data1.Sort pairs each direction with the column after it: DATA descending, then
        /// ORD ascending, then NUMAR ascending. The start and end points inside PageHeader1 carry
        /// ReferenceToGuid values equal to the Guid of a page-level vertical line, tying each line
        /// to its two points. Changing one Guid without the other breaks that pairing.
        /// </summary>
        private void InitializeComponent()
        {
            this.tb = new Lista_facturi.tbDataSource();
            // 
            // Dictionary
            // 
            this.Dictionary.Variables.Add(new StiVariable("Category", "", "", "", typeof(string), "", true, false, false));
            this.Dictionary.Variables.Add(new StiVariable("Category", "vCif", "vCif", "", typeof(string), "", false, false, false));
            this.Dictionary.Variables.Add(new StiVariable("Category", "vDensoc", "vDensoc", "", typeof(string), "", false, false, false));
            this.Dictionary.Variables.Add(new StiVariable("Category", "pTitlu", "pTitlu", "", typeof(string), "", false, false, false));
            this.Dictionary.Variables.Add(new StiVariable("Category", "wSftExp", "wSftExp", "", typeof(string), "", false, false, false));
            this.Dictionary.Variables.Add(new StiVariable("Category", "pTipPart", "pTipPart", "", typeof(string), "", false, false, false));
            this.Dictionary.Variables.Add(new StiVariable("Category", "pColStare", "pColStare", "", typeof(string), "Stare", false, false, false));
            this.NeedsCompiling = false;
            // 
            // Text1_Sum
            // 
            this.Text1_Sum = new StiSumDecimalFunctionService();
            // 
            // vCif
            // 
            this.vCif = "";
            // 
            // vDensoc
            // 
            this.vDensoc = "";
            // 
            // pTitlu
            // 
            this.pTitlu = "";
            // 
            // wSftExp
            // 
            this.wSftExp = "";
            // 
            // pTipPart
            // 
            this.pTipPart = "";
            // 
            // pColStare
            // 
            this.pColStare = "Stare";
            // 
            // EngineVersion
            // 
            this.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2;
            // 
            // PreviewSettings
            // 
            this.PreviewSettings = 30281823;
            // 
            // ReferencedAssemblies
            // 
            this.ReferencedAssemblies = new string[] {
		"System.Dll",
		"System.Drawing.Dll",
		"System.Windows.Forms.Dll",
		"System.Data.Dll",
		"System.Xml.Dll",
		"Stimulsoft.Controls.Dll",
		"Stimulsoft.Base.Dll",
		"Stimulsoft.Report.Dll"};
            // 
            // ReportAlias
            // 
            this.ReportAlias = "Lista facturi";
            // 
            // ReportChanged
            // 
            this.ReportChanged = new System.DateTime(2024, 7, 20, 12, 48, 11, 141);
            // 
            // ReportCreated
            // 
            this.ReportCreated = new System.DateTime(2008, 12, 19, 13, 2, 38, 0);
            // 
            // ReportFile
            // 
            this.ReportFile = "D:\\b_teh\\gestiune_app\\reports\\stareEf.mrt";
            // 
            // ReportGuid
            // 
            this.ReportGuid = "e28126d60a424e50a9f8e6aff9f8df48";
            // 
            // ReportName
            // 
            this.ReportName = "Lista facturi";
            // 
            // ReportUnit
            // 
            this.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches;
            // 
            // ReportVersion
            // 
            this.ReportVersion = "2011.1.904";
            // 
            // ScriptLanguage
            // 
            this.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp;
            // 
            // Page1
            // 
            this.Page1 = new StiPage();
            this.Page1.Guid = "fe8ef520d51d44598185d65f0518b118";
            this.Page1.Name = "Page1";
            this.Page1.PageHeight = 11.69D;
            this.Page1.PageWidth = 8.27D;
            this.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4;
            this.Page1.TitleBeforeHeader = true;
            this.Page1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Page1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // ReportTitle1
            // 
            this.ReportTitle1 = new StiReportTitleBand();
            this.ReportTitle1.ClientRectangle = new RectangleD(0, 0.15, 7.79, 0.8);
            this.ReportTitle1.Name = "ReportTitle1";
            this.ReportTitle1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.ReportTitle1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // Text7
            // 
            this.Text7 = new StiText();
            this.Text7.ClientRectangle = new RectangleD(1.12, 0.41, 5.54, 0.2);
            this.Text7.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text7.Name = "Text7";
            this.Text7.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text7__GetValue);
            this.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text7.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text7.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text7.Font = new System.Drawing.Font("Arial", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text7.Guid = null;
            this.Text7.Interaction = null;
            this.Text7.Margins = new StiMargins(0, 0, 0, 0);
            this.Text7.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text7.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text46
            // 
            this.Text46 = new StiText();
            this.Text46.ClientRectangle = new RectangleD(0.09, 0.04, 4.42, 0.2);
            this.Text46.Name = "Text46";
            this.Text46.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text46__GetValue);
            this.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text46.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text46.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text46.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Bold);
            this.Text46.Guid = null;
            this.Text46.Interaction = null;
            this.Text46.Margins = new StiMargins(0, 0, 0, 0);
            this.Text46.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text46.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text47
            // 
            this.Text47 = new StiText();
            this.Text47.ClientRectangle = new RectangleD(0.11, 0.21, 1.49, 0.2);
            this.Text47.Name = "Text47";
            this.Text47.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text47__GetValue);
            this.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text47.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text47.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text47.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Bold);
            this.Text47.Guid = null;
            this.Text47.Interaction = null;
            this.Text47.Margins = new StiMargins(0, 0, 0, 0);
            this.Text47.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text47.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            this.ReportTitle1.Guid = null;
            this.ReportTitle1.Interaction = null;
            // 
            // PageFooter1
            // 
            this.PageFooter1 = new StiPageFooterBand();
            this.PageFooter1.ClientRectangle = new RectangleD(0, 11.14, 7.79, 0.15);
            this.PageFooter1.Name = "PageFooter1";
            this.PageFooter1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.PageFooter1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // Text44
            // 
            this.Text44 = new StiText();
            this.Text44.ClientRectangle = new RectangleD(0.75, -0.02, 2.05, 0.2);
            this.Text44.Name = "Text44";
            this.Text44.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text44__GetValue);
            this.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text44.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text44.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text44.Font = new System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Italic);
            this.Text44.Guid = null;
            this.Text44.Interaction = null;
            this.Text44.Margins = new StiMargins(0, 0, 0, 0);
            this.Text44.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text44.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text45
            // 
            this.Text45 = new StiText();
            this.Text45.ClientRectangle = new RectangleD(5.53, -0.02, 2.15, 0.15);
            this.Text45.Name = "Text45";
            this.Text45.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text45__GetValue);
            this.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text45.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text45.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text45.Font = new System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Italic);
            this.Text45.Guid = null;
            this.Text45.Interaction = null;
            this.Text45.Margins = new StiMargins(0, 0, 0, 0);
            this.Text45.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text45.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            this.PageFooter1.Guid = null;
            this.PageFooter1.Interaction = null;
            // 
            // PageHeader1
            // 
            this.PageHeader1 = new StiPageHeaderBand();
            this.PageHeader1.ClientRectangle = new RectangleD(0, 1.25, 7.79, 0.24);
            this.PageHeader1.Name = "PageHeader1";
            this.PageHeader1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.PageHeader1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // Text3
            // 
            this.Text3 = new StiText();
            this.Text3.ClientRectangle = new RectangleD(0.07, 0.03, 0.35, 0.17);
            this.Text3.Name = "Text3";
            this.Text3.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text3__GetValue);
            this.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text3.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text3.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text3.Font = new System.Drawing.Font("Arial", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text3.Guid = null;
            this.Text3.Interaction = null;
            this.Text3.Margins = new StiMargins(0, 0, 0, 0);
            this.Text3.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text3.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text4
            // 
            this.Text4 = new StiText();
            this.Text4.ClientRectangle = new RectangleD(0.43, 0.02, 2.08, 0.17);
            this.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text4.Name = "Text4";
            this.Text4.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text4__GetValue);
            this.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text4.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text4.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text4.Font = new System.Drawing.Font("Arial", 8f);
            this.Text4.Guid = null;
            this.Text4.Interaction = null;
            this.Text4.Margins = new StiMargins(0, 0, 0, 0);
            this.Text4.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text4.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text20
            // 
            this.Text20 = new StiText();
            this.Text20.ClientRectangle = new RectangleD(4.09, 0.02, 0.78, 0.16);
            this.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text20.Name = "Text20";
            this.Text20.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text20__GetValue);
            this.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text20.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text20.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text20.Font = new System.Drawing.Font("Arial", 8f);
            this.Text20.Guid = null;
            this.Text20.Interaction = null;
            this.Text20.Margins = new StiMargins(0, 0, 0, 0);
            this.Text20.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text20.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text19
            // 
            this.Text19 = new StiText();
            this.Text19.ClientRectangle = new RectangleD(2.5, 0.02, 0.91, 0.17);
            this.Text19.Guid = "1018f9a413934a56b8a62a5a77add810";
            this.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text19.Name = "Text19";
            this.Text19.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text19__GetValue);
            this.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text19.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text19.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text19.Font = new System.Drawing.Font("Arial", 8f);
            this.Text19.Interaction = null;
            this.Text19.Margins = new StiMargins(0, 0, 0, 0);
            this.Text19.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text19.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text12
            // 
            this.Text12 = new StiText();
            this.Text12.ClientRectangle = new RectangleD(5.66, 0.02, 2.1, 0.16);
            this.Text12.Guid = "c130f623a5ed4f22bdd82d326ac66cd7";
            this.Text12.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text12.Name = "Text12";
            this.Text12.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text12__GetValue);
            this.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text12.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text12.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text12.Font = new System.Drawing.Font("Arial", 8f);
            this.Text12.Interaction = null;
            this.Text12.Margins = new StiMargins(0, 0, 0, 0);
            this.Text12.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text12.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text14
            // 
            this.Text14 = new StiText();
            this.Text14.ClientRectangle = new RectangleD(4.92, 0.03, 0.7, 0.15);
            this.Text14.Guid = "58a1d5b7cf114925ae07154a94db185d";
            this.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text14.Name = "Text14";
            this.Text14.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text14__GetValue);
            this.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text14.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text14.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text14.Font = new System.Drawing.Font("Arial", 8f);
            this.Text14.Interaction = null;
            this.Text14.Margins = new StiMargins(0, 0, 0, 0);
            this.Text14.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text14.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text10
            // 
            this.Text10 = new StiText();
            this.Text10.ClientRectangle = new RectangleD(3.47, 0.02, 0.51, 0.17);
            this.Text10.Guid = "006e5cc340a24f31ac0b14e8e3a1f770";
            this.Text10.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text10.Name = "Text10";
            this.Text10.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text10__GetValue);
            this.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text10.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text10.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text10.Font = new System.Drawing.Font("Arial", 8f);
            this.Text10.Interaction = null;
            this.Text10.Margins = new StiMargins(0, 0, 0, 0);
            this.Text10.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text10.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // StartPointPrimitive3
            // 
            this.StartPointPrimitive3 = new StiStartPointPrimitive();
            this.StartPointPrimitive3.ClientRectangle = new RectangleD(0.39, 0, 0, 0);
            this.StartPointPrimitive3.Name = "StartPointPrimitive3";
            this.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00";
            this.StartPointPrimitive3.Guid = null;
            this.StartPointPrimitive3.Interaction = null;
            // 
            // EndPointPrimitive3
            // 
            this.EndPointPrimitive3 = new StiEndPointPrimitive();
            this.EndPointPrimitive3.ClientRectangle = new RectangleD(0.39, 0.19, 0, 0);
            this.EndPointPrimitive3.Name = "EndPointPrimitive3";
            this.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00";
            this.EndPointPrimitive3.Guid = null;
            this.EndPointPrimitive3.Interaction = null;
            // 
            // EndPointPrimitive5
            // 
            this.EndPointPrimitive5 = new StiEndPointPrimitive();
            this.EndPointPrimitive5.ClientRectangle = new RectangleD(3.45, 0.18, 0, 0);
            this.EndPointPrimitive5.Name = "EndPointPrimitive5";
            this.EndPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30";
            this.EndPointPrimitive5.Guid = null;
            this.EndPointPrimitive5.Interaction = null;
            // 
            // StartPointPrimitive6
            // 
            this.StartPointPrimitive6 = new StiStartPointPrimitive();
            this.StartPointPrimitive6.ClientRectangle = new RectangleD(4.89, 0, 0, 0);
            this.StartPointPrimitive6.Name = "StartPointPrimitive6";
            this.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115";
            this.StartPointPrimitive6.Guid = null;
            this.StartPointPrimitive6.Interaction = null;
            // 
            // EndPointPrimitive6
            // 
            this.EndPointPrimitive6 = new StiEndPointPrimitive();
            this.EndPointPrimitive6.ClientRectangle = new RectangleD(4.89, 0.19, 0, 0);
            this.EndPointPrimitive6.Name = "EndPointPrimitive6";
            this.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115";
            this.EndPointPrimitive6.Guid = null;
            this.EndPointPrimitive6.Interaction = null;
            // 
            // StartPointPrimitive11
            // 
            this.StartPointPrimitive11 = new StiStartPointPrimitive();
            this.StartPointPrimitive11.ClientRectangle = new RectangleD(2.5, 0.01, 0, 0);
            this.StartPointPrimitive11.Name = "StartPointPrimitive11";
            this.StartPointPrimitive11.ReferenceToGuid = "efb66216d9894f71955e110cc745858f";
            this.StartPointPrimitive11.Guid = null;
            this.StartPointPrimitive11.Interaction = null;
            // 
            // EndPointPrimitive11
            // 
            this.EndPointPrimitive11 = new StiEndPointPrimitive();
            this.EndPointPrimitive11.ClientRectangle = new RectangleD(2.5, 0.18, 0, 0);
            this.EndPointPrimitive11.Name = "EndPointPrimitive11";
            this.EndPointPrimitive11.ReferenceToGuid = "efb66216d9894f71955e110cc745858f";
            this.EndPointPrimitive11.Guid = null;
            this.EndPointPrimitive11.Interaction = null;
            // 
            // HorizontalLinePrimitive6
            // 
            this.HorizontalLinePrimitive6 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive6.ClientRectangle = new RectangleD(2.45, 0.19, 5.32, 0.01);
            this.HorizontalLinePrimitive6.Color = System.Drawing.Color.Black;
            this.HorizontalLinePrimitive6.Name = "HorizontalLinePrimitive6";
            this.HorizontalLinePrimitive6.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.HorizontalLinePrimitive6.Guid = null;
            this.HorizontalLinePrimitive6.Interaction = null;
            this.HorizontalLinePrimitive6.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // StartPointPrimitive25
            // 
            this.StartPointPrimitive25 = new StiStartPointPrimitive();
            this.StartPointPrimitive25.ClientRectangle = new RectangleD(5.63, 0, 0, 0);
            this.StartPointPrimitive25.Name = "StartPointPrimitive25";
            this.StartPointPrimitive25.ReferenceToGuid = "303e2def9797434a980904dca67f29a7";
            this.StartPointPrimitive25.Guid = null;
            this.StartPointPrimitive25.Interaction = null;
            // 
            // EndPointPrimitive25
            // 
            this.EndPointPrimitive25 = new StiEndPointPrimitive();
            this.EndPointPrimitive25.ClientRectangle = new RectangleD(5.63, 0.19, 0, 0);
            this.EndPointPrimitive25.Name = "EndPointPrimitive25";
            this.EndPointPrimitive25.ReferenceToGuid = "303e2def9797434a980904dca67f29a7";
            this.EndPointPrimitive25.Guid = null;
            this.EndPointPrimitive25.Interaction = null;
            // 
            // HorizontalLinePrimitive9
            // 
            this.HorizontalLinePrimitive9 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive9.ClientRectangle = new RectangleD(0.06, 0.19, 2.45, 0.01);
            this.HorizontalLinePrimitive9.Color = System.Drawing.Color.Black;
            this.HorizontalLinePrimitive9.Name = "HorizontalLinePrimitive9";
            this.HorizontalLinePrimitive9.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.HorizontalLinePrimitive9.Guid = null;
            this.HorizontalLinePrimitive9.Interaction = null;
            this.HorizontalLinePrimitive9.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // StartPointPrimitive1
            // 
            this.StartPointPrimitive1 = new StiStartPointPrimitive();
            this.StartPointPrimitive1.ClientRectangle = new RectangleD(0.06, 0, 0, 0);
            this.StartPointPrimitive1.Name = "StartPointPrimitive1";
            this.StartPointPrimitive1.ReferenceToGuid = "d9b799ee099349f29face907db78cd87";
            this.StartPointPrimitive1.Guid = null;
            this.StartPointPrimitive1.Interaction = null;
            // 
            // EndPointPrimitive1
            // 
            this.EndPointPrimitive1 = new StiEndPointPrimitive();
            this.EndPointPrimitive1.ClientRectangle = new RectangleD(0.06, 0.19, 0, 0);
            this.EndPointPrimitive1.Name = "EndPointPrimitive1";
            this.EndPointPrimitive1.ReferenceToGuid = "d9b799ee099349f29face907db78cd87";
            this.EndPointPrimitive1.Guid = null;
            this.EndPointPrimitive1.Interaction = null;
            // 
            // StartPointPrimitive2
            // 
            this.StartPointPrimitive2 = new StiStartPointPrimitive();
            this.StartPointPrimitive2.ClientRectangle = new RectangleD(4.07, 0, 0, 0);
            this.StartPointPrimitive2.Name = "StartPointPrimitive2";
            this.StartPointPrimitive2.ReferenceToGuid = "958feefab6bf43bf8c7f0dfa55d3c2f6";
            this.StartPointPrimitive2.Guid = null;
            this.StartPointPrimitive2.Interaction = null;
            // 
            // EndPointPrimitive2
            // 
            this.EndPointPrimitive2 = new StiEndPointPrimitive();
            this.EndPointPrimitive2.ClientRectangle = new RectangleD(4.07, 0.19, 0, 0);
            this.EndPointPrimitive2.Name = "EndPointPrimitive2";
            this.EndPointPrimitive2.ReferenceToGuid = "958feefab6bf43bf8c7f0dfa55d3c2f6";
            this.EndPointPrimitive2.Guid = null;
            this.EndPointPrimitive2.Interaction = null;
            // 
            // StartPointPrimitive4
            // 
            this.StartPointPrimitive4 = new StiStartPointPrimitive();
            this.StartPointPrimitive4.ClientRectangle = new RectangleD(7.77, 0, 0, 0);
            this.StartPointPrimitive4.Name = "StartPointPrimitive4";
            this.StartPointPrimitive4.ReferenceToGuid = "42792d0305a64acc8336faa4a01cd05c";
            this.StartPointPrimitive4.Guid = null;
            this.StartPointPrimitive4.Interaction = null;
            // 
            // EndPointPrimitive4
            // 
            this.EndPointPrimitive4 = new StiEndPointPrimitive();
            this.EndPointPrimitive4.ClientRectangle = new RectangleD(7.77, 0.18, 0, 0);
            this.EndPointPrimitive4.Name = "EndPointPrimitive4";
            this.EndPointPrimitive4.ReferenceToGuid = "42792d0305a64acc8336faa4a01cd05c";
            this.EndPointPrimitive4.Guid = null;
            this.EndPointPrimitive4.Interaction = null;
            // 
            // StartPointPrimitive5
            // 
            this.StartPointPrimitive5 = new StiStartPointPrimitive();
            this.StartPointPrimitive5.ClientRectangle = new RectangleD(3.41, -0.01, 0, 0);
            this.StartPointPrimitive5.Name = "StartPointPrimitive5";
            this.StartPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30";
            this.StartPointPrimitive5.Guid = null;
            this.StartPointPrimitive5.Interaction = null;
            // 
            // HorizontalLinePrimitive1
            // 
            this.HorizontalLinePrimitive1 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive1.ClientRectangle = new RectangleD(0.06, -0.01, 7.71, 0.01);
            this.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black;
            this.HorizontalLinePrimitive1.Guid = "b29d5fdcf8dc4040b9205417240e62bf";
            this.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1";
            this.HorizontalLinePrimitive1.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.HorizontalLinePrimitive1.Interaction = null;
            this.HorizontalLinePrimitive1.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.PageHeader1.Guid = null;
            this.PageHeader1.Interaction = null;
            // 
            // Data1
            // 
            this.Data1 = new StiDataBand();
            this.Data1.ClientRectangle = new RectangleD(0, 1.79, 7.79, 0.2);
            this.Data1.DataSourceName = "tb";
            this.Data1.FilterOn = false;
            this.Data1.Name = "Data1";
            this.Data1.Sort = new string[] {
		"DESC",
		"DATA",
		"ASC",
		"ORD",
		"ASC",
		"NUMAR"};
            this.Data1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Data1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Data1.BusinessObjectGuid = null;
            // 
            // Text60
            // 
            this.Text60 = new StiText();
            this.Text60.ClientRectangle = new RectangleD(5.62, -0.01, 2.17, 0.24);
            this.Text60.BeforePrint += new EventHandler(Text60_Conditions);
            this.Text60.Guid = "583a7e21b815463caef2d6ebe41b2f16";
            this.Text60.Name = "Text60";
            this.Text60.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text60__GetValue);
            this.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text60.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center;
            this.Text60.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text60.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text60.Font = new System.Drawing.Font("Arial", 6.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text60.Interaction = null;
            this.Text60.Margins = new StiMargins(0, 0, 0, 0);
            this.Text60.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text60.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text2
            // 
            this.Text2 = new StiText();
            this.Text2.ClientRectangle = new RectangleD(4.06, 0.02, 0.83, 0.15);
            this.Text2.Guid = "7ff3b9e442b3483baedc294f8ef1a2f4";
            this.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right;
            this.Text2.Name = "Text2";
            this.Text2.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text2__GetValue);
            this.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text2.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center;
            this.Text2.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text2.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text2.Font = new System.Drawing.Font("Arial", 8f);
            this.Text2.Interaction = null;
            this.Text2.Margins = new StiMargins(0, 0, 0, 0);
            this.Text2.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text2.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, true, false, " ");
            this.Text2.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text61
            // 
            this.Text61 = new StiText();
            this.Text61.ClientRectangle = new RectangleD(4.92, 0.01, 0.69, 0.15);
            this.Text61.Guid = "4437728c2e5b47c09ca3ef42141c7a5e";
            this.Text61.Name = "Text61";
            this.Text61.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text61__GetValue);
            this.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text61.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text61.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text61.Font = new System.Drawing.Font("Arial", 8f);
            this.Text61.Interaction = null;
            this.Text61.Margins = new StiMargins(0, 0, 0, 0);
            this.Text61.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text61.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text8
            // 
            this.Text8 = new StiText();
            this.Text8.ClientRectangle = new RectangleD(0.11, 0.01, 0.3, 0.15);
            this.Text8.Name = "Text8";
            this.Text8.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text8__GetValue);
            this.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text8.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text8.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text8.Font = new System.Drawing.Font("Arial", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text8.Guid = null;
            this.Text8.Interaction = null;
            this.Text8.Margins = new StiMargins(0, 0, 0, 0);
            this.Text8.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text8.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text31
            // 
            this.Text31 = new StiText();
            this.Text31.ClientRectangle = new RectangleD(2.52, 0.01, 0.87, 0.15);
            this.Text31.Guid = "b7cea74a9c4144bd96587ace3a6e9eb3";
            this.Text31.Name = "Text31";
            this.Text31.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text31__GetValue);
            this.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn;
            this.Text31.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center;
            this.Text31.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text31.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text31.Font = new System.Drawing.Font("Arial", 6.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text31.Interaction = null;
            this.Text31.Margins = new StiMargins(0, 0, 0, 0);
            this.Text31.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text31.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text9
            // 
            this.Text9 = new StiText();
            this.Text9.CanGrow = true;
            this.Text9.ClientRectangle = new RectangleD(0.44, 0.01, 2.06, 0.15);
            this.Text9.Guid = "db740e2756ec44d09ae2bce13b42b4f4";
            this.Text9.Name = "Text9";
            this.Text9.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text9__GetValue);
            this.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text9.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center;
            this.Text9.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text9.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text9.Font = new System.Drawing.Font("Arial", 8f);
            this.Text9.Interaction = null;
            this.Text9.Margins = new StiMargins(0, 0, 0, 0);
            this.Text9.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text9.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, true, false, " ");
            this.Text9.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text11
            // 
            this.Text11 = new StiText();
            this.Text11.ClientRectangle = new RectangleD(3.42, 0.01, 0.66, 0.15);
            this.Text11.Guid = "332e8e7ef7254a769ea2561c8a38db66";
            this.Text11.Name = "Text11";
            this.Text11.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text11__GetValue);
            this.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text11.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center;
            this.Text11.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text11.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text11.Font = new System.Drawing.Font("Arial", 8f);
            this.Text11.Interaction = null;
            this.Text11.Margins = new StiMargins(0, 0, 0, 0);
            this.Text11.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text11.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ");
            this.Text11.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            this.Data1.DataRelationName = null;
            this.Data1.Guid = null;
            this.Data1.Interaction = null;
            this.Data1.MasterComponent = null;
            // 
            // ReportSummaryBand1
            // 
            this.ReportSummaryBand1 = new StiReportSummaryBand();
            this.ReportSummaryBand1.ClientRectangle = new RectangleD(0, 2.29, 7.79, 0.3);
            this.ReportSummaryBand1.Name = "ReportSummaryBand1";
            this.ReportSummaryBand1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.ReportSummaryBand1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // Text1
            // 
            this.Text1 = new StiText();
            this.Text1.ClientRectangle = new RectangleD(3.69, 0.02, 1.21, 0.2);
            this.Text1.Guid = "934260f7662f4106a2a84a07b6a6dcd4";
            this.Text1.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right;
            this.Text1.Name = "Text1";
            this.Text1.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text1__GetValue);
            this.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text1.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center;
            this.Text1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text1.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text1.Interaction = null;
            this.Text1.Margins = new StiMargins(0, 0, 0, 0);
            this.Text1.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text1.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, true, false, " ");
            this.Text1.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text6
            // 
            this.Text6 = new StiText();
            this.Text6.ClientRectangle = new RectangleD(0.35, 0.01, 1.25, 0.2);
            this.Text6.Name = "Text6";
            this.Text6.GetValue += new Stimulsoft.Report.Events.StiGetValueEventHandler(this.Text6__GetValue);
            this.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression;
            this.Text6.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text6.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text6.Font = new System.Drawing.Font("Arial", 9f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text6.Guid = null;
            this.Text6.Interaction = null;
            this.Text6.Margins = new StiMargins(0, 0, 0, 0);
            this.Text6.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text6.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // HorizontalLinePrimitive2
            // 
            this.HorizontalLinePrimitive2 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive2.ClientRectangle = new RectangleD(0.27, 0.02, 7.48, 0.01);
            this.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black;
            this.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2";
            this.HorizontalLinePrimitive2.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.HorizontalLinePrimitive2.Guid = null;
            this.HorizontalLinePrimitive2.Interaction = null;
            this.HorizontalLinePrimitive2.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.ReportSummaryBand1.Guid = null;
            this.ReportSummaryBand1.Interaction = null;
            // 
            // VerticalLine2
            // 
            this.VerticalLine2 = new StiVerticalLinePrimitive();
            this.VerticalLine2.ClientRectangle = new RectangleD(0.39, 1.25, 0.01, 0.19);
            this.VerticalLine2.Color = System.Drawing.Color.Black;
            this.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00";
            this.VerticalLine2.Name = "VerticalLine2";
            this.VerticalLine2.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLine2.Interaction = null;
            this.VerticalLine2.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLine4
            // 
            this.VerticalLine4 = new StiVerticalLinePrimitive();
            this.VerticalLine4.ClientRectangle = new RectangleD(3.41, 1.24, 0.01, 0.19);
            this.VerticalLine4.Color = System.Drawing.Color.Black;
            this.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30";
            this.VerticalLine4.Name = "VerticalLine4";
            this.VerticalLine4.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLine4.Interaction = null;
            this.VerticalLine4.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLine5
            // 
            this.VerticalLine5 = new StiVerticalLinePrimitive();
            this.VerticalLine5.ClientRectangle = new RectangleD(4.89, 1.25, 0.01, 0.19);
            this.VerticalLine5.Color = System.Drawing.Color.Black;
            this.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115";
            this.VerticalLine5.Name = "VerticalLine5";
            this.VerticalLine5.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLine5.Interaction = null;
            this.VerticalLine5.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLine10
            // 
            this.VerticalLine10 = new StiVerticalLinePrimitive();
            this.VerticalLine10.ClientRectangle = new RectangleD(2.5, 1.26, 0.01, 0.17);
            this.VerticalLine10.Color = System.Drawing.Color.Black;
            this.VerticalLine10.Guid = "efb66216d9894f71955e110cc745858f";
            this.VerticalLine10.Name = "VerticalLine10";
            this.VerticalLine10.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLine10.Interaction = null;
            this.VerticalLine10.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLine12
            // 
            this.VerticalLine12 = new StiVerticalLinePrimitive();
            this.VerticalLine12.ClientRectangle = new RectangleD(6.4, 1.55, 0.01, 0);
            this.VerticalLine12.Color = System.Drawing.Color.Black;
            this.VerticalLine12.Guid = "2ff9b4c06d5142deb182de8deeb68279";
            this.VerticalLine12.Name = "VerticalLine12";
            this.VerticalLine12.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLine12.Interaction = null;
            this.VerticalLine12.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLinePrimitive16
            // 
            this.VerticalLinePrimitive16 = new StiVerticalLinePrimitive();
            this.VerticalLinePrimitive16.ClientRectangle = new RectangleD(5.63, 1.25, 0.01, 0.19);
            this.VerticalLinePrimitive16.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive16.Guid = "303e2def9797434a980904dca67f29a7";
            this.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16";
            this.VerticalLinePrimitive16.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive16.Interaction = null;
            this.VerticalLinePrimitive16.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // StartPointPrimitive13
            // 
            this.StartPointPrimitive13 = new StiStartPointPrimitive();
            this.StartPointPrimitive13.ClientRectangle = new RectangleD(6.4, 1.55, 0, 0);
            this.StartPointPrimitive13.Name = "StartPointPrimitive13";
            this.StartPointPrimitive13.ReferenceToGuid = "2ff9b4c06d5142deb182de8deeb68279";
            this.StartPointPrimitive13.Guid = null;
            this.StartPointPrimitive13.Interaction = null;
            // 
            // EndPointPrimitive13
            // 
            this.EndPointPrimitive13 = new StiEndPointPrimitive();
            this.EndPointPrimitive13.ClientRectangle = new RectangleD(6.41, 1.55, 0, 0);
            this.EndPointPrimitive13.Name = "EndPointPrimitive13";
            this.EndPointPrimitive13.ReferenceToGuid = "2ff9b4c06d5142deb182de8deeb68279";
            this.EndPointPrimitive13.Guid = null;
            this.EndPointPrimitive13.Interaction = null;
            // 
            // VerticalLinePrimitive1
            // 
            this.VerticalLinePrimitive1 = new StiVerticalLinePrimitive();
            this.VerticalLinePrimitive1.ClientRectangle = new RectangleD(0.06, 1.25, 0.01, 0.19);
            this.VerticalLinePrimitive1.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive1.Guid = "d9b799ee099349f29face907db78cd87";
            this.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1";
            this.VerticalLinePrimitive1.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive1.Interaction = null;
            this.VerticalLinePrimitive1.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLinePrimitive2
            // 
            this.VerticalLinePrimitive2 = new StiVerticalLinePrimitive();
            this.VerticalLinePrimitive2.ClientRectangle = new RectangleD(4.07, 1.25, 0.01, 0.19);
            this.VerticalLinePrimitive2.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive2.Guid = "958feefab6bf43bf8c7f0dfa55d3c2f6";
            this.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2";
            this.VerticalLinePrimitive2.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive2.Interaction = null;
            this.VerticalLinePrimitive2.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // VerticalLinePrimitive3
            // 
            this.VerticalLinePrimitive3 = new StiVerticalLinePrimitive();
            this.VerticalLinePrimitive3.ClientRectangle = new RectangleD(7.77, 1.25, 0.01, 0.18);
            this.VerticalLinePrimitive3.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive3.Guid = "42792d0305a64acc8336faa4a01cd05c";
            this.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3";
            this.VerticalLinePrimitive3.EndCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive3.Interaction = null;
            this.VerticalLinePrimitive3.StartCap = new StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // Page1
            // 
            this.Page1.ExcelSheetValue = null;
            this.Page1.Interaction = null;
            this.Page1.Margins = new StiMargins(0.39, 0.09, 0.01, 0.39);
            // 
            // Page1_Watermark
            // 
            this.Page1_Watermark = new StiWatermark();
            this.Page1_Watermark.ShowBehind = true;
            this.Page1_Watermark.Font = new System.Drawing.Font("Arial", 50f);
            this.Page1_Watermark.Image = null;
            this.Page1_Watermark.TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(255, 255, 192, 192));
            // 
            // Lista_facturi_PrinterSettings
            // 
            this.Lista_facturi_PrinterSettings = new StiPrinterSettings();
            this.PrinterSettings = this.Lista_facturi_PrinterSettings;
            // 
            // Page1.Report
            // 
            this.Page1.Report = this;
            this.Page1.Watermark = this.Page1_Watermark;
            // 
            // ReportTitle1.Page
            // 
            this.ReportTitle1.Page = this.Page1;
            // 
            // ReportTitle1.Parent
            // 
            this.ReportTitle1.Parent = this.Page1;
            // 
            // Text7.Page
            // 
            this.Text7.Page = this.Page1;
            // 
            // Text7.Parent
            // 
            this.Text7.Parent = this.ReportTitle1;
            // 
            // Text46.Page
            // 
            this.Text46.Page = this.Page1;
            // 
            // Text46.Parent
            // 
            this.Text46.Parent = this.ReportTitle1;
            // 
            // Text47.Page
            // 
            this.Text47.Page = this.Page1;
            // 
            // Text47.Parent
            // 
            this.Text47.Parent = this.ReportTitle1;
            // 
            // PageFooter1.Page
            // 
            this.PageFooter1.Page = this.Page1;
            // 
            // PageFooter1.Parent
            // 
            this.PageFooter1.Parent = this.Page1;
            // 
            // Text44.Page
            // 
            this.Text44.Page = this.Page1;
            // 
            // Text44.Parent
            // 
            this.Text44.Parent = this.PageFooter1;
            // 
            // Text45.Page
            // 
            this.Text45.Page = this.Page1;
            // 
            // Text45.Parent
            // 
            this.Text45.Parent = this.PageFooter1;
            // 
            // PageHeader1.Page
            // 
            this.PageHeader1.Page = this.Page1;
            // 
            // PageHeader1.Parent
            // 
            this.PageHeader1.Parent = this.Page1;
            // 
            // Text3.Page
            // 
            this.Text3.Page = this.Page1;
            // 
            // Text3.Parent
            // 
            this.Text3.Parent = this.PageHeader1;
            // 
            // Text4.Page
            // 
            this.Text4.Page = this.Page1;
            // 
            // Text4.Parent
            // 
            this.Text4.Parent = this.PageHeader1;
            // 
            // Text20.Page
            // 
            this.Text20.Page = this.Page1;
            // 
            // Text20.Parent
            // 
            this.Text20.Parent = this.PageHeader1;
            // 
            // Text19.Page
            // 
            this.Text19.Page = this.Page1;
            // 
            // Text19.Parent
            // 
            this.Text19.Parent = this.PageHeader1;
            // 
            // Text12.Page
            // 
            this.Text12.Page = this.Page1;
            // 
            // Text12.Parent
            // 
            this.Text12.Parent = this.PageHeader1;
            // 
            // Text14.Page
            // 
            this.Text14.Page = this.Page1;
            // 
            // Text14.Parent
            // 
            this.Text14.Parent = this.PageHeader1;
            // 
            // Text10.Page
            // 
            this.Text10.Page = this.Page1;
            // 
            // Text10.Parent
            // 
            this.Text10.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive3.Page
            // 
            this.StartPointPrimitive3.Page = this.Page1;
            // 
            // StartPointPrimitive3.Parent
            // 
            this.StartPointPrimitive3.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive3.Page
            // 
            this.EndPointPrimitive3.Page = this.Page1;
            // 
            // EndPointPrimitive3.Parent
            // 
            this.EndPointPrimitive3.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive5.Page
            // 
            this.EndPointPrimitive5.Page = this.Page1;
            // 
            // EndPointPrimitive5.Parent
            // 
            this.EndPointPrimitive5.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive6.Page
            // 
            this.StartPointPrimitive6.Page = this.Page1;
            // 
            // StartPointPrimitive6.Parent
            // 
            this.StartPointPrimitive6.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive6.Page
            // 
            this.EndPointPrimitive6.Page = this.Page1;
            // 
            // EndPointPrimitive6.Parent
            // 
            this.EndPointPrimitive6.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive11.Page
            // 
            this.StartPointPrimitive11.Page = this.Page1;
            // 
            // StartPointPrimitive11.Parent
            // 
            this.StartPointPrimitive11.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive11.Page
            // 
            this.EndPointPrimitive11.Page = this.Page1;
            // 
            // EndPointPrimitive11.Parent
            // 
            this.EndPointPrimitive11.Parent = this.PageHeader1;
            // 
            // HorizontalLinePrimitive6.Page
            // 
            this.HorizontalLinePrimitive6.Page = this.Page1;
            // 
            // HorizontalLinePrimitive6.Parent
            // 
            this.HorizontalLinePrimitive6.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive25.Page
            // 
            this.StartPointPrimitive25.Page = this.Page1;
            // 
            // StartPointPrimitive25.Parent
            // 
            this.StartPointPrimitive25.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive25.Page
            // 
            this.EndPointPrimitive25.Page = this.Page1;
            // 
            // EndPointPrimitive25.Parent
            // 
            this.EndPointPrimitive25.Parent = this.PageHeader1;
            // 
            // HorizontalLinePrimitive9.Page
            // 
            this.HorizontalLinePrimitive9.Page = this.Page1;
            // 
            // HorizontalLinePrimitive9.Parent
            // 
            this.HorizontalLinePrimitive9.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive1.Page
            // 
            this.StartPointPrimitive1.Page = this.Page1;
            // 
            // StartPointPrimitive1.Parent
            // 
            this.StartPointPrimitive1.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive1.Page
            // 
            this.EndPointPrimitive1.Page = this.Page1;
            // 
            // EndPointPrimitive1.Parent
            // 
            this.EndPointPrimitive1.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive2.Page
            // 
            this.StartPointPrimitive2.Page = this.Page1;
            // 
            // StartPointPrimitive2.Parent
            // 
            this.StartPointPrimitive2.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive2.Page
            // 
            this.EndPointPrimitive2.Page = this.Page1;
            // 
            // EndPointPrimitive2.Parent
            // 
            this.EndPointPrimitive2.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive4.Page
            // 
            this.StartPointPrimitive4.Page = this.Page1;
            // 
            // StartPointPrimitive4.Parent
            // 
            this.StartPointPrimitive4.Parent = this.PageHeader1;
            // 
            // EndPointPrimitive4.Page
            // 
            this.EndPointPrimitive4.Page = this.Page1;
            // 
            // EndPointPrimitive4.Parent
            // 
            this.EndPointPrimitive4.Parent = this.PageHeader1;
            // 
            // StartPointPrimitive5.Page
            // 
            this.StartPointPrimitive5.Page = this.Page1;
            // 
            // StartPointPrimitive5.Parent
            // 
            this.StartPointPrimitive5.Parent = this.PageHeader1;
            // 
            // HorizontalLinePrimitive1.Page
            // 
            this.HorizontalLinePrimitive1.Page = this.Page1;
            // 
            // HorizontalLinePrimitive1.Parent
            // 
            this.HorizontalLinePrimitive1.Parent = this.PageHeader1;
            // 
            // Data1.Page
            // 
            this.Data1.Page = this.Page1;
            // 
            // Data1.Parent
            // 
            this.Data1.Parent = this.Page1;
            // 
            // Text60.Page
            // 
            this.Text60.Page = this.Page1;
            // 
            // Text60.Parent
            // 
            this.Text60.Parent = this.Data1;
            // 
            // Text2.Page
            // 
            this.Text2.Page = this.Page1;
            // 
            // Text2.Parent
            // 
            this.Text2.Parent = this.Data1;
            // 
            // Text61.Page
            // 
            this.Text61.Page = this.Page1;
            // 
            // Text61.Parent
            // 
            this.Text61.Parent = this.Data1;
            // 
            // Text8.Page
            // 
            this.Text8.Page = this.Page1;
            // 
            // Text8.Parent
            // 
            this.Text8.Parent = this.Data1;
            // 
            // Text31.Page
            // 
            this.Text31.Page = this.Page1;
            // 
            // Text31.Parent
            // 
            this.Text31.Parent = this.Data1;
            // 
            // Text9.Page
            // 
            this.Text9.Page = this.Page1;
            // 
            // Text9.Parent
            // 
            this.Text9.Parent = this.Data1;
            // 
            // Text11.Page
            // 
            this.Text11.Page = this.Page1;
            // 
            // Text11.Parent
            // 
            this.Text11.Parent = this.Data1;
            // 
            // ReportSummaryBand1.Page
            // 
            this.ReportSummaryBand1.Page = this.Page1;
            // 
            // ReportSummaryBand1.Parent
            // 
            this.ReportSummaryBand1.Parent = this.Page1;
            // 
            // Text1.Page
            // 
            this.Text1.Page = this.Page1;
            // 
            // Text1.Parent
            // 
            this.Text1.Parent = this.ReportSummaryBand1;
            // 
            // Text6.Page
            // 
            this.Text6.Page = this.Page1;
            // 
            // Text6.Parent
            // 
            this.Text6.Parent = this.ReportSummaryBand1;
            // 
            // HorizontalLinePrimitive2.Page
            // 
            this.HorizontalLinePrimitive2.Page = this.Page1;
            // 
            // HorizontalLinePrimitive2.Parent
            // 
            this.HorizontalLinePrimitive2.Parent = this.ReportSummaryBand1;
            // 
            // VerticalLine2.Page
            // 
            this.VerticalLine2.Page = this.Page1;
            // 
            // VerticalLine2.Parent
            // 
            this.VerticalLine2.Parent = this.Page1;
            // 
            // VerticalLine4.Page
            // 
            this.VerticalLine4.Page = this.Page1;
            // 
            // VerticalLine4.Parent
            // 
            this.VerticalLine4.Parent = this.Page1;
            // 
            // VerticalLine5.Page
            // 
            this.VerticalLine5.Page = this.Page1;
            // 
            // VerticalLine5.Parent
            // 
            this.VerticalLine5.Parent = this.Page1;
            // 
            // VerticalLine10.Page
            // 
            this.VerticalLine10.Page = this.Page1;
            // 
            // VerticalLine10.Parent
            // 
            this.VerticalLine10.Parent = this.Page1;
            // 
            // VerticalLine12.Page
            // 
            this.VerticalLine12.Page = this.Page1;
            // 
            // VerticalLine12.Parent
            // 
            this.VerticalLine12.Parent = this.Page1;
            // 
            // VerticalLinePrimitive16.Page
            // 
            this.VerticalLinePrimitive16.Page = this.Page1;
            // 
            // VerticalLinePrimitive16.Parent
            // 
            this.VerticalLinePrimitive16.Parent = this.Page1;
            // 
            // StartPointPrimitive13.Page
            // 
            this.StartPointPrimitive13.Page = this.Page1;
            // 
            // StartPointPrimitive13.Parent
            // 
            this.StartPointPrimitive13.Parent = this.Page1;
            // 
            // EndPointPrimitive13.Page
            // 
            this.EndPointPrimitive13.Page = this.Page1;
            // 
            // EndPointPrimitive13.Parent
            // 
            this.EndPointPrimitive13.Parent = this.Page1;
            // 
            // VerticalLinePrimitive1.Page
            // 
            this.VerticalLinePrimitive1.Page = this.Page1;
            // 
            // VerticalLinePrimitive1.Parent
            // 
            this.VerticalLinePrimitive1.Parent = this.Page1;
            // 
            // VerticalLinePrimitive2.Page
            // 
            this.VerticalLinePrimitive2.Page = this.Page1;
            // 
            // VerticalLinePrimitive2.Parent
            // 
            this.VerticalLinePrimitive2.Parent = this.Page1;
            // 
            // VerticalLinePrimitive3.Page
            // 
            this.VerticalLinePrimitive3.Page = this.Page1;
            // 
            // VerticalLinePrimitive3.Parent
            // 
            this.VerticalLinePrimitive3.Parent = this.Page1;
            this.Data1.BeginRender += new EventHandler(this.Data1__BeginRender);
            this.Data1.EndRender += new EventHandler(this.Data1__EndRender);
            this.Data1.Rendering += new EventHandler(this.Data1__Rendering);
            this.EndRender += new EventHandler(this.Lista_facturiWordsToEnd__EndRender);
            this.AggregateFunctions = new object[] {
		this.Text1_Sum};
            this.ReportTitle1.Components.Clear();
            this.ReportTitle1.Components.AddRange(new StiComponent[] {
		this.Text7,
		this.Text46,
		this.Text47});
            this.PageFooter1.Components.Clear();
            this.PageFooter1.Components.AddRange(new StiComponent[] {
		this.Text44,
		this.Text45});
            this.PageHeader1.Components.Clear();
            this.PageHeader1.Components.AddRange(new StiComponent[] {
		this.Text3,
		this.Text4,
		this.Text20,
		this.Text19,
		this.Text12,
		this.Text14,
		this.Text10,
		this.StartPointPrimitive3,
		this.EndPointPrimitive3,
		this.EndPointPrimitive5,
		this.StartPointPrimitive6,
		this.EndPointPrimitive6,
		this.StartPointPrimitive11,
		this.EndPointPrimitive11,
		this.HorizontalLinePrimitive6,
		this.StartPointPrimitive25,
		this.EndPointPrimitive25,
		this.HorizontalLinePrimitive9,
		this.StartPointPrimitive1,
		this.EndPointPrimitive1,
		this.StartPointPrimitive2,
		this.EndPointPrimitive2,
		this.StartPointPrimitive4,
		this.EndPointPrimitive4,
		this.StartPointPrimitive5,
		this.HorizontalLinePrimitive1});
            this.Data1.Components.Clear();
            this.Data1.Components.AddRange(new StiComponent[] {
		this.Text60,
		this.Text2,
		this.Text61,
		this.Text8,
		this.Text31,
		this.Text9,
		this.Text11});
            this.ReportSummaryBand1.Components.Clear();
            this.ReportSummaryBand1.Components.AddRange(new StiComponent[] {
		this.Text1,
		this.Text6,
		this.HorizontalLinePrimitive2});
            this.Page1.Components.Clear();
            this.Page1.Components.AddRange(new StiComponent[] {
		this.ReportTitle1,
		this.PageFooter1,
		this.PageHeader1,
		this.Data1,
		this.ReportSummaryBand1,
		this.VerticalLine2,
		this.VerticalLine4,
		this.VerticalLine5,
		this.VerticalLine10,
		this.VerticalLine12,
		this.VerticalLinePrimitive16,
		this.StartPointPrimitive13,
		this.EndPointPrimitive13,
		this.VerticalLinePrimitive1,
		this.VerticalLinePrimitive2,
		this.VerticalLinePrimitive3});
            this.Pages.Clear();
            this.Pages.AddRange(new StiPage[] {
		this.Page1});
            this.tb.Columns.AddRange(new StiDataColumn[] {
		new StiDataColumn("DEN", "DEN", "DEN", System.Type.GetType("System.String")),
		new StiDataColumn("NUMAR", "NUMAR", "NUMAR", System.Type.GetType("System.String")),
		new StiDataColumn("DATA", "DATA", "DATA", System.Type.GetType("System.DateTime")),
		new StiDataColumn("SUMA", "SUMA", "SUMA", System.Type.GetType("System.Decimal")),
		new StiDataColumn("IDX", "IDX", "IDX", System.Type.GetType("System.String")),
		new StiDataColumn("STAREF", "STAREF", "STAREF", System.Type.GetType("System.String")),
		new StiDataColumn("ORD", "ORD", "ORD", System.Type.GetType("System.Int32"))});
            this.DataSources.Add(this.tb);
        }
        #endregion StiReport Designer generated code - do not modify
        /// <summary>
        /// Typed accessors over the "tb" table. The name passed to the base constructor must match
        /// Data1.DataSourceName and the "tb" prefix used in Text1's placeholder expression.
        /// </summary>
        public class tbDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            public tbDataSource() :
                base("tb", "tb")
            {
            }

            public virtual string DEN
            {
                get
                {
                    // Each property reads the current row's column by name and converts it with
                    // ChangeType. The column names must match those added to tb.Columns in
                    // InitializeComponent.
                    return (string)ChangeType(this["DEN"], typeof(string), true);
                }
            }

            public virtual string NUMAR
            {
                get
                {
                    return (string)ChangeType(this["NUMAR"], typeof(string), true);
                }
            }

            public virtual DateTime DATA
            {
                get
                {
                    return (DateTime)ChangeType(this["DATA"], typeof(DateTime), true);
                }
            }

            public virtual decimal SUMA
            {
                get
                {
                    // Feeds both the per-row Text2 cell and the running total in Data1__Rendering.
                    return (decimal)ChangeType(this["SUMA"], typeof(decimal), true);
                }
            }

            public virtual string IDX
            {
                get
                {
                    return (string)ChangeType(this["IDX"], typeof(string), true);
                }
            }

            public virtual string STAREF
            {
                get
                {
                    return (string)ChangeType(this["STAREF"], typeof(string), true);
                }
            }

            public virtual int ORD
            {
                get
                {
                    // Within this report, ORD is used only as the second sort key of Data1.
                    return (int)ChangeType(this["ORD"], typeof(int), true);
                }
            }
        }
    }
}
