/*
 * Builds a Stimulsoft report that lists rows grouped by subunit: a title, a page header of fixed
 * column captions, one line per selected row with five decimal amounts, a group footer with
 * subtotals, and a summary band with grand totals and four signature captions. GetValue handlers
 * fill each text from the public string variables or from the current row of the stat data source.
 * Totals are computed by hand: BeginRender handlers reset the decimal sum services,
 * Data1__Rendering adds each row's amounts, and EndRender handlers register methods that replace
 * deferred "#%#" placeholder text with the formatted sums. Page numbering is deferred the same
 * way, until the report's own EndRender handler runs.
 */
#pragma warning disable 1591

namespace Reports
{
    using System;
    using Stimulsoft.Base;
    using Stimulsoft.Base.Drawing;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Dialogs;
    using Stimulsoft.Report.Components;
    using Stimulsoft.Report.Dictionary;
    
    public partial class Lista_stat : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Report variables read only through the GetValue handlers: varTitlu fills the title,
        /// var_densoc and var_cf fill the name and fiscal-code lines in both the title and the
        /// footer, and wSemnat1 to wSemnat4 fill the four signature captions in the summary band.
        /// </summary>
        public string varTitlu;
        public string var_cf;
        public string var_densoc;
        public string wSemnat1;
        public string wSemnat2;
        public string wSemnat3;
        public string wSemnat4;
        public int wShowLuna;
        public bool var_NewPageGrp;
        public string vTxtSubgr;
        public string varLA;
        // Designer generated Code
        
