/*
 * Builds a yearly per-row report with one row per name from the tbm source: a name cell, twelve
 * value cells VAL1 to VAL12 and a TOTAL cell, plus a summary row of thirteen column sums. The
 * header and title text come from the GetValue handlers, and data cells are formatted through each
 * cell's own TextFormat. Summary cells use two stages: their first GetValue writes a "#%#"
 * placeholder with StoreToPrinted set, Data1__BeginRender resets every sum aggregator, and
 * Data1__EndRender swaps in the _End delegates that format the accumulated totals. The handlers
 * read the component fields, so construction has to populate them first.
 */
namespace Reports
{
    using System;
    using System.Data;
    using Microsoft.VisualBasic.CompilerServices;
    using Stimulsoft.Base.Drawing;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Components;
    using Stimulsoft.Report.Dictionary;
    using Stimulsoft.Report.Events;
    using Stimulsoft.Report.Export;
    using Stimulsoft.Report.Print;
    using Stimulsoft.Report.Units;

    public partial class Servicii_medicale : StiReport
    {
        /// <summary>
        /// Year text shown in the title by Text12__GetValue; it is a public field, so callers set
        /// it before rendering.
        /// </summary>
        public string var_an;
        /// <summary>
        /// Text printed on its own by Text14__GetValue in the report title band.
        /// </summary>
        public string var_densoc;
        /// <summary>
        /// Layout components the handlers write to or read from; the handlers reach them only
        /// through these fields.
        /// </summary>
        public StiPage Page1;
        public StiReportTitleBand ReportTitleBand1;
        public StiText Text14;
        public StiText Text12;
        public StiPageFooterBand PageFooter1;
        public StiText Text44;
        public StiText Text10;
        public StiPageHeaderBand PageHeaderBand1;
        public StiText Text4;
        public StiText Text28;
        public StiText Text33;
        public StiText Text23;
        public StiText Text24;
        public StiText Text2;
        public StiText Text3;
        public StiText Text7;
        public StiText Text8;
        public StiText Text16;
        public StiText Text19;
        public StiText Text21;
        public StiText Text22;
        public StiText Text25;
        /// <summary>
        /// Paired start and end point primitives, fourteen pairs, with no handler logic here.
        /// </summary>
        public StiStartPointPrimitive StartPointPrimitive1;
        public StiEndPointPrimitive EndPointPrimitive1;
        public StiStartPointPrimitive StartPointPrimitive2;
        public StiEndPointPrimitive EndPointPrimitive2;
        public StiStartPointPrimitive StartPointPrimitive3;
        public StiEndPointPrimitive EndPointPrimitive3;
        public StiStartPointPrimitive StartPointPrimitive4;
        public StiEndPointPrimitive EndPointPrimitive4;
        public StiStartPointPrimitive StartPointPrimitive5;
        public StiEndPointPrimitive EndPointPrimitive5;
        public StiStartPointPrimitive StartPointPrimitive6;
        public StiEndPointPrimitive EndPointPrimitive6;
        public StiStartPointPrimitive StartPointPrimitive7;
        public StiEndPointPrimitive EndPointPrimitive7;
        public StiStartPointPrimitive StartPointPrimitive8;
        public StiEndPointPrimitive EndPointPrimitive8;
        public StiStartPointPrimitive StartPointPrimitive9;
        public StiEndPointPrimitive EndPointPrimitive9;
        public StiStartPointPrimitive StartPointPrimitive10;
        public StiEndPointPrimitive EndPointPrimitive10;
        public StiStartPointPrimitive StartPointPrimitive11;
        public StiEndPointPrimitive EndPointPrimitive11;
        public StiStartPointPrimitive StartPointPrimitive12;
        public StiEndPointPrimitive EndPointPrimitive12;
        public StiStartPointPrimitive StartPointPrimitive13;
        public StiEndPointPrimitive EndPointPrimitive13;
        public StiStartPointPrimitive StartPointPrimitive14;
        public StiEndPointPrimitive EndPointPrimitive14;
        /// <summary>
        /// Data band whose render start and end events reset the summary aggregators and then
        /// attach the deferred total formatters.
        /// </summary>
        public StiDataBand Data1;
        public StiText Text30;
        public StiText Text1;
        public StiText Text5;
        public StiText Text6;
        public StiText Text9;
        public StiText Text11;
        public StiText Text13;
        public StiText Text15;
        public StiText Text17;
        public StiText Text18;
        public StiText Text20;
        public StiText Text26;
        public StiText Text27;
        public StiText Text29;
        public StiReportSummaryBand ReportSummaryBand1;
        public StiText Text31;
        /// <summary>
        /// Each StiSumDecimalFunctionService holds the running sum for the summary cell it is named
        /// after. It is reset in Data1__BeginRender and read in the matching _End method.
        /// </summary>
        public StiSumDecimalFunctionService Text31_Sum;
        public StiText Text32;
        public StiSumDecimalFunctionService Text32_Sum;
        public StiText Text34;
        public StiText Text35;
        public StiSumDecimalFunctionService Text35_Sum;
        public StiText Text36;
        public StiSumDecimalFunctionService Text36_Sum;
        public StiText Text37;
        public StiSumDecimalFunctionService Text37_Sum;
        public StiText Text38;
        public StiSumDecimalFunctionService Text38_Sum;
        public StiText Text39;
        public StiSumDecimalFunctionService Text39_Sum;
        public StiText Text40;
        public StiSumDecimalFunctionService Text40_Sum;
        public StiText Text41;
        public StiSumDecimalFunctionService Text41_Sum;
        public StiText Text42;
        public StiSumDecimalFunctionService Text42_Sum;
        public StiText Text43;
        public StiSumDecimalFunctionService Text43_Sum;
        public StiText Text45;
        public StiSumDecimalFunctionService Text45_Sum;
        public StiText Text46;
        public StiSumDecimalFunctionService Text46_Sum;
        /// <summary>
        /// Drawing primitives for the table frame and column separators; no code in this class
        /// reads them.
        /// </summary>
        public StiRectanglePrimitive RectanglePrimitive1;
        public StiVerticalLinePrimitive VerticalLinePrimitive9;
        public StiVerticalLinePrimitive VerticalLinePrimitive10;
        public StiVerticalLinePrimitive VerticalLinePrimitive11;
        public StiVerticalLinePrimitive VerticalLinePrimitive12;
        public StiVerticalLinePrimitive VerticalLinePrimitive13;
        public StiVerticalLinePrimitive VerticalLinePrimitive14;
        public StiVerticalLinePrimitive VerticalLinePrimitive1;
        public StiVerticalLinePrimitive VerticalLinePrimitive2;
        public StiVerticalLinePrimitive VerticalLinePrimitive3;
        public StiVerticalLinePrimitive VerticalLinePrimitive4;
        public StiVerticalLinePrimitive VerticalLinePrimitive5;
        public StiVerticalLinePrimitive VerticalLinePrimitive6;
        public StiVerticalLinePrimitive VerticalLinePrimitive7;
        public StiWatermark Page1_Watermark;
        public StiPrinterSettings Servicii_medicale_PrinterSettings;
        /// <summary>
        /// Current row of the data source; the Data1 cell handlers read NUMEM, VAL1 to VAL12 and
        /// TOTAL from it.
        /// </summary>
        public tbmDataSource tbm;

