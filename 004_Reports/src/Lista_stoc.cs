/*
 * Defines a Stimulsoft report that lists rows of the wtbl data source on the Data1 band, with two
 * group levels: one keyed by wtbl.CONT_SUMA and one keyed by DENUMIRE joined with ID_CF. Handlers
 * named after the report's text components supply each component's value. Header texts come from
 * the public string fields, row texts come from wtbl's current row, and footer and summary texts
 * come from running decimal sums. Totals and the page counter are filled in two steps: a GetValue
 * handler stores a #%# placeholder with StoreToPrinted set, and a matching _GetValue_End method
 * later builds the final text from the sum service or the page counters.
 */
namespace Reports
{
	using System.Drawing.Drawing2D;
	using System;
	using System.Windows.Forms;
	using System.Drawing.Printing;
	using System.Data;
	using Stimulsoft.Base.Drawing;
	using Stimulsoft.Report;
	using Stimulsoft.Report.Print;
	using Stimulsoft.Report.Events;
	using Stimulsoft.Base;
	using Stimulsoft.Report.Dictionary;
	using Stimulsoft.Report.Options;
	using Stimulsoft.Report.Components;
	
	public partial class Lista_stoc : Stimulsoft.Report.StiReport
	{
        	/// <summary>
        	/// Report parameters that the header handlers read when their text is evaluated, so a
        	/// value assigned after rendering does not reach the output. These fields are plain
        	/// public strings with no default, and each one is passed through ToString before it is
        	/// printed.
        	/// </summary>
        	public String var_lunaRO;
			public String var_an;
			public String var_cf;
			public String var_densoc;
			public String vard;
			public Int32 wversDemo;
			public String varTitlCF;
			public String w_dataOra;
			public String LBL1;
        	public String LBL2;
        	public String LBL3;
        	public String LBL4;
			public String varAchit;
			public string varTitl2;