        public StiPage Page1;
        public StiReportTitleBand ReportTitle1;
        public StiText Text7;
        public StiText Text46;
        public StiText Text47;
        public StiPageFooterBand PageFooter1;
        public StiText Text44;
        public StiText Text167;
        public StiText Text168;
        public StiText Text45;
        public StiPageHeaderBand PageHeader1;
        public StiText Text3;
        public StiText Text5;
        public StiText Text37;
        public StiText Text58;
        public StiText Text36;
        public StiText Text159;
        public StiText Text2;
        public StiText Text11;
        public StiText Text13;
        public StiText Text16;
        public StiStartPointPrimitive StartPointPrimitive3;
        public StiEndPointPrimitive EndPointPrimitive3;
        public StiStartPointPrimitive StartPointPrimitive14;
        public StiEndPointPrimitive EndPointPrimitive14;
        public StiStartPointPrimitive StartPointPrimitive15;
        public StiEndPointPrimitive EndPointPrimitive1;
        public StiEndPointPrimitive EndPointPrimitive15;
        public StiStartPointPrimitive StartPointPrimitive1;
        public StiStartPointPrimitive StartPointPrimitive5;
        public StiEndPointPrimitive EndPointPrimitive5;
        public StiStartPointPrimitive StartPointPrimitive6;
        public StiEndPointPrimitive EndPointPrimitive6;
        public StiGroupHeaderBand GroupHeader1;
        public StiPanel Panel1;
        public StiText Text90;
        public StiDataBand Data1;
        public StiText Text9;
        public StiText Text19;
        public StiText Text1;
        public StiText Text8;
        public StiText Text86;
        public StiText Text6;
        public StiText Text151;
        public StiText Text158;
        public StiText Text10;
        public StiText Text12;
        public StiText Text14;
        public StiText Text15;
        public StiHorizontalLinePrimitive HorizontalLine2;
        public StiStartPointPrimitive StartPointPrimitive2;
        public StiEndPointPrimitive EndPointPrimitive2;
        public StiStartPointPrimitive StartPointPrimitive18;
        public StiEndPointPrimitive EndPointPrimitive18;
        public StiStartPointPrimitive StartPointPrimitive19;
        public StiEndPointPrimitive EndPointPrimitive19;
        public StiStartPointPrimitive StartPointPrimitive29;
        public StiStartPointPrimitive StartPointPrimitive30;
        public StiEndPointPrimitive EndPointPrimitive30;
        public StiHorizontalLinePrimitive HorizontalLine1;
        public StiEndPointPrimitive EndPointPrimitive29;
        public StiStartPointPrimitive StartPointPrimitive4;
        public StiEndPointPrimitive EndPointPrimitive4;
        public StiStartPointPrimitive StartPointPrimitive7;
        public StiEndPointPrimitive EndPointPrimitive7;
        public StiGroupFooterBand GroupFooter1;
        public StiText Text89;
        public StiText Text99;
        public StiText Text126;
        /// <summary>
        /// Each Text*_Sum accumulator belongs to the StiText with the same prefix. It is reset in a
        /// BeginRender handler, fed one value per row in Data1__Rendering, and read back in that
        /// text's _GetValue_End method.
        /// </summary>
        public StiSumDecimalFunctionService Text126_Sum;
        public StiText Text153;
        public StiText Text17;
        public StiSumDecimalFunctionService Text17_Sum;
        public StiText Text18;
        public StiSumDecimalFunctionService Text18_Sum;
        public StiText Text20;
        public StiSumDecimalFunctionService Text20_Sum;
        public StiText Text21;
        public StiSumDecimalFunctionService Text21_Sum;
        public StiReportSummaryBand ReportSummaryBand1;
        public StiText Text4;
        public StiText Text64;
        public StiText Text65;
        public StiText Text66;
        public StiText Text67;
        public StiText Text69;
        public StiText Text179;
        /// <summary>
        /// These five sums belong to the summary band. They are reset in Data1__BeginRender rather
        /// than per group, so their values are not cleared between subunits.
        /// </summary>
        public StiSumDecimalFunctionService Text179_Sum;
        public StiText Text22;
        public StiSumDecimalFunctionService Text22_Sum;
        public StiText Text23;
        public StiSumDecimalFunctionService Text23_Sum;
        public StiText Text24;
        public StiSumDecimalFunctionService Text24_Sum;
        public StiText Text25;
        public StiSumDecimalFunctionService Text25_Sum;
        public StiHorizontalLinePrimitive HorizontalLinePrimitive1;
        public StiRectanglePrimitive Rectangle1;
        public StiVerticalLinePrimitive VerticalLine2;
        public StiVerticalLinePrimitive VerticalLine13;
        public StiVerticalLinePrimitive VerticalLine14;
        public StiVerticalLinePrimitive VerticalLine1;
        public StiVerticalLinePrimitive VerticalLine17;
        public StiVerticalLinePrimitive VerticalLine18;
        public StiVerticalLinePrimitive VerticalLine28;
        public StiVerticalLinePrimitive VerticalLine29;
        public StiVerticalLinePrimitive VerticalLinePrimitive1;
        public StiVerticalLinePrimitive VerticalLinePrimitive2;
        public StiVerticalLinePrimitive VerticalLinePrimitive3;
        public StiVerticalLinePrimitive VerticalLinePrimitive4;
        public StiWatermark Page1_Watermark;
        public Stimulsoft.Report.Print.StiPrinterSettings Lista_stat_PrinterSettings;
        /// <summary>
        /// Gives access to the current data row. Every data-bound handler reads its fields at the
        /// moment the handler fires, so a handler shows whichever row the engine is positioned on
        /// at that time.
        /// </summary>
        public statDataSource stat;

        /// <summary>
        /// Every handler below dereferences the component and sum fields, so those fields must be
        /// populated before rendering starts.
        /// </summary>
        public Lista_stat()
        {
            this.InitializeComponent();
        }

