/*
 * Builds a grouped document report on the Stimulsoft engine. Rows of the wtbl data source are
 * grouped by NR_DOC. Each group gets header labels and document fields, one line per row with
 * quantity, price, value and TVA amounts, and a footer with three decimal totals. The totals live
 * in sum services that GroupHeader1__BeginRender resets, DATA1__Rendering feeds once per row, and
 * GroupHeader1__EndRender binds to the *_GetValue_End formatters; for each group these must happen
 * in that order. The page counter is bound the same way by ReportWordsToEnd__EndRender once
 * rendering ends. A page break follows each group footer when var_NewPageGrp is 1, and
 * Report_EndRender drops the last rendered page when it holds exactly three components.
 */
namespace Reports
{
    public partial class Report : Stimulsoft.Report.StiReport
    {
        public string var_lunaRO;
        public string var_an;
        public string var_densoc;
        public string var_cf;
        public string var_perioada;
        public string var_titlu;
        public string w_dataOra;
        /// <summary>
        /// Compared with 1 in GroupFooter1_AfterPrint. Only that value forces a page break after
        /// each group; any other value, including the default 0, lets the next group continue on
        /// the same page.
        /// </summary>
        public int var_NewPageGrp;
        public Stimulsoft.Report.Components.StiPage Page1;
        public Stimulsoft.Report.Components.StiPageHeaderBand PageHeader1;
        public Stimulsoft.Report.Components.StiPageFooterBand PageFooter1;
        public Stimulsoft.Report.Components.StiText Text50;
        public Stimulsoft.Report.Components.StiText Text28;
        public Stimulsoft.Report.Components.StiText Text51;
        public Stimulsoft.Report.Components.StiGroupHeaderBand GroupHeader1;
        public Stimulsoft.Report.Components.StiText Text11;
        public Stimulsoft.Report.Components.StiText Text17;
        public Stimulsoft.Report.Components.StiText Text20;
        public Stimulsoft.Report.Components.StiText Text24;
        public Stimulsoft.Report.Components.StiText Text26;
        public Stimulsoft.Report.Components.StiText Text15;
        public Stimulsoft.Report.Components.StiText Text25;
        public Stimulsoft.Report.Components.StiText Text38;
        public Stimulsoft.Report.Components.StiText Text40;
        public Stimulsoft.Report.Components.StiText Text5;
        public Stimulsoft.Report.Components.StiText Text6;
        public Stimulsoft.Report.Components.StiText Text36;
        public Stimulsoft.Report.Components.StiText Text37;
        public Stimulsoft.Report.Components.StiText Text4;
        public Stimulsoft.Report.Components.StiText Text7;
        public Stimulsoft.Report.Components.StiText Text9;
        public Stimulsoft.Report.Components.StiText Text10;
        public Stimulsoft.Report.Components.StiText Text13;
        public Stimulsoft.Report.Components.StiText Text3;
        public Stimulsoft.Report.Components.StiText Text46;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLine8;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive18;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive16;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive27;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive17;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive28;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive18;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive37;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive20;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive45;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive47;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive23;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive1;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive2;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive4;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive27;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive36;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive37;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive45;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive46;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive47;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive48;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive49;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive50;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLine15;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive21;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive1;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive2;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive4;
        public Stimulsoft.Report.Components.StiDataBand Data1;
        public Stimulsoft.Report.Components.StiPanel Panel2;
        public Stimulsoft.Report.Components.StiText Text61;
        public Stimulsoft.Report.Components.StiPanel Panel1;
        public Stimulsoft.Report.Components.StiText Text18;
        public Stimulsoft.Report.Components.StiText Text19;
        public Stimulsoft.Report.Components.StiText Text45;
        public Stimulsoft.Report.Components.StiText Text47;
        public Stimulsoft.Report.Components.StiText Text60;
        public Stimulsoft.Report.Components.StiText Text12;
        public Stimulsoft.Report.Components.StiText Text62;
        public Stimulsoft.Report.Components.StiGroupFooterBand GroupFooter1;
        public Stimulsoft.Report.Components.StiText Text21;
        public Stimulsoft.Report.Components.StiText Text22;
        public Stimulsoft.Report.Components.StiText Text23;
        public Stimulsoft.Report.Components.StiText Text1;
        public Stimulsoft.Report.Components.StiText Text54;
        /// <summary>
        /// Accumulates the per-row value without TVA for the group total shown in Text54. It is
        /// reset in GroupHeader1__BeginRender, fed in DATA1__Rendering and read in
        /// Text54_GetValue_End.
        /// </summary>
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text54_Sum;
        public Stimulsoft.Report.Components.StiText Text16;
        /// <summary>
        /// Accumulates the per-row TVA amount for the group total shown in Text16, with the same
        /// reset, feed and read cycle as Text54_Sum.
        /// </summary>
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text16_Sum;
        public Stimulsoft.Report.Components.StiText Text53;
        /// <summary>
        /// Accumulates the per-row amount with TVA for the group total shown in Text53, with the
        /// same reset, feed and read cycle as Text54_Sum.
        /// </summary>
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text53_Sum;
        public Stimulsoft.Report.Components.StiText Text56;
        public Stimulsoft.Report.Components.StiText Text59;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLine17;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLine18;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive32;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive32;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive31;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive31;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive30;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive30;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLine6;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLine2;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive29;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive29;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine29;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine30;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine31;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine32;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive36;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive16;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive17;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive20;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive21;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive22;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive23;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive24;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive25;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive26;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine16;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine17;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine18;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine20;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine21;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine23;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine1;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine2;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine4;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive28;
        public Stimulsoft.Report.Components.StiWatermark Page1_Watermark;
        public Stimulsoft.Report.Print.StiPrinterSettings Report_PrinterSettings;
        /// <summary>
        /// Data source whose current row supplies every wtbl value the handlers read, so each
        /// handler sees whichever row the engine is positioned on when it runs.
        /// </summary>
        public Report.wtblDataSource wtbl;