        /// <summary>
        /// Every handler below dereferences component fields such as Text30 or Text31_Sum, so
        /// InitializeComponent runs here before any rendering can call them.
        /// </summary>
        public Servicii_medicale() {
            this.InitializeComponent();
        }

        /// <summary>
        /// Passes var_densoc through the report's ToString helper with the sender component, so it
        /// is converted in the component's context before display.
        /// </summary>
        public void Text14__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.var_densoc, true);
        }

        /// <summary>
        /// Appends the year to a fixed title prefix. For example, var_an "2023" yields the prefix
        /// followed by "2023".
        /// </summary>
        public void Text12__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "CENTRALIZATOR PRESTATII MEDICI anul " + this.ToString(sender, this.var_an, true);
        }

        /// <summary>
        /// Page numbering is unknown on the first pass, so this writes a "#%#" placeholder.
        /// StoreToPrinted keeps it on the printed component so it can be recomputed later.
        /// </summary>
        public void Text44__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#pagina {PageNumber}/{TotalPageCount}";
            e.StoreToPrinted = true;
        }

        /// <summary>
        /// Builds the final footer text from PageNumber and TotalPageCount. On page 2 of 5 it
        /// returns "pagina 2/5".
        /// </summary>
        public string Text44_GetValue_End(StiComponent sender)
        {
            string a = "pagina " + this.ToString(sender, this.PageNumber, true) + "/" + this.ToString(sender, this.TotalPageCount, true);
            return a;
        }

        /// <summary>
        /// Fixed footer text, with no data dependency.
        /// </summary>
        public void Text10__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "(c) Contoso S.R.L.          www.vendor.example";
        }

        /// <summary>
        /// Static caption for the name column, above the NUMEM cells that Text1__GetValue fills.
        /// </summary>
        public void Text4__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Nume medic";
        }

        public void Text28__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Iunie";
        }

        /// <summary>
        /// This caption and the ones from Text2, Text3 and Text7 end with "\r\n", which the other
        /// month captions lack. Changing that alters their text content.
        /// </summary>
        public void Text33__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Ianuarie\r\n";
        }

        public void Text23__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "August";
        }

        public void Text24__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Septembrie";
        }

        public void Text2__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Februarie\r\n";
        }

        public void Text3__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Martie\r\n";
        }

        public void Text7__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Aprilie\r\n";
        }

        public void Text8__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Mai";
        }

        public void Text16__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Iulie";
        }

        public void Text19__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Octombrie";
        }

        public void Text21__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Noiembrie";
        }

        public void Text22__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Decembrie";
        }

        /// <summary>
        /// Caption for the header column above the row TOTAL cells filled by Text29__GetValue.
        /// </summary>
        public void Text25__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "TOTAL";
        }

        /// <summary>
        /// Each value cell from here to Text29 follows one pattern. It reads one tbm column, passes
        /// it through CheckExcelValue with the sender, and formats the result with that cell's own
        /// TextFormat. This one reads VAL1, and changing a cell's format object only affects that
        /// column.
        /// </summary>
        public void Text30__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text30.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL1));
        }

        /// <summary>
        /// The name cell is the only data cell not run through TextFormat. It uses plain ToString
        /// conversion of NUMEM.
        /// </summary>
        public void Text1__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.tbm.NUMEM, true);
        }

        public void Text5__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text5.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL2));
        }

        public void Text6__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text6.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL3));
        }

        public void Text9__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text9.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL4));
        }

        public void Text11__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text11.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL5));
        }

        public void Text13__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text13.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL6));
        }

        public void Text15__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text15.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL7));
        }

        public void Text17__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text17.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL8));
        }

        public void Text18__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text18.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL9));
        }

        public void Text20__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text20.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL10));
        }

        public void Text26__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text26.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL11));
        }

        public void Text27__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text27.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.VAL12));
        }

        /// <summary>
        /// Row TOTAL is read as stored in tbm and is not computed from VAL1 to VAL12 here.
        /// </summary>
        public void Text29__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text29.TextFormat.Format(this.CheckExcelValue(sender, this.tbm.TOTAL));
        }

        /// <summary>
        /// First stage of a summary cell. The "#%#" expression is a placeholder saved with
        /// StoreToPrinted, because the sum over Data1 is complete only after the band finishes.
        /// Data1__EndRender later replaces the text with Text31_GetValue_End.
        /// </summary>
        public void Text31__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL1)}";
            e.StoreToPrinted = true;
        }

        /// <summary>
        /// Second stage: turns the aggregated VAL1 sum into display text after Data1 has rendered.
        /// </summary>
        public string Text31_GetValue_End(StiComponent sender)
        {
            // The aggregator's result is converted to decimal through StiReport.ChangeType and
            // then Conversions.ToDecimal, so TextFormat always gets a decimal. For example, rows
            // of 1200.5 and 300 give 1500.5, which Text31's format then renders.
            string a = this.Text31.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text31_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Same two-stage pattern as Text31, for the VAL2 column sum backed by Text32_Sum.
        /// </summary>
        public void Text32__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL2)}";
            e.StoreToPrinted = true;
        }

        public string Text32_GetValue_End(StiComponent sender)
        {
            string a = this.Text32.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text32_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Static label for the summary row, placed among the sum cells but with no aggregator of
        /// its own.
        /// </summary>
        public void Text34__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "TOTAL:";
        }

        /// <summary>
        /// Summary placeholder for VAL3. From here through Text45 the numbering skips Text44, which
        /// is the page footer. Each cell's _Sum field must match its column or totals will be
        /// crossed.
        /// </summary>
        public void Text35__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL3)}";
            e.StoreToPrinted = true;
        }

        public string Text35_GetValue_End(StiComponent sender)
        {
            string a = this.Text35.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text35_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL4 sum. Its _End method reads Text36_Sum.
        /// </summary>
        public void Text36__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL4)}";
            e.StoreToPrinted = true;
        }

        public string Text36_GetValue_End(StiComponent sender)
        {
            string a = this.Text36.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text36_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL5 sum. Its _End method reads Text37_Sum.
        /// </summary>
        public void Text37__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL5)}";
            e.StoreToPrinted = true;
        }

        public string Text37_GetValue_End(StiComponent sender)
        {
            string a = this.Text37.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text37_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL6 sum, resolved later by Text38_GetValue_End.
        /// </summary>
        public void Text38__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL6)}";
            e.StoreToPrinted = true;
        }

        public string Text38_GetValue_End(StiComponent sender)
        {
            string a = this.Text38.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text38_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL7 sum, resolved later by Text39_GetValue_End.
        /// </summary>
        public void Text39__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL7)}";
            e.StoreToPrinted = true;
        }

        public string Text39_GetValue_End(StiComponent sender)
        {
            string a = this.Text39.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text39_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL8 sum, resolved later by Text40_GetValue_End.
        /// </summary>
        public void Text40__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL8)}";
            e.StoreToPrinted = true;
        }

        public string Text40_GetValue_End(StiComponent sender)
        {
            string a = this.Text40.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text40_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL9 sum, resolved later by Text41_GetValue_End.
        /// </summary>
        public void Text41__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL9)}";
            e.StoreToPrinted = true;
        }

        public string Text41_GetValue_End(StiComponent sender)
        {
            string a = this.Text41.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text41_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL10 sum, resolved later by Text42_GetValue_End.
        /// </summary>
        public void Text42__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL10)}";
            e.StoreToPrinted = true;
        }

        public string Text42_GetValue_End(StiComponent sender)
        {
            string a = this.Text42.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text42_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL11 sum, resolved later by Text43_GetValue_End.
        /// </summary>
        public void Text43__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL11)}";
            e.StoreToPrinted = true;
        }

        public string Text43_GetValue_End(StiComponent sender)
        {
            string a = this.Text43.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text43_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the VAL12 sum. Text45 is the twelfth value column's total, not the
        /// thirteenth.
        /// </summary>
        public void Text45__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.VAL12)}";
            e.StoreToPrinted = true;
        }

        public string Text45_GetValue_End(StiComponent sender)
        {
            string a = this.Text45.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text45_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Placeholder for the sum of the per-row TOTAL column, giving the grand total in the
        /// summary row.
        /// </summary>
        public void Text46__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,tbm.TOTAL)}";
            e.StoreToPrinted = true;
        }

        /// <summary>
        /// Grand total conversion. It uses the same decimal path as the column sums, so a
        /// non-numeric aggregator result fails here rather than in the data cells.
        /// </summary>
        public string Text46_GetValue_End(StiComponent sender)
        {
            string a = this.Text46.TextFormat.Format(this.CheckExcelValue(sender, Conversions.ToDecimal(StiReport.ChangeType(this.Text46_Sum.GetValue(), typeof(decimal), true))));
            return a;
        }

        /// <summary>
        /// Runs when Data1 starts rendering. It resets all thirteen summary aggregators so a new
        /// pass does not add onto totals from an earlier one.
        /// </summary>
        public void Data1__BeginRender(object sender, EventArgs e)
        {
            // Init zeroes the running sum. Clearing TextValue right after drops any text left from
            // a previous pass, so only the deferred value fills the cell.
            this.Text31_Sum.Init();
            this.Text31.TextValue = "";
            this.Text32_Sum.Init();
            this.Text32.TextValue = "";
            this.Text35_Sum.Init();
            this.Text35.TextValue = "";
            this.Text36_Sum.Init();
            this.Text36.TextValue = "";
            this.Text37_Sum.Init();
            this.Text37.TextValue = "";
            this.Text38_Sum.Init();
            this.Text38.TextValue = "";
            this.Text39_Sum.Init();
            this.Text39.TextValue = "";
            this.Text40_Sum.Init();
            this.Text40.TextValue = "";
            this.Text41_Sum.Init();
            this.Text41.TextValue = "";
            this.Text42_Sum.Init();
            this.Text42.TextValue = "";
            this.Text43_Sum.Init();
            this.Text43.TextValue = "";
            this.Text45_Sum.Init();
            this.Text45.TextValue = "";
            this.Text46_Sum.Init();
            this.Text46.TextValue = "";
        }

        /// <summary>
        /// Runs after Data1 has rendered all rows, when the aggregators hold final totals. Only
        /// then is each summary cell's text source switched to its _End method. Installing them
        /// before this point would format partial sums.
        /// </summary>
        public void Data1__EndRender(object sender, EventArgs e)
        {
            // SetText binds the delegate rather than a fixed string, so the value is computed from
            // the aggregator when the stored text is resolved. The thirteen bindings here must
            // stay paired with the thirteen Init calls in Data1__BeginRender.
            this.Text31.SetText(new StiGetValue(Text31_GetValue_End));
            this.Text32.SetText(new StiGetValue(Text32_GetValue_End));
            this.Text35.SetText(new StiGetValue(Text35_GetValue_End));
            this.Text36.SetText(new StiGetValue(Text36_GetValue_End));
            this.Text37.SetText(new StiGetValue(Text37_GetValue_End));
            this.Text38.SetText(new StiGetValue(Text38_GetValue_End));
            this.Text39.SetText(new StiGetValue(Text39_GetValue_End));
            this.Text40.SetText(new StiGetValue(Text40_GetValue_End));
            this.Text41.SetText(new StiGetValue(Text41_GetValue_End));
            this.Text42.SetText(new StiGetValue(Text42_GetValue_End));
            this.Text43.SetText(new StiGetValue(Text43_GetValue_End));
            this.Text45.SetText(new StiGetValue(Text45_GetValue_End));
            this.Text46.SetText(new StiGetValue(Text46_GetValue_End));
        }
    }
}