        public void Text7__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, varTitlu, true);
        }
        
        public void Text46__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, var_densoc, true);
        }
        
        public void Text47__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The same "Cod fiscal : " prefix and variable are used again by Text168 in the page
            // footer. Change both handlers together so the header and footer stay consistent.
            e.Value = "Cod fiscal : " + ToString(sender, var_cf, true);
        }
        
        public void Text44__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The "#%#" prefix marks this as a deferred expression. StoreToPrinted keeps the
            // placeholder on the printed copy of the component so that Text44_GetValue_End,
            // registered in Lista_statWordsToEnd__EndRender, can replace it later.
            e.Value = "#%#pagina {PageNumber}/{TotalPageCount}";
            e.StoreToPrinted = true;
        }
        
        public string Text44_GetValue_End(StiComponent sender)
        {
            // Concatenates the current page number and the total page count. For example, page 3
            // of 12 yields "pagina 3/12".
            return "pagina " + ToString(sender, this.PageNumber, true) + "/" + ToString(sender, this.TotalPageCount, true);
        }
        
        public void Text167__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Repeats the title band's company-name line (Text46) in the page footer.
            e.Value = ToString(sender, var_densoc, true);
        }
        
        public void Text168__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cod fiscal : " + ToString(sender, var_cf, true);
        }
        
        public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "(c) Exemplu SRL     www.exemplu.example";
        }
        
        public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Text3 through Text16 return fixed column captions for the page header. Changing a
            // caption means editing its literal here, and the data column beneath it is filled by
            // a separate handler.
            e.Value = "Nr.crt";
        }
        
        public void Text5__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Nume si Prenume";
        }
        
        public void Text37__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "REST PLATA";
        }
        
        public void Text58__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Marca / Functia";
        }
        
        public void Text36__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Semnatura";
        }
        
        public void Text159__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "CNP";
        }
        
        public void Text2__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Brut";
        }
        
        public void Text11__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Sanatate";
        }
        
        public void Text13__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Pensie";
        }
        
        public void Text16__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Impozit";
        }
        
        public void GroupHeader1__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            // This is the grouping value. When IDSUBUNIT differs from the previous row's value,
            // the current group closes, its footer prints, and a new header starts.
            e.Value = stat.IDSUBUNIT;
        }
        
        public void Text90__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Builds the group label from the subunit id and name. For example, id 7 with name
            // "Atelier" gives "7 - Atelier".
            e.Value = ToString(sender, stat.IDSUBUNIT, true) + " - " + ToString(sender, stat.DEN_SUBUNIT, true);
        }
        
        public void Data1__GetFilter(object sender, Stimulsoft.Report.Events.StiFilterEventArgs e)
        {
            // A row is printed only when both flags equal exactly 1. For example, ALES 1 with
            // ALES1 0, or any other value, excludes the row.
            e.Value = ((stat.ALES == 1) && (stat.ALES1 == 1));
        }
        
        public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Line is the engine's running row number within the band, so the third printed row
            // shows "3.".
            e.Value = ToString(sender, Line, true) + ".";
        }
        
        public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, stat.NUME, true);
        }
        
        public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, stat.MARCA, true);
        }
        
        public void Text8__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, stat.FUNCTIE, true);
        }
        
        public void Text86__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Every amount column follows this path: the raw field goes through CheckExcelValue,
            // then through the component's own TextFormat. Changing the number display therefore
            // means changing that component's format, not this code.
            e.Value = Text86.TextFormat.Format(CheckExcelValue(sender, stat.REST_PLATA));
        }
        
        public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Shows the same numbering as Text9, for a second cell on the same row.
            e.Value = ToString(sender, Line, true) + ".";
        }
        
        public void Text151__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints a run of slashes when CARD is greater than zero. A CARD of 0 or below gives
            // an empty string.
            e.Value = ToString(sender, IIF(stat.CARD > 0, "///////////////", ""), true);
        }
        
        public void Text158__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, stat.CNP, true);
        }
        
        public void Text10__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Formats the BRUT amount by the same CheckExcelValue and TextFormat path as Text86.
            // Text12, Text14 and Text15 do the same for SANATATE, PENSIE and IMPOZIT.
            e.Value = Text10.TextFormat.Format(CheckExcelValue(sender, stat.BRUT));
        }
        
        public void Text12__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = Text12.TextFormat.Format(CheckExcelValue(sender, stat.SANATATE));
        }
        
        public void Text14__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = Text14.TextFormat.Format(CheckExcelValue(sender, stat.PENSIE));
        }
        
        public void Text15__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = Text15.TextFormat.Format(CheckExcelValue(sender, stat.IMPOZIT));
        }
        
        public void Text89__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Total";
        }
        
        public void Text99__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Builds the same label as Text90, but in the group footer. It reads stat at footer
            // time, so it shows the subunit of the row the engine is positioned on when the footer
            // renders.
            e.Value = ToString(sender, stat.IDSUBUNIT, true) + " - " + ToString(sender, stat.DEN_SUBUNIT, true);
        }
        
        public void Text126__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The group subtotal placeholder. The "#%#" expression is stored on the printed copy,
            // and GroupHeader1__EndRender later replaces it with the value of Text126_Get
            // Value_End.
            e.Value = "#%#{Sum(Data1,stat.REST_PLATA)}";
            e.StoreToPrinted = true;
        }
        
        public string Text126_GetValue_End(StiComponent sender)
        {
            // Converts the accumulated sum to decimal through ChangeType and then
            // Convert.ToDecimal, passes it through CheckExcelValue, and formats it with Text126's
            // TextFormat. For example, a group whose rows sum to 4250.75 prints 4250.75 in that
            // format.
            return Text126.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text126_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text153__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Shows the Line value in parentheses in the group footer.
            e.Value = "(" + ToString(sender, Line, true) + ")";
        }
        
        public void Text17__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.BRUT)}";
            e.StoreToPrinted = true;
        }
        
        public string Text17_GetValue_End(StiComponent sender)
        {
            // Computes the same conversion and formatting chain as Text126_GetValue_End, applied
            // to the BRUT subtotal.
            return Text17.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text17_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text18__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.SANATATE)}";
            e.StoreToPrinted = true;
        }
        
        public string Text18_GetValue_End(StiComponent sender)
        {
            // Computes the same chain for the SANATATE subtotal.
            return Text18.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text18_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text20__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.PENSIE)}";
            e.StoreToPrinted = true;
        }
        
        public string Text20_GetValue_End(StiComponent sender)
        {
            // Computes the same chain for the PENSIE subtotal.
            return Text20.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text20_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text21__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.IMPOZIT)}";
            e.StoreToPrinted = true;
        }
        
        public string Text21_GetValue_End(StiComponent sender)
        {
            // Computes the same chain for the IMPOZIT subtotal.
            return Text21.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text21_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text4__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "TOTAL GENERAL";
        }
        
        public void Text64__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Shows the engine's LineThrough value in parentheses in the summary band, in the same
            // style as Text153 in the group footer.
            e.Value = "(" + ToString(sender, LineThrough, true) + ")";
        }
        
        public void Text65__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Text65 through Text69 print the four signature captions taken from wSemnat1 to
            // wSemnat4.
            e.Value = ToString(sender, wSemnat1, true);
        }
        
        public void Text66__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, wSemnat2, true);
        }
        
        public void Text67__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, wSemnat3, true);
        }
        
        public void Text69__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, wSemnat4, true);
        }
        
        public void Text179__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The grand-total counterpart of Text126. It is fed from Text179_Sum, which
            // Data1__BeginRender resets, and is resolved when Data1__EndRender registers
            // Text179_GetValue_End.
            e.Value = "#%#{Sum(Data1,stat.REST_PLATA)}";
            e.StoreToPrinted = true;
        }
        
        public string Text179_GetValue_End(StiComponent sender)
        {
            // Computes the same conversion chain as the group subtotals, over the sums reset in
            // Data1__BeginRender.
            return Text179.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text179_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text22__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.BRUT)}";
            e.StoreToPrinted = true;
        }
        
        public string Text22_GetValue_End(StiComponent sender)
        {
            // Computes the grand total for BRUT.
            return Text22.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text22_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text23__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.SANATATE)}";
            e.StoreToPrinted = true;
        }
        
        public string Text23_GetValue_End(StiComponent sender)
        {
            // Computes the grand total for SANATATE.
            return Text23.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text23_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text24__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.PENSIE)}";
            e.StoreToPrinted = true;
        }
        
        public string Text24_GetValue_End(StiComponent sender)
        {
            // Computes the grand total for PENSIE.
            return Text24.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text24_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text25__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,stat.IMPOZIT)}";
            e.StoreToPrinted = true;
        }
        
        public string Text25_GetValue_End(StiComponent sender)
        {
            // Computes the grand total for IMPOZIT.
            return Text25.TextFormat.Format(CheckExcelValue(sender, System.Convert.ToDecimal(ChangeType(Text25_Sum.GetValue(), typeof(decimal), true))));
        }
        
        /// <summary>
        /// Runs at the start of each group. Resetting the sums and clearing the texts makes every
        /// subtotal start from zero; without this step, the second group's footer would also
        /// include the first group's amounts.
        /// </summary>
        public void GroupHeader1__BeginRender(object sender, EventArgs e)
        {
            Text126_Sum.Init();
            Text126.TextValue = "";
            Text17_Sum.Init();
            Text17.TextValue = "";
            Text18_Sum.Init();
            Text18.TextValue = "";
            Text20_Sum.Init();
            Text20.TextValue = "";
            Text21_Sum.Init();
            Text21.TextValue = "";
        }
        
        /// <summary>
        /// Registers the _End methods so that the deferred "#%#" texts of the five subtotal cells
        /// are replaced with their formatted sums.
        /// </summary>
        public void GroupHeader1__EndRender(object sender, EventArgs e)
        {
            Text126.SetText(Text126_GetValue_End);
            Text17.SetText(Text17_GetValue_End);
            Text18.SetText(Text18_GetValue_End);
            Text20.SetText(Text20_GetValue_End);
            Text21.SetText(Text21_GetValue_End);
        }
        
        /// <summary>
        /// Resets the five summary sums and their texts when the data band starts. Because the
        /// group header handler does not touch them, they keep accumulating across groups.
        /// </summary>
        public void Data1__BeginRender(object sender, EventArgs e)
        {
            Text179_Sum.Init();
            Text179.TextValue = "";
            Text22_Sum.Init();
            Text22.TextValue = "";
            Text23_Sum.Init();
            Text23.TextValue = "";
            Text24_Sum.Init();
            Text24.TextValue = "";
            Text25_Sum.Init();
            Text25.TextValue = "";
        }
        
        /// <summary>
        /// Registers the _End methods that fill the five summary cells from their accumulated sums.
        /// </summary>
        public void Data1__EndRender(object sender, EventArgs e)
        {
            Text179.SetText(Text179_GetValue_End);
            Text22.SetText(Text22_GetValue_End);
            Text23.SetText(Text23_GetValue_End);
            Text24.SetText(Text24_GetValue_End);
            Text25.SetText(Text25_GetValue_End);
        }
        
        /// <summary>
        /// Each printed row adds its amounts to both sets of sums. For example, BRUT of 1000 and
        /// 2500 in subunit A and 500 in subunit B gives group subtotals of 3500 and 500 and a grand
        /// total of 4000. A new amount column needs a CalcItem call here for each of its sums.
        /// </summary>
        public void Data1__Rendering(object sender, EventArgs e)
        {
            Text126_Sum.CalcItem(stat.REST_PLATA);
            Text17_Sum.CalcItem(stat.BRUT);
            Text18_Sum.CalcItem(stat.SANATATE);
            Text20_Sum.CalcItem(stat.PENSIE);
            Text21_Sum.CalcItem(stat.IMPOZIT);
            Text179_Sum.CalcItem(stat.REST_PLATA);
            Text22_Sum.CalcItem(stat.BRUT);
            Text23_Sum.CalcItem(stat.SANATATE);
            Text24_Sum.CalcItem(stat.PENSIE);
            Text25_Sum.CalcItem(stat.IMPOZIT);
        }
        
        /// <summary>
        /// Registers Text44_GetValue_End at the end of the whole report's render. This step
        /// replaces the "#%#" page placeholder, and without it the placeholder text would remain on
        /// the page.
        /// </summary>
        public void Lista_statWordsToEnd__EndRender(object sender, EventArgs e)
        {
            Text44.SetText(Text44_GetValue_End);
        }
    }
}
