/*
 * Defines a Stimulsoft report whose event handlers supply the text printed by its title, header,
 * footer, group and data components. The title handlers read string fields set on the report
 * instance, while the column-header handlers return fixed labels. Group and data handlers read the
 * current row of the wtbl data source: DATA and NR_REZERVA serve as group values, and NR_REZERVA,
 * DENUMIRE, MIC_DEJUN and PRANZ are printed per row. Condition handlers switch off a component for
 * rows after the first and for zero MIC_DEJUN or PRANZ values. The page counter is deferred so
 * that it can show the total page count.
 */
namespace Reports
{
    using System;
    using System.Drawing;
    using System.Drawing.Drawing2D;
    using System.Drawing.Printing;
    using Stimulsoft.Base;
    using Stimulsoft.Base.Context;
    using Stimulsoft.Base.Drawing;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Components;
    using Stimulsoft.Report.Dictionary;
    using Stimulsoft.Report.Events;
    using Stimulsoft.Report.Export;
    using Stimulsoft.Report.Print;

    public partial class Report : StiReport
    {
        /// <summary>
        /// String inputs that only the title-band handlers below read, each passed through ToString
        /// for the component that asked; var_lunaRO and var_an are not read by any handler in this
        /// class.
        /// </summary>
        public string var_lunaRO;
        public string var_an;
        public string var_densoc;
        public string var_titlu;
        public string var_DenGest;
        public string vUser;
        /// <summary>
        /// Report components whose values come from the matching TextN__GetValue or
        /// TextN_Conditions methods below; the line primitives only draw borders and have no
        /// handlers here.
        /// </summary>
        public StiPage Page1;
        public StiReportTitleBand ReportTitle1;
        public StiText Text7;
        public StiText Text46;
        public StiText Text23;
        public StiText Text59;
        public StiText Text47;
        public StiPageFooterBand PageFooter1;
        public StiText Text50;
        public StiText Text51;
        public StiPageHeaderBand PageHeader1;
        public StiText Text20;
        public StiText Text15;
        public StiText Text2;
        public StiText Text8;
        public StiText Text34;
        public StiText Text35;
        public StiText Text28;
        public StiText Text11;
        public StiText Text26;
        public StiText Text48;
        public StiText Text10;
        public StiText Text54;
        public StiText Text63;
        public StiText Text68;
        public StiText Text14;
        public StiText Text69;
        public StiText Text70;
        public StiText Text78;
        public StiText Text79;
        public StiText Text80;
        public StiText Text5;
        public StiStartPointPrimitive StartPointPrimitive27;
        public StiEndPointPrimitive EndPointPrimitive17;
        public StiStartPointPrimitive StartPointPrimitive47;
        public StiStartPointPrimitive StartPointPrimitive49;
        public StiEndPointPrimitive EndPointPrimitive25;
        public StiHorizontalLinePrimitive HorizontalLine15;
        public StiStartPointPrimitive StartPointPrimitive1;
        public StiEndPointPrimitive EndPointPrimitive1;
        public StiStartPointPrimitive StartPointPrimitive2;
        public StiEndPointPrimitive EndPointPrimitive2;
        public StiStartPointPrimitive StartPointPrimitive18;
        public StiEndPointPrimitive EndPointPrimitive16;
        public StiHorizontalLinePrimitive HorizontalLine8;
        public StiHorizontalLinePrimitive HorizontalLinePrimitive2;
        public StiStartPointPrimitive StartPointPrimitive4;
        public StiEndPointPrimitive EndPointPrimitive4;
        public StiStartPointPrimitive StartPointPrimitive6;
        public StiStartPointPrimitive StartPointPrimitive13;
        public StiEndPointPrimitive EndPointPrimitive13;
        public StiHorizontalLinePrimitive HorizontalLinePrimitive1;
        public StiStartPointPrimitive StartPointPrimitive3;
        public StiEndPointPrimitive EndPointPrimitive3;
        public StiStartPointPrimitive StartPointPrimitive31;
        public StiEndPointPrimitive EndPointPrimitive22;
        public StiStartPointPrimitive StartPointPrimitive8;
        public StiEndPointPrimitive EndPointPrimitive8;
        public StiStartPointPrimitive StartPointPrimitive11;
        public StiEndPointPrimitive EndPointPrimitive11;
        public StiStartPointPrimitive StartPointPrimitive7;
        public StiEndPointPrimitive EndPointPrimitive7;
        public StiEndPointPrimitive EndPointPrimitive23;
        public StiStartPointPrimitive StartPointPrimitive5;
        public StiEndPointPrimitive EndPointPrimitive5;
        public StiStartPointPrimitive StartPointPrimitive12;
        public StiEndPointPrimitive EndPointPrimitive12;
        public StiEndPointPrimitive EndPointPrimitive6;
        public StiStartPointPrimitive StartPointPrimitive35;
        public StiEndPointPrimitive EndPointPrimitive30;
        public StiStartPointPrimitive StartPointPrimitive37;
        public StiEndPointPrimitive EndPointPrimitive31;
        public StiStartPointPrimitive StartPointPrimitive38;
        public StiEndPointPrimitive EndPointPrimitive32;
        public StiGroupHeaderBand GroupHeader1;
        public StiText Text4;
        public StiGroupHeaderBand GroupHeaderBand1;
        public StiHorizontalLinePrimitive HorizontalLinePrimitive3;
        public StiDataBand Data1;
        public StiText Text18;
        public StiText Text12;
        public StiText Text38;
        public StiText Text40;
        public StiText Text44;
        public StiText Text45;
        public StiText Text36;
        public StiText Text53;
        public StiText Text19;
        public StiText Text21;
        public StiText Text22;
        public StiText Text25;
        public StiText Text60;
        public StiText Text64;
        public StiText Text65;
        public StiText Text71;
        public StiText Text74;
        public StiText Text75;
        public StiText Text81;
        public StiText Text82;
        public StiText Text83;
        public StiEndPointPrimitive EndPointPrimitive27;
        public StiEndPointPrimitive EndPointPrimitive28;
        public StiEndPointPrimitive EndPointPrimitive36;
        public StiEndPointPrimitive EndPointPrimitive37;
        public StiEndPointPrimitive EndPointPrimitive45;
        public StiEndPointPrimitive EndPointPrimitive46;
        public StiEndPointPrimitive EndPointPrimitive47;
        public StiEndPointPrimitive EndPointPrimitive48;
        public StiEndPointPrimitive EndPointPrimitive49;
        public StiEndPointPrimitive EndPointPrimitive50;
        public StiStartPointPrimitive StartPointPrimitive28;
        public StiStartPointPrimitive StartPointPrimitive29;
        public StiStartPointPrimitive StartPointPrimitive32;
        public StiStartPointPrimitive StartPointPrimitive14;
        public StiStartPointPrimitive StartPointPrimitive33;
        public StiStartPointPrimitive StartPointPrimitive15;
        public StiStartPointPrimitive StartPointPrimitive30;
        public StiStartPointPrimitive StartPointPrimitive19;
        public StiStartPointPrimitive StartPointPrimitive10;
        public StiStartPointPrimitive StartPointPrimitive9;
        public StiEndPointPrimitive EndPointPrimitive14;
        public StiEndPointPrimitive EndPointPrimitive15;
        public StiStartPointPrimitive StartPointPrimitive34;
        public StiEndPointPrimitive EndPointPrimitive21;
        public StiEndPointPrimitive EndPointPrimitive18;
        public StiEndPointPrimitive EndPointPrimitive9;
        public StiEndPointPrimitive EndPointPrimitive10;
        public StiEndPointPrimitive EndPointPrimitive19;
        public StiEndPointPrimitive EndPointPrimitive20;
        public StiEndPointPrimitive EndPointPrimitive29;
        public StiEndPointPrimitive EndPointPrimitive24;
        public StiEndPointPrimitive EndPointPrimitive26;
        public StiStartPointPrimitive StartPointPrimitive39;
        public StiEndPointPrimitive EndPointPrimitive33;
        public StiStartPointPrimitive StartPointPrimitive40;
        public StiEndPointPrimitive EndPointPrimitive34;
        public StiStartPointPrimitive StartPointPrimitive41;
        public StiEndPointPrimitive EndPointPrimitive35;
        public StiStartPointPrimitive StartPointPrimitive42;
        public StiEndPointPrimitive EndPointPrimitive38;
        public StiStartPointPrimitive StartPointPrimitive44;
        public StiEndPointPrimitive EndPointPrimitive40;
        public StiStartPointPrimitive StartPointPrimitive43;
        public StiEndPointPrimitive EndPointPrimitive39;
        public StiGroupFooterBand GroupFooterBand1;
        public StiGroupFooterBand GroupFooter1;
        public StiText Text1;
        public StiText Text6;
        public StiText Text13;
        /// <summary>
        /// Each TextN_Sum field pairs a decimal sum aggregate with the TextN field declared just
        /// before it; no method in this class reads these fields directly.
        /// </summary>
        public StiSumDecimalFunctionService Text13_Sum;
        public StiText Text16;
        public StiSumDecimalFunctionService Text16_Sum;
        public StiText Text27;
        public StiSumDecimalFunctionService Text27_Sum;
        public StiText Text29;
        public StiSumDecimalFunctionService Text29_Sum;
        public StiText Text37;
        public StiSumDecimalFunctionService Text37_Sum;
        public StiText Text57;
        public StiSumDecimalFunctionService Text57_Sum;
        public StiText Text33;
        public StiSumDecimalFunctionService Text33_Sum;
        public StiText Text61;
        public StiSumDecimalFunctionService Text61_Sum;
        public StiText Text67;
        public StiSumDecimalFunctionService Text67_Sum;
        public StiText Text72;
        public StiSumDecimalFunctionService Text72_Sum;
        public StiText Text76;
        public StiSumDecimalFunctionService Text76_Sum;
        public StiText Text84;
        public StiSumDecimalFunctionService Text84_Sum;
        public StiText Text86;
        public StiSumDecimalFunctionService Text86_Sum;
        public StiText Text88;
        public StiSumDecimalFunctionService Text88_Sum;
        public StiText Text9;
        public StiSumDecimalFunctionService Text9_Sum;
        public StiText Text30;
        public StiSumDecimalFunctionService Text30_Sum;
        public StiHorizontalLinePrimitive HorizontalLine2;
        public StiReportSummaryBand ReportSummary1;
        public StiText Text3;
        public StiText Text24;
        public StiSumDecimalFunctionService Text24_Sum;
        public StiText Text49;
        public StiSumDecimalFunctionService Text49_Sum;
        public StiText Text55;
        public StiSumDecimalFunctionService Text55_Sum;
        public StiText Text56;
        public StiSumDecimalFunctionService Text56_Sum;
        public StiText Text39;
        public StiSumDecimalFunctionService Text39_Sum;
        public StiText Text58;
        public StiSumDecimalFunctionService Text58_Sum;
        public StiText Text43;
        public StiSumDecimalFunctionService Text43_Sum;
        public StiText Text62;
        public StiSumDecimalFunctionService Text62_Sum;
        public StiText Text66;
        public StiSumDecimalFunctionService Text66_Sum;
        public StiText Text73;
        public StiSumDecimalFunctionService Text73_Sum;
        public StiText Text77;
        public StiSumDecimalFunctionService Text77_Sum;
        public StiText Text85;
        public StiSumDecimalFunctionService Text85_Sum;
        public StiText Text87;
        public StiSumDecimalFunctionService Text87_Sum;
        public StiText Text89;
        public StiSumDecimalFunctionService Text89_Sum;
        public StiText Text17;
        public StiSumDecimalFunctionService Text17_Sum;
        public StiText Text31;
        public StiSumDecimalFunctionService Text31_Sum;
        public StiHorizontalLinePrimitive HorizontalLine1;
        public StiStartPointPrimitive StartPointPrimitive36;
        public StiStartPointPrimitive StartPointPrimitive16;
        public StiStartPointPrimitive StartPointPrimitive17;
        public StiStartPointPrimitive StartPointPrimitive20;
        public StiStartPointPrimitive StartPointPrimitive21;
        public StiStartPointPrimitive StartPointPrimitive22;
        public StiStartPointPrimitive StartPointPrimitive23;
        public StiStartPointPrimitive StartPointPrimitive24;
        public StiStartPointPrimitive StartPointPrimitive25;
        public StiStartPointPrimitive StartPointPrimitive26;
        public StiVerticalLinePrimitive VerticalLine16;
        public StiVerticalLinePrimitive VerticalLine17;
        public StiVerticalLinePrimitive VerticalLine23;
        public StiVerticalLinePrimitive VerticalLine25;
        public StiVerticalLinePrimitive VerticalLinePrimitive2;
        public StiVerticalLinePrimitive VerticalLinePrimitive1;
        public StiVerticalLinePrimitive VerticalLinePrimitive9;
        public StiVerticalLinePrimitive VerticalLinePrimitive10;
        public StiVerticalLinePrimitive VerticalLinePrimitive3;
        public StiVerticalLinePrimitive VerticalLinePrimitive17;
        public StiVerticalLinePrimitive VerticalLinePrimitive18;
        public StiVerticalLinePrimitive VerticalLinePrimitive21;
        public StiVerticalLinePrimitive VerticalLinePrimitive4;
        public StiVerticalLinePrimitive VerticalLinePrimitive13;
        public StiVerticalLinePrimitive VerticalLinePrimitive14;
        public StiVerticalLinePrimitive VerticalLinePrimitive6;
        public StiVerticalLinePrimitive VerticalLinePrimitive19;
        public StiVerticalLinePrimitive VerticalLinePrimitive20;
        public StiVerticalLinePrimitive VerticalLinePrimitive22;
        public StiVerticalLinePrimitive VerticalLinePrimitive8;
        public StiVerticalLinePrimitive VerticalLinePrimitive11;
        public StiVerticalLinePrimitive VerticalLinePrimitive5;
        public StiVerticalLinePrimitive VerticalLinePrimitive15;
        public StiVerticalLinePrimitive VerticalLinePrimitive16;
        public StiVerticalLinePrimitive VerticalLinePrimitive7;
        public StiVerticalLinePrimitive VerticalLinePrimitive12;
        public StiVerticalLinePrimitive VerticalLinePrimitive23;
        public StiVerticalLinePrimitive VerticalLinePrimitive24;
        public StiVerticalLinePrimitive VerticalLinePrimitive25;
        public StiVerticalLinePrimitive VerticalLinePrimitive26;
        public StiVerticalLinePrimitive VerticalLinePrimitive27;
        public StiVerticalLinePrimitive VerticalLinePrimitive28;
        public StiVerticalLinePrimitive VerticalLinePrimitive29;
        public StiVerticalLinePrimitive VerticalLinePrimitive30;
        public StiVerticalLinePrimitive VerticalLinePrimitive32;
        public StiVerticalLinePrimitive VerticalLinePrimitive31;
        public StiWatermark Page1_Watermark;
        public StiPrinterSettings Report_PrinterSettings;
        /// <summary>
        /// Typed data source whose properties return the values of the row the engine is currently
        /// rendering, so every handler that reads wtbl sees only the current record.
        /// </summary>
        public Report.wtblDataSource wtbl;