		/// <summary>
		/// Layout components that the handlers use directly, for example this.Text24.TextFormat in
		/// the row handlers. These fields must be populated before rendering, or those handlers
		/// fail on a null reference. The constructor populates them through InitializeComponent.
		/// </summary>
		public Stimulsoft.Report.Components.StiPage Page1;
		public Stimulsoft.Report.Components.StiReportTitleBand ReportTitle1;
		public Stimulsoft.Report.Components.StiText Text7;
		public Stimulsoft.Report.Components.StiText Text43;
		public Stimulsoft.Report.Components.StiText Text46;
		public Stimulsoft.Report.Components.StiText Text47;
		public Stimulsoft.Report.Components.StiText Text61;
		public Stimulsoft.Report.Components.StiPageFooterBand PageFooter1;
		public Stimulsoft.Report.Components.StiText Text44;
		public Stimulsoft.Report.Components.StiText Text45;
		public Stimulsoft.Report.Components.StiPageHeaderBand PageHeader1;
		public Stimulsoft.Report.Components.StiText Text5;
		public Stimulsoft.Report.Components.StiText Text19;
		public Stimulsoft.Report.Components.StiText Text20;
		public Stimulsoft.Report.Components.StiText Text21;
		public Stimulsoft.Report.Components.StiText Text42;
		public Stimulsoft.Report.Components.StiText Text4;
		public Stimulsoft.Report.Components.StiText Text18;
		public Stimulsoft.Report.Components.StiText Text22;
		public Stimulsoft.Report.Components.StiText Text1;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive2;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive2;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive3;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive3;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive5;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive5;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive1;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive7;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive7;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive8;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive8;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive9;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive9;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive11;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive11;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive1;
		public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive10;
		public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive10;
		public Stimulsoft.Report.Components.StiText Text30;
		public Stimulsoft.Report.Components.StiGroupHeaderBand GroupHeader2;
		public Stimulsoft.Report.Components.StiText Text14;
		public Stimulsoft.Report.Components.StiText Text34;
		public Stimulsoft.Report.Components.StiGroupHeaderBand GroupHeader1;
		public Stimulsoft.Report.Components.StiText Text11;
		public Stimulsoft.Report.Components.StiText Text15;
		public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive2;
		public Stimulsoft.Report.Components.StiDataBand Data1;
		public Stimulsoft.Report.Components.StiText Text9;
		public Stimulsoft.Report.Components.StiText Text24;
		public Stimulsoft.Report.Components.StiText Text49;
		public Stimulsoft.Report.Components.StiText Text41;
		public Stimulsoft.Report.Components.StiText Text39;
		public Stimulsoft.Report.Components.StiText Text8;
		public Stimulsoft.Report.Components.StiText Text23;
		public Stimulsoft.Report.Components.StiText Text25;
		public Stimulsoft.Report.Components.StiText Text2;
		public Stimulsoft.Report.Components.StiText Text28;
		public Stimulsoft.Report.Components.StiGroupFooterBand GroupFooter1;
		public Stimulsoft.Report.Components.StiText Text12;
		public Stimulsoft.Report.Components.StiText Text13;
		public Stimulsoft.Report.Components.StiText Text51;
		/// <summary>
		/// Each _Sum service is paired with the text component of the same prefix. The matching
		/// _GetValue_End method reads the service's accumulated total and formats it with that
		/// component's TextFormat.
		/// </summary>
		public StiSumDecimalFunctionService Text51_Sum;
		public Stimulsoft.Report.Components.StiText Text36;
		public StiSumDecimalFunctionService Text36_Sum;
		public Stimulsoft.Report.Components.StiText Text37;
		public StiSumDecimalFunctionService Text37_Sum;
		public Stimulsoft.Report.Components.StiText Text38;
		public StiSumDecimalFunctionService Text38_Sum;
		public Stimulsoft.Report.Components.StiText Text48;
		public StiSumDecimalFunctionService Text48_Sum;
		public Stimulsoft.Report.Components.StiText Text3;
		public StiSumDecimalFunctionService Text3_Sum;
		public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive1;
		public Stimulsoft.Report.Components.StiGroupFooterBand GroupFooter2;
		public Stimulsoft.Report.Components.StiText Text16;
		public Stimulsoft.Report.Components.StiText Text17;
		public Stimulsoft.Report.Components.StiText Text53;
		public StiSumDecimalFunctionService Text53_Sum;
		public Stimulsoft.Report.Components.StiText Text6;
		public StiSumDecimalFunctionService Text6_Sum;
		public Stimulsoft.Report.Components.StiText Text10;
		public StiSumDecimalFunctionService Text10_Sum;
		public Stimulsoft.Report.Components.StiText Text29;
		public StiSumDecimalFunctionService Text29_Sum;
		public Stimulsoft.Report.Components.StiText Text50;
		public StiSumDecimalFunctionService Text50_Sum;
		public Stimulsoft.Report.Components.StiText Text26;
		public StiSumDecimalFunctionService Text26_Sum;
		public Stimulsoft.Report.Components.StiReportSummaryBand ReportSummary1;
		public Stimulsoft.Report.Components.StiText Text58;
		public StiSumDecimalFunctionService Text58_Sum;
		public Stimulsoft.Report.Components.StiText Text31;
		public StiSumDecimalFunctionService Text31_Sum;
		public Stimulsoft.Report.Components.StiText Text32;
		public StiSumDecimalFunctionService Text32_Sum;
		public Stimulsoft.Report.Components.StiText Text33;
		public StiSumDecimalFunctionService Text33_Sum;
		public Stimulsoft.Report.Components.StiText Text52;
		public StiSumDecimalFunctionService Text52_Sum;
		public Stimulsoft.Report.Components.StiText Text54;
		public Stimulsoft.Report.Components.StiText Text27;
		public StiSumDecimalFunctionService Text27_Sum;
		public Stimulsoft.Report.Components.StiRectanglePrimitive Rectangle1;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine1;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine2;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine4;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLinePrimitive2;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLinePrimitive3;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLinePrimitive4;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLinePrimitive6;
		public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLinePrimitive5;
		public Stimulsoft.Report.Components.StiWatermark Page1_Watermark;
		public Stimulsoft.Report.Print.StiPrinterSettings Lista_scadentar_PrinterSettings;
		/// <summary>
		/// Data source for the current row. Every row, group and footer handler reads its fields at
		/// the moment the engine evaluates that handler, so the values belong to whichever row is
		/// current at that point.
		/// </summary>
		public Lista_stoc.wtblDataSource wtbl;

	/// <summary>
	/// Runs InitializeComponent first, so that the component fields, sum services and wtbl exist
	/// before any handler can run.
	/// </summary>
	public Lista_stoc()
	{
		this.InitializeComponent();
	}

        /// <summary>
        /// Builds the final page counter from PageNumber and TotalPageCount. This happens in an
        /// _End step because the total page count is only known after all pages have been laid out.
        /// For example, page 3 of 7 yields "pagina 3/7".
        /// </summary>
        public string Text44_GetValue_End(StiComponent sender)
		{
		    return "pagina " + ToString(sender, this.PageNumber, true) + "/" + ToString(sender, this.TotalPageCount, true);
		}
                
        public void Text7__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Joins the fixed prefix, varTitlCF and vard. Note the two spaces before vard. For
            // example, varTitlCF "A" and vard "B" give "SCADENTAR A la  B".
            e.Value = "SCADENTAR " + ToString(sender, this.varTitlCF, true) + " la  " + ToString(sender, this.vard, true);
        }