        public Report()
        {
            this.InitializeComponent();
        }

        /// <summary>
        /// Страницы X из Y
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text50__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Only a placeholder is stored into the printed component. The shown text comes from
            // Text50_GetValue_End, which ReportWordsToEnd__EndRender binds after rendering,
            // because TotalPageCount is final only then.
            e.Value = "#%#pagina {PageNumber} din {TotalPageCount}";
            e.StoreToPrinted = true;
        }

        public string Text50_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // Example: the second page of a five-page result reads "pagina 2 din 5".
            string temp_result = "pagina " + this.ToString(sender, this.PageNumber, true) + " din " + this.ToString(sender, this.TotalPageCount, true);
            return temp_result;
        }

        public void Text28__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "(c) Northwind Data S.R.L.   www.vendor.example\r\n";

        }

        public void Text51__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "(c) Northwind Data S.R.L. ";

        }

        public void GroupHeader1__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            // The value returned here is the group condition. Consecutive rows with the same
            // NR_DOC therefore share one header, one footer and one set of totals.
            e.Value = this.wtbl.NR_DOC;

        }

        /// <summary>
        /// NR.
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text11__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "NR.";

        }

        /// <summary>
        /// CRT.
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text17__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "CRT.";

        }

        /// <summary>
        /// Denumirea materialelor
        /// 
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text20__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The trailing CRLF adds an empty second line to this header cell.
            e.Value = "Denumirea materialelor\r\n";

        }

        /// <summary>
        /// U.M.
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text24__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "U.M.";

        }

        /// <summary>
        /// CONT
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text26__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "CONT";

        }

        /// <summary>
        /// Cantitate
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text15__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cantitate";

        }

        /// <summary>
        /// P.U. livrare
        ///   fara TVA
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text25__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The CRLF splits the label over two lines, and the leading spaces indent the second
            // line.
            e.Value = "P.U. livrare\r\n  fara TVA";

        }

        /// <summary>
        /// Valoare totala
        ///    fara TVA
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text38__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Valoare totala\r\n   fara TVA";

        }

        /// <summary>
        /// TVA
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text40__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "TVA";

        }

        /// <summary>
        /// NUMAR DOCUMENT
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text5__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "NUMAR DOCUMENT";

        }

        /// <summary>
        /// DATA DOCUMENT
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "DATA DOCUMENT";

        }

        public void Text36__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // This is the same NR_DOC the group is keyed on, so it stays constant within a group.
            e.Value = this.ToString(sender, this.wtbl.NR_DOC, true);

        }

        public void Text37__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // DATA passes through CheckExcelValue and is then formatted by Text37's own
            // TextFormat. The date layout is therefore set on the component, not in this handler.
            e.Value = this.Text37.TextFormat.Format(this.CheckExcelValue(sender, this.wtbl.DATA));

        }

        /// <summary>
        /// COD FISCAL:
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text4__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "COD FISCAL:";

        }

        /// <summary>
        /// NOTA INTRARE PRODUCTIE
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text7__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "NOTA INTRARE PRODUCTIE";

        }

        /// <summary>
        /// GESTIUNEA
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "GESTIUNEA";

        }

        public void Text10__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Joins two row fields with " / ": for example, ID_GEST 4 and GS_DEN "A" give "4 / A".
            e.Value = this.ToString(sender, this.wtbl.ID_GEST, true) + " / " + this.ToString(sender, this.wtbl.GS_DEN, true);

        }

        public void Text13__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Comes from the report variable var_cf, not from the data row, so every group shows
            // the same value.
            e.Value = this.ToString(sender, this.var_cf, true);

        }

        /// <summary>
        /// UNITATEA:
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "UNITATEA:";
        }

        public void Text46__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Comes from var_densoc rather than the row, so it repeats unchanged on every group.
            e.Value = this.ToString(sender, this.var_densoc, true);

        }

        public void GroupHeader1_BeforePrint(object sender, System.EventArgs e)
        {

        }

        public void Text61__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.Line, true) + ".";

        }

        public void Text18__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Rows with ID_PROD 1 or 2 show a quantity of 0, and any other row shows CANTITATE
            // (ID_PROD 3 with CANTITATE 5 prints 5). The single | evaluates both comparisons but
            // gives the same result as ||.
            e.Value = this.Text18.TextFormat.Format(this.CheckExcelValue(sender, this.IIF(this.wtbl.ID_PROD == 1.0M | this.wtbl.ID_PROD == 2.0M, 0.0M, this.wtbl.CANTITATE)));

        }

        public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.wtbl.CONT_PROD, true);

        }

        public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Row TVA amount, the same expression DATA1__Rendering adds to Text16_Sum, so the
            // footer equals the sum of these printed values. For ID_PROD 2 it is CANTITATE itself.
            // Otherwise the net value is rounded to 2 decimals first and the TVA is computed from
            // it. Example: PRET_I 10.50, CANTITATE 3, P_TVA_I 19 gives 31.50 × 19 / 100 = 5.985.
            // Decimal Math.Round rounds midpoints to even, so the result is 5.98.
            e.Value = this.Text45.TextFormat.Format(this.CheckExcelValue(sender, this.IIF(this.wtbl.ID_PROD == 2.0M, this.wtbl.CANTITATE, System.Math.Round(decimal.Divide(decimal.Multiply(System.Math.Round(decimal.Multiply(this.wtbl.PRET_I, this.wtbl.CANTITATE), 2), this.wtbl.P_TVA_I), 100.0M), 2))));

        }

        public void Text47__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Row value without TVA, the same expression as the Text54_Sum item. For ID_PROD 1 it
            // is CANTITATE rounded to 2 decimals. Otherwise it is PRET_I × CANTITATE rounded with
            // midpoint-to-even, so 12.345 × 3 = 37.035 becomes 37.04.
            e.Value = this.Text47.TextFormat.Format(this.CheckExcelValue(sender, System.Math.Round(this.IIF(this.wtbl.ID_PROD == 1.0M, this.wtbl.CANTITATE, decimal.Multiply(this.wtbl.PRET_I, this.wtbl.CANTITATE)), 2)));

        }

        public void Text60__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The unit price is passed unrounded, so any limit on decimals comes only from
            // Text60's TextFormat.
            e.Value = this.Text60.TextFormat.Format(this.CheckExcelValue(sender, this.wtbl.PRET_I));

        }

        public void Text12__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.wtbl.DPRODUS, true);

        }

        public void Text62__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.wtbl.UM, true);

        }

        /// <summary>
        /// INTOCMIT
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text21__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "INTOCMIT";

        }

        /// <summary>
        /// GESTIONAR
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text22__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "GESTIONAR";

        }

        /// <summary>
        /// COMISIA DE RECEPTIE
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text23__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "COMISIA DE RECEPTIE";

        }

        /// <summary>
        /// TOTAL DOCUMENT : 
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "TOTAL DOCUMENT : ";
        }

        /// <summary>
        /// #%#{Sum(DATA1,Math.Round(IIF(wtbl.ID_PROD=1,wtbl.CANTITATE,wtbl.PRET_I*wtbl.CANTITATE),2))}
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text54__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // As with Text50, this expression string is only a stored placeholder. The printed
            // total comes from Text54_GetValue_End reading Text54_Sum after
            // GroupHeader1__EndRender rebinds the text. Editing the string alone does not change
            // the total, which is computed in DATA1__Rendering.
            e.Value = "#%#{Sum(DATA1,Math.Round(IIF(wtbl.ID_PROD=1,wtbl.CANTITATE,wtbl.PRET_I*wtbl.CANTITATE),2))}";
            e.StoreToPrinted = true;

        }

        public string Text54_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // Reads the group's accumulated Text54_Sum and coerces it to decimal through
            // ChangeType and then ToDecimal. It then applies CheckExcelValue and Text54's
            // TextFormat.
            string temp_result = this.Text54.TextFormat.Format(this.CheckExcelValue(sender, Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(Text54_Sum.GetValue(), typeof(decimal), true))));
            return temp_result;
        }

        /// <summary>
        /// #%#{Sum(DATA1,IIF(wtbl.ID_PROD=2,wtbl.CANTITATE,Math.Round(Math.Round(wtbl.PRET_I*wtbl.CANTITATE,2)*wtbl.P_TVA_I/100,2)))}
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text16__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Placeholder only; the printed TVA total is computed from Text16_Sum by
            // Text16_GetValue_End.
            e.Value = "#%#{Sum(DATA1,IIF(wtbl.ID_PROD=2,wtbl.CANTITATE,Math.Round(Math.Round(wtbl.PRET_I*wtbl.CANTITATE,2)*wtbl.P_TVA_I/100,2)))}";
            e.StoreToPrinted = true;

        }

        public string Text16_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // Same conversion and formatting path as Text54_GetValue_End, but it reads Text16_Sum
            // and uses Text16's format.
            string temp_result = this.Text16.TextFormat.Format(this.CheckExcelValue(sender, Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(Text16_Sum.GetValue(), typeof(decimal), true))));
            return temp_result;
        }

        /// <summary>
        /// #%#{Sum(DATA1,IIF((wtbl.ID_PROD=1)OR (wtbl.ID_PROD=2),wtbl.CANTITATE,Math.Round(Math.Round(wtbl.PRET_I*wtbl.CANTITATE,2)*(wtbl.P_TVA_I+100)/100,2)))}
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text53__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Placeholder only; the printed total with TVA is computed from Text53_Sum by
            // Text53_GetValue_End.
            e.Value = "#%#{Sum(DATA1,IIF((wtbl.ID_PROD=1)OR (wtbl.ID_PROD=2),wtbl.CANTITATE,Math.Round(Math.Round(wtbl.PRET_I*wtbl.CANTITATE,2)*(wtbl.P_TVA_I+100)/100,2)))}";
            e.StoreToPrinted = true;

        }

        public string Text53_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // Same conversion and formatting path as Text54_GetValue_End, but it reads Text53_Sum
            // and uses Text53's format.
            string temp_result = this.Text53.TextFormat.Format(this.CheckExcelValue(sender, Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(Text53_Sum.GetValue(), typeof(decimal), true))));
            return temp_result;
        }

        /// <summary>
        /// (Total cu tva
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text56__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Opens the bracket that Text59 closes around the total with TVA.
            e.Value = "(Total cu tva";

        }

        /// <summary>
        /// )
        /// </summary>
        /// <param name="sender">Источник события.</param>
        /// <param name="e">События EventArgs, содержащее данные.</param>
        public void Text59__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ")";

        }

        public void GroupFooter1_AfterPrint(object sender, System.EventArgs e)
        {
            // Runs after every group footer, including the last one. With the flag set, a page is
            // therefore also started after the final group. Report_EndRender removes the last
            // rendered page when it holds exactly three components.
            if (this.var_NewPageGrp == 1)
            {
                this.Engine.NewPage();
            }

        }

        public void Report_EndRender(object sender, System.EventArgs e)
        {
            // Takes the last page in RenderedPages, so this handler relies on at least one page
            // having been rendered.
            Stimulsoft.Report.Components.StiPage temp = ((Stimulsoft.Report.Components.StiPage)(base.RenderedPages.Items[(this.RenderedPages.Count - 1)]));
            // A last page holding exactly three components is removed, and any other count keeps
            // it. The count covers everything GetComponents returns for that page, so a layout
            // change that alters how many items such a page carries changes what this test
            // matches.
            if ((temp.GetComponents().Count == 3))
            {
                base.RenderedPages.RemoveAt((this.RenderedPages.Count - 1));
            }

        }

        public void GroupHeader1__BeginRender(object sender, System.EventArgs e)
        {
            // Resets all three accumulators and clears the totals' text at the start of each
            // group, so no group's totals include rows of the previous NR_DOC.
            this.Text54_Sum.Init();
            this.Text54.TextValue = "";
            this.Text16_Sum.Init();
            this.Text16.TextValue = "";
            this.Text53_Sum.Init();
            this.Text53.TextValue = "";

        }

        public void GroupHeader1__EndRender(object sender, System.EventArgs e)
        {
            // Binds the three footer texts to their _End formatters once the group has been
            // rendered, when each sum holds the group's rows.
            this.Text54.SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text54_GetValue_End));
            this.Text16.SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text16_GetValue_End));
            this.Text53.SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text53_GetValue_End));

        }

        public void DATA1__Rendering(object sender, System.EventArgs e)
        {
            // Runs once per data row, and each item repeats the formula of a row cell: Text47 for
            // Text54_Sum and Text45 for Text16_Sum. Changing one side without the other makes the
            // footer stop matching the printed rows.
            this.Text54_Sum.CalcItem(System.Math.Round(this.IIF(this.wtbl.ID_PROD == 1.0M, this.wtbl.CANTITATE, decimal.Multiply(this.wtbl.PRET_I, this.wtbl.CANTITATE)), 2));
            this.Text16_Sum.CalcItem(this.IIF(this.wtbl.ID_PROD == 2.0M, this.wtbl.CANTITATE, System.Math.Round(decimal.Divide(decimal.Multiply(System.Math.Round(decimal.Multiply(this.wtbl.PRET_I, this.wtbl.CANTITATE), 2), this.wtbl.P_TVA_I), 100.0M), 2)));
            // Amount with TVA per row: CANTITATE for ID_PROD 1 or 2; otherwise the rounded net
            // value times (P_TVA_I + 100) / 100, rounded again. Example: net 31.50 with P_TVA_I 19
            // gives 31.50 × 119 / 100 = 37.485, which rounds to even as 37.48. That equals the net
            // 31.50 plus the row TVA 5.98.
            this.Text53_Sum.CalcItem(this.IIF(this.wtbl.ID_PROD == 1.0M | this.wtbl.ID_PROD == 2.0M, this.wtbl.CANTITATE, System.Math.Round(decimal.Divide(decimal.Multiply(System.Math.Round(decimal.Multiply(this.wtbl.PRET_I, this.wtbl.CANTITATE), 2), decimal.Add(this.wtbl.P_TVA_I, 100.0M)), 100.0M), 2)));

        }

        public void ReportWordsToEnd__EndRender(object sender, System.EventArgs e)
        {
            // Binds the page counter only after the whole report has rendered, because
            // Text50_GetValue_End needs the final TotalPageCount.
            this.Text50.SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text50_GetValue_End));

        }
    }
}