        /// <summary>
        /// The handlers below read component fields such as Text23, Text4, Text18, Text38 and
        /// Text40 through their TextFormat, so those fields must hold components before rendering
        /// calls any handler; InitializeComponent is the only step the constructor runs.
        /// </summary>
        public Report()
        {
            this.InitializeComponent();
        }
		

        #region Methods
        /// <summary>
        /// Report title text comes from var_titlu; ToString converts it for the sending component,
        /// with true as its last argument in every call in this class.
        /// </summary>
        public void Text7__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.var_titlu, true);
        }

		
        /// <summary>
        /// Prints the var_densoc string in the title band.
        /// </summary>
        public void Text46__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.var_densoc, true);
        }

		
        /// <summary>
        /// Prints the report's Time through Text23's own TextFormat, after CheckExcelValue, so the
        /// time format belongs to the component and not to this code.
        /// </summary>
        public void Text23__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text23.TextFormat.Format(this.CheckExcelValue(sender, this.Time));
        }

		
        /// <summary>
        /// Prints the var_DenGest string in the title band.
        /// </summary>
        public void Text59__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.var_DenGest, true);
        }

		
        /// <summary>
        /// Prints the vUser string in the title band.
        /// </summary>
        public void Text47__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vUser, true);
        }

		
        /// <summary>
        /// The page counter can't be resolved while pages are still being produced, because
        /// TotalPageCount is only known at the end. The handler therefore returns a marker template
        /// and sets StoreToPrinted, and Text50_GetValue_End builds the real text.
        /// </summary>
        public void Text50__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#pagina {PageNumber}/{TotalPageCount}";
            e.StoreToPrinted = true;
        }

		
        /// <summary>
        /// Builds the final footer text from PageNumber and TotalPageCount; for example, the third
        /// page of a seven-page report gives "pagina 3/7".
        /// </summary>
        public string Text50_GetValue_End(StiComponent sender)
        {
            return ("pagina " + this.ToString(sender, this.PageNumber, true) + "/" + this.ToString(sender, this.TotalPageCount, true));
        }

		
        /// <summary>
        /// Fixed footer credit string, returned unchanged on every page.
        /// </summary>
        public void Text51__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "(c) Vendor Co   www.vendor.example";
        }

		
        /// <summary>
        /// The column-header handlers from here to Text5 return constant labels; several return the
        /// same text (Normal, PostOp., Diabet, Altele, Apartin.), each for its own component under
        /// a different meal heading.
        /// </summary>
        public void Text20__GetValue(object sender, StiGetValueEventArgs e)
        {
            // The trailing CRLF adds an empty second line, which takes up height in the header
            // cell.
            e.Value = "NUME SI PRENUME\r\n";
        }

		
        public void Text15__GetValue(object sender, StiGetValueEventArgs e)
        {
            // The embedded CRLF splits this header across two lines.
            e.Value = "NUMAR\r\nREZERVA";
        }

		
        public void Text2__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "PRANZ";
        }

		
        public void Text8__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Normal";
        }

		
        public void Text34__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Normal";
        }

		
        public void Text35__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "PostOp.";
        }

		
        public void Text28__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "PostOp.";
        }

		
        public void Text11__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "MIC DEJUN";
        }

		
        public void Text26__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Normal";
        }

		
        public void Text48__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "PaineP";
        }

		
        public void Text10__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Suplim.";
        }

		
        public void Text54__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Diabet";
        }

		
        public void Text63__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Altele";
        }

		
        public void Text68__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Apartin.";
        }

		
        public void Text14__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Apartin.";
        }

		
        public void Text69__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Altele";
        }

		
        public void Text70__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Diabet";
        }

		
        public void Text78__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Diabet";
        }

		
        public void Text79__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Altele";
        }

		
        public void Text80__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Apartin.";
        }

		
        public void Text5__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "CINA";
        }

		
        /// <summary>
        /// Group condition for GroupHeader1: the engine compares this value from row to row, so the
        /// current row's DATA decides where a new group starts.
        /// </summary>
        public void GroupHeader1__GetValue(object sender, StiValueEventArgs e)
        {
            e.Value = this.wtbl.DATA;
        }

		
        /// <summary>
        /// Prints the DATA value of the current group, formatted by Text4's TextFormat after
        /// CheckExcelValue.
        /// </summary>
        public void Text4__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text4.TextFormat.Format(this.CheckExcelValue(sender, this.wtbl.DATA));
        }

		
        /// <summary>
        /// Group condition for GroupHeaderBand1: each change in NR_REZERVA between consecutive rows
        /// starts a new group.
        /// </summary>
        public void GroupHeaderBand1__GetValue(object sender, StiValueEventArgs e)
        {
            e.Value = this.wtbl.NR_REZERVA;
        }

		
        private void Text18_Conditions(object sender, EventArgs e)
        {
            if ((this.Line > 1))
            {
                ((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(Color.Red);
                ((IStiBrush)(sender)).Brush = new StiSolidBrush(Color.Transparent);
                // The red text, transparent fill, Arial 8 font and removed border are applied
                // first; disabling the component on the last line of the block then keeps it out
                // of the output for that row.
                StiConditionHelper.ApplyFont(sender, new Font("Arial", 8), StiConditionPermissions.All);
                ((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
                ((StiComponent)(sender)).Enabled = false;
            }
        }

		
        /// <summary>
        /// Prints NR_REZERVA for the current row through Text18's TextFormat; Text18_Conditions
        /// decides whether it appears.
        /// </summary>
        public void Text18__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text18.TextFormat.Format(this.CheckExcelValue(sender, this.wtbl.NR_REZERVA));
        }

		
        /// <summary>
        /// Prints the current row's DENUMIRE as plain text, with no format and no condition.
        /// </summary>
        public void Text12__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.wtbl.DENUMIRE, true);
        }

		
        /// <summary>
        /// Condition for the MIC_DEJUN cell: a value of 0 disables the component, so a row with 0
        /// prints an empty cell while a row with 2 prints 2.
        /// </summary>
        private void Text38_Conditions(object sender, EventArgs e)
        {
            // The test is exact equality with zero, so any non-zero value, including a negative
            // one, still prints.
            if ((this.wtbl.MIC_DEJUN == 0))
            {
                ((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(Color.Red);
                ((IStiBrush)(sender)).Brush = new StiSolidBrush(Color.Transparent);
                StiConditionHelper.ApplyFont(sender, new Font("Arial", 8), StiConditionPermissions.All);
                ((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
                ((StiComponent)(sender)).Enabled = false;
            }
        }

		
        /// <summary>
        /// Formats the current row's MIC_DEJUN with Text38's TextFormat after CheckExcelValue;
        /// whether it shows depends on Text38_Conditions.
        /// </summary>
        public void Text38__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text38.TextFormat.Format(this.CheckExcelValue(sender, this.wtbl.MIC_DEJUN));
        }

		
        /// <summary>
        /// Condition for the PRANZ cell, built the same way as Text38_Conditions: a PRANZ of 0
        /// disables the component for that row.
        /// </summary>
        private void Text40_Conditions(object sender, EventArgs e)
        {
            if ((this.wtbl.PRANZ == 0))
            {
                ((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(Color.Red);
                ((IStiBrush)(sender)).Brush = new StiSolidBrush(Color.Transparent);
                StiConditionHelper.ApplyFont(sender, new Font("Arial", 8), StiConditionPermissions.All);
                ((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
                ((StiComponent)(sender)).Enabled = false;
            }
        }

		
        /// <summary>
        /// Formats the current row's PRANZ with Text40's TextFormat after CheckExcelValue;
        /// Text40_Conditions hides the result when PRANZ is 0.
        /// </summary>
        public void Text40__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.Text40.TextFormat.Format(this.CheckExcelValue(sender, this.wtbl.PRANZ));
        }
		#endregion
	}
}