        public void Text43__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.w_dataOra, true);
        }

        public void Text46__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.var_densoc, true);
        }

        public void Text47__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cod fiscal : " + ToString(sender, this.var_cf, true);
        }

        public void Text61__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.varTitl2, true);
        }

        public void Text44__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The #%# prefix marks this text as an expression that is resolved later rather than
            // printed as-is. The expression mirrors the text that Text44_GetValue_End returns.
            e.Value = "#%#pagina {PageNumber}/{TotalPageCount}";
            // StoreToPrinted keeps the placeholder in the rendered page so the final value can
            // replace it once TotalPageCount is available. Without it, the counter would be
            // printed before the last page is known.
            e.StoreToPrinted = true;
        }
        public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Fixed footer text ending in a carriage return and line feed. The text is the same on
            // every page because no field is read.
            e.Value = "(c) Example Software S.R.L.   www.software.example\r\n";
        }

        public void Text5__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Numar doc.";
        }

        public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Unlike the fixed captions such as "Numar doc." and "De achitat", four column
            // captions come from LBL1 to LBL4. Each is read when the header is evaluated, so those
            // captions can differ between runs of the same layout.
            e.Value = ToString(sender, this.LBL1, true);
        }

        public void Text20__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.LBL2, true);
        }

        public void Text21__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.LBL3, true);
        }

        public void Text42__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "De achitat";
        }

        public void Text4__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Data Factura";
        }

        public void Text18__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Data scadenta";
        }

        public void Text22__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.LBL4, true);
        }

        public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Restante";
        }

        public void Text30__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints wtbl.S_PLIN through ToString. Text28 prints the same field, so changing one
            // does not change the other.
            e.Value = ToString(sender, this.wtbl.S_PLIN, true);
        }

        public void GroupHeader2__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            // Group condition for GroupHeader2. Consecutive rows with an equal CONT_SUMA stay in
            // one group, and a new group starts whenever the value changes from one row to the
            // next.
            e.Value = this.wtbl.CONT_SUMA;
        }

        public void Text14__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "CONT : ";
        }

        public void Text34__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.wtbl.CONT_SUMA, true);
        }

        public void GroupHeader1__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            // Group condition for GroupHeader1, which concatenates DENUMIRE with the text of
            // ID_CF. Rows that share DENUMIRE but differ in ID_CF therefore fall into separate
            // groups. For example, "X" with 12 gives the key "X12".
            e.Value = this.wtbl.DENUMIRE + this.wtbl.ID_CF.ToString();
        }

        public void Text11__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.wtbl.DENUMIRE, true);
        }

        public void Text15__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // ToString is applied to ID_CF directly here, while the group key uses
            // ID_CF.ToString(). The printed text and the grouping key are therefore produced by
            // different calls.
            e.Value = ToString(sender, this.wtbl.ID_CF, true);
        }

        public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.wtbl.NUMAR, true);
        }

        public void Text24__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The raw field passes through CheckExcelValue and then through Text24's own
            // TextFormat. The date or number pattern shown is the one set on the component, not
            // one chosen here.
            e.Value = this.Text24.TextFormat.Format(CheckExcelValue(sender, this.wtbl.DATAS));
        }

        public void Text49__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text49.TextFormat.Format(CheckExcelValue(sender, this.wtbl.DATA));
        }

        public void Text41__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Same pattern as the other row values: the component's TextFormat decides how
            // wtbl.DEACH is printed. A format change on Text41 alone alters only this column.
            e.Value = this.Text41.TextFormat.Format(CheckExcelValue(sender, this.wtbl.DEACH));
        }

        public void Text39__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text39.TextFormat.Format(CheckExcelValue(sender, this.wtbl.S1));
        }
        
        public void Text8__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text8.TextFormat.Format(CheckExcelValue(sender, this.wtbl.S2));
        }

        public void Text23__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text23.TextFormat.Format(CheckExcelValue(sender, this.wtbl.S3));
        }

        public void Text25__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text25.TextFormat.Format(CheckExcelValue(sender, this.wtbl.S4));
        }

        public void Text2__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Formats wtbl.RESTANTA with Text2's TextFormat. The column totals in the footers and
            // the summary sum this same field through their own services.
            e.Value =this.Text2.TextFormat.Format(CheckExcelValue(sender,this.wtbl.RESTANTA));
        }

        public void Text28__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.wtbl.S_PLIN, true);
        }

        public void Text12__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "TOTAL: ";
        }

        public void Text13__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Footer label that reads wtbl.DENUMIRE at the moment the footer is evaluated. It
            // therefore shows the name from the row that is current then, not a value stored when
            // the group began.
            e.Value = ToString(sender, this.wtbl.DENUMIRE, true);
        }

        public void Text51__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Placeholder for the total of wtbl.S1 over Data1. The printed number comes from
            // Text51_GetValue_End, not from this string.
            e.Value = "#%#{Sum(Data1,(wtbl.S1))}";
            e.StoreToPrinted = true;
        }
        public string Text51_GetValue_End(StiComponent sender)
        {
            // Converts the accumulated sum to decimal in two steps, ChangeType and then
            // Convert.ToDecimal, before CheckExcelValue and Text51's TextFormat are applied. For
            // example, rows with 10.5 and 4.5 give 15, printed as "15.00" under a two-decimal
            // format.
            return this.Text51.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text51_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text36__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S2))}";
            e.StoreToPrinted = true;
        }
        public string Text36_GetValue_End(StiComponent sender)
        {
            return this.Text36.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text36_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text37__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S3))}";
            e.StoreToPrinted = true;
        }
        public string Text37_GetValue_End(StiComponent sender)
        {
            return this.Text37.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text37_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text38__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S4))}";
            e.StoreToPrinted = true;
        }
        public string Text38_GetValue_End(StiComponent sender)
        {
            return this.Text38.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text38_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text48__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Same expression form as the other totals, but without parentheses around wtbl.DEACH.
            // The parentheses do not change what is summed.
            e.Value = "#%#{Sum(Data1,wtbl.DEACH)}";
            e.StoreToPrinted = true;
        }
        public string Text48_GetValue_End(StiComponent sender)
        {
            return this.Text48.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text48_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.RESTANTA))}";
            e.StoreToPrinted = true;
        }
        public string Text3_GetValue_End(StiComponent sender)
        {
            return this.Text3.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text3_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text16__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Labels the footer whose totals follow. Text17 next to it repeats wtbl.CONT_SUMA,
            // read from the row current when the footer is evaluated.
            e.Value = "TOTAL CONT : ";
        }

        public void Text17__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.wtbl.CONT_SUMA, true);
        }

        public void Text53__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Identical text to Text51 and Text58. Any difference between these three totals comes
            // from their separate Sum services, not from this expression.
            e.Value = "#%#{Sum(Data1,(wtbl.S1))}";
            e.StoreToPrinted = true;
        }
        public string Text53_GetValue_End(StiComponent sender)
        {
            // Reads Text53_Sum and formats it with Text53's TextFormat. Each total owns its own
            // sum service, so resetting or accumulating one does not touch the others.
            return this.Text53.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text53_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S2))}";
            e.StoreToPrinted = true;
        }
        public string Text6_GetValue_End(StiComponent sender)
        {
            return this.Text6.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text6_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text10__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S3))}";
            e.StoreToPrinted = true;
        }
        public string Text10_GetValue_End(StiComponent sender)
        {
            return this.Text10.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text10_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text29__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S4))}";
            e.StoreToPrinted = true;
        }
        public string Text29_GetValue_End(StiComponent sender)
        {
            return this.Text29.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text29_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text50__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Deferred total of wtbl.DEACH. Text50_GetValue_End resolves it from Text50_Sum in the
            // same way as the other column totals.
            e.Value = "#%#{Sum(Data1,wtbl.DEACH)}";
            e.StoreToPrinted = true;
        }
        public string Text50_GetValue_End(StiComponent sender)
        {
            return this.Text50.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text50_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text26__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.RESTANTA))}";
            e.StoreToPrinted = true;
        }
        public string Text26_GetValue_End(StiComponent sender)
        {
            return this.Text26.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text26_Sum.GetValue(), typeof(decimal), true))));
        }
		
        public void Text58__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Placeholder for the total of wtbl.S1, resolved by Text58_GetValue_End from
            // Text58_Sum.
            e.Value = "#%#{Sum(Data1,(wtbl.S1))}";
            e.StoreToPrinted = true;
        }
        public string Text58_GetValue_End(StiComponent sender)
        {
            return this.Text58.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text58_Sum.GetValue(), typeof(decimal), true))));
        }
        
        public void Text31__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S2))}";
            e.StoreToPrinted = true;
        }
        public string Text31_GetValue_End(StiComponent sender)
        {
            // Same conversion chain as the other totals: ChangeType to decimal, Convert.ToDecimal,
            // CheckExcelValue, then Text31's TextFormat.
            return this.Text31.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text31_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text32__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S3))}";
            e.StoreToPrinted = true;
        }
        public string Text32_GetValue_End(StiComponent sender)
        {
            return this.Text32.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text32_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text33__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(Data1,(wtbl.S4))}";
            e.StoreToPrinted = true;
        }
        public string Text33_GetValue_End(StiComponent sender)
        {
            return this.Text33.TextFormat.Format(CheckExcelValue(sender, Convert.ToDecimal(ChangeType(Text33_Sum.GetValue(), typeof(decimal), true))));
        }

        public void Text52__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Stores the deferred expression for the DEACH total with StoreToPrinted set, so the
            // placeholder stays in the rendered output until a final value replaces it.
            e.Value = "#%#{Sum(Data1,wtbl.DEACH)}";
            e.StoreToPrinted = true;
        }
	}
}
