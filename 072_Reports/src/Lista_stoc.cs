/*
 * Builds a Stimulsoft report that lists rows of the vnz data source grouped by DATA and then by
 * NR_DOC, and a second band that lists TOTP rows. Caller-set fields (vTit, var_densoc, var_cf,
 * vnCifB) fill the title and footer texts. Each row's value is rounded to two decimals and added
 * to six decimal accumulators, two per level: per NR_DOC group, per DATA group and for the whole
 * Data1 band. Every total follows the same order: BeginRender resets it, Rendering adds each row,
 * and EndRender attaches an _End delegate that prints the finished sum. Conditions handlers decide
 * per row whether the quantity columns or the CSTORN columns are printed.
 */
namespace Reports
{
    using System;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Dialogs;
    using Stimulsoft.Report.Components;

    public partial class Lista_stoc : Stimulsoft.Report.StiReport
    {

        /// <summary>
        /// The caller sets these before rendering. They are read only by the title handlers
        /// Text47__GetValue, Text46__GetValue and Text7__GetValue.
        /// </summary>
        public string var_cf;
        public string var_densoc;
        public string vTit;
        
        /// <summary>
        /// Printed by Text6__GetValue after the label "Bonuri cu CIF: ". Nothing in this class sets
        /// or changes it.
        /// </summary>
        public long vnCifB;
        
        public Stimulsoft.Report.Components.StiPage Page1;
        public Stimulsoft.Report.Components.StiReportTitleBand ReportTitle1;
        public Stimulsoft.Report.Components.StiText Text7;
        public Stimulsoft.Report.Components.StiText Text46;
        public Stimulsoft.Report.Components.StiText Text47;
        public Stimulsoft.Report.Components.StiPageFooterBand PageFooter1;
        public Stimulsoft.Report.Components.StiText Text44;
        public Stimulsoft.Report.Components.StiText Text31;
        public Stimulsoft.Report.Components.StiPageHeaderBand PageHeader1;
        public Stimulsoft.Report.Components.StiText Text3;
        public Stimulsoft.Report.Components.StiText Text4;
        public Stimulsoft.Report.Components.StiText Text5;
        public Stimulsoft.Report.Components.StiText Text18;
        public Stimulsoft.Report.Components.StiText Text20;
        public Stimulsoft.Report.Components.StiText Text28;
        public Stimulsoft.Report.Components.StiText Text33;
        public Stimulsoft.Report.Components.StiText Text32;
        public Stimulsoft.Report.Components.StiText Text38;
        public Stimulsoft.Report.Components.StiText Text39;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive1;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive2;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive2;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive3;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive3;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive4;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive4;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive5;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive5;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive6;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive6;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive7;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive7;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive1;
        public Stimulsoft.Report.Components.StiStartPointPrimitive StartPointPrimitive8;
        public Stimulsoft.Report.Components.StiEndPointPrimitive EndPointPrimitive8;
        public Stimulsoft.Report.Components.StiText Text45;
        public Stimulsoft.Report.Components.StiGroupHeaderBand GroupHeader2;
        public Stimulsoft.Report.Components.StiText Text10;
        public Stimulsoft.Report.Components.StiText Text11;
        public Stimulsoft.Report.Components.StiGroupHeaderBand GroupHeader3;
        public Stimulsoft.Report.Components.StiText Text21;
        public Stimulsoft.Report.Components.StiText Text22;
        public Stimulsoft.Report.Components.StiText Text15;
        public Stimulsoft.Report.Components.StiText Text23;
        public Stimulsoft.Report.Components.StiText Text25;
        public Stimulsoft.Report.Components.StiText Text26;
        public Stimulsoft.Report.Components.StiDataBand Data1;
        public Stimulsoft.Report.Components.StiText Text2;
        public Stimulsoft.Report.Components.StiText Text8;
        public Stimulsoft.Report.Components.StiText Text1;
        public Stimulsoft.Report.Components.StiText Text9;
        public Stimulsoft.Report.Components.StiText Text19;
        public Stimulsoft.Report.Components.StiText Text24;
        public Stimulsoft.Report.Components.StiText Text27;
        public Stimulsoft.Report.Components.StiText Text40;
        public Stimulsoft.Report.Components.StiText Text48;
        public Stimulsoft.Report.Components.StiGroupFooterBand GroupFooter1;
        public Stimulsoft.Report.Components.StiText Text12;
        public Stimulsoft.Report.Components.StiText Text13;
        public Stimulsoft.Report.Components.StiText Text14;
        /// <summary>
        /// Each _Sum service belongs to the text of the same name. Init in a BeginRender handler
        /// empties it, CalcItem in Data1__Rendering or DataBand1__Rendering adds one value per row,
        /// and the matching _GetValue_End method reads it with GetValue.
        /// </summary>
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text14_Sum;
        public Stimulsoft.Report.Components.StiText Text41;
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text41_Sum;
        public Stimulsoft.Report.Components.StiGroupFooterBand GroupFooter2;
        public Stimulsoft.Report.Components.StiText Text16;
        public Stimulsoft.Report.Components.StiText Text17;
        public Stimulsoft.Report.Components.StiText Text29;
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text29_Sum;
        public Stimulsoft.Report.Components.StiText Text42;
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text42_Sum;
        public Stimulsoft.Report.Components.StiFooterBand FooterBand1;
        public Stimulsoft.Report.Components.StiText Text54;
        public Stimulsoft.Report.Components.StiText Text30;
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text30_Sum;
        public Stimulsoft.Report.Components.StiText Text6;
        public Stimulsoft.Report.Components.StiText Text43;
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text43_Sum;
        public Stimulsoft.Report.Components.StiDataBand DataBand1;
        public Stimulsoft.Report.Components.StiText Text34;
        public Stimulsoft.Report.Components.StiText Text35;
        public Stimulsoft.Report.Components.StiFooterBand FooterBand2;
        public Stimulsoft.Report.Components.StiText Text36;
        public Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService Text36_Sum;
        public Stimulsoft.Report.Components.StiText Text37;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive1;
        public Stimulsoft.Report.Components.StiRectanglePrimitive Rectangle1;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine1;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine2;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine3;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine4;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine5;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLine6;
        public Stimulsoft.Report.Components.StiVerticalLinePrimitive VerticalLinePrimitive1;
        public Stimulsoft.Report.Components.StiWatermark Page1_Watermark;
        public Stimulsoft.Report.Print.StiPrinterSettings Lista_vanzari_PrinterSettings;
        
        /// <summary>
        /// vnz supplies the rows of Data1 and the group conditions of GroupHeader2 and
        /// GroupHeader3. TOTP supplies the rows of DataBand1. Handlers read the current row's
        /// columns through these fields, so a value is only meaningful while its band is rendering.
        /// </summary>
        public vnzDataSource vnz;
        public TOTPDataSource TOTP;
        
        public Lista_stoc()
        {
            // Handlers such as Text10__GetValue dereference component fields like
            // Text10.TextFormat, so those fields must be assigned before any rendering starts.
            this.InitializeComponent();
        }
        
        public void Text7__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vTit, true);
        }
        public void Text46__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.var_densoc, true);
        }
        public void Text47__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // With var_cf set to "123", the text reads "CIF: 123".
            e.Value = "CIF: " + this.ToString(sender, this.var_cf, true);
        }
        public void Text44__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The text is stored as a deferred expression and StoreToPrinted keeps the component
            // in the rendered output. Lista_vanzariWordsToEnd__EndRender later swaps in
            // Text44_GetValue_End, once the total page count is known.
            e.Value = "#%#pagina {PageNumber}/{TotalPageCount}";
            e.StoreToPrinted = true;
        }
        public string Text44_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // Runs after rendering has finished, so TotalPageCount is final. On page 2 of 5 it
            // returns "pagina 2/5".
            return "pagina " + this.ToString(sender, this.PageNumber, true) + "/" + this.ToString(sender, this.TotalPageCount, true);
        }
        public void Text31__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "(c) Fabrikam Systems S.R.L.   www.fabrikam.example\r\n";
        }
        public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Nr.crt";
        }
        public void Text4__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Denumire articol";
        }
        public void Text5__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cod";
        }
        public void Text18__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "U.M.";
        }
        public void Text20__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cantitate";
        }
        public void Text28__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Pret unitar";
        }
        public void Text33__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Valoare";
        }
        public void Text32__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Mod plata";
        }
        public void Text38__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Valoare";
        }
        public void Text39__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "stergeri";
        }
        public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "(c) Fabrikam Systems S.R.L. \r\n";
        }
        public void GroupHeader2__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            // Gives the value GroupHeader2 groups on, which is the row's DATA. A new date group
            // also resets the date totals in GroupHeader2__BeginRender.
            e.Value = this.vnz.DATA;
        }
        public void Text10__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Formats DATA with Text10's own TextFormat. CheckExcelValue is applied before
            // formatting, as in every numeric or date text here.
            e.Value = this.Text10.TextFormat.Format(this.CheckExcelValue(sender, this.vnz.DATA));
        }
        public void Text11__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Data : ";
        }
        public void GroupHeader3__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            // Gives the value of the inner grouping, which is NR_DOC inside each DATA group. Its
            // BeginRender resets the per-document totals Text14 and Text41.
            e.Value = this.vnz.NR_DOC;
        }
        public void Text21__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Document : ";
        }
        public void Text22__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Joins document number and type with one space. For NR_DOC 15 and TIP_DOC "F" the
            // text is "15 F".
            e.Value = this.ToString(sender, this.vnz.NR_DOC, true) + " " + this.ToString(sender, this.vnz.TIP_DOC, true);
        }
        public void Text15__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The label appears only when NR_BON is greater than zero, so a zero or negative
            // NR_BON leaves both this label and Text23 empty.
            e.Value = this.ToString(sender, this.IIF((this.vnz.NR_BON > 0), "Nr.bon : ", ""), true);
        }
        public void Text23__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // IIF returns either the number or an empty string, so the value reaches ToString as
            // an object of either type.
            e.Value = this.ToString(sender, this.IIF((this.vnz.NR_BON > 0), this.vnz.NR_BON, ""), true);
        }
        public void Text25__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Only an exact empty string hides the label. A null CIFBON fails the == "" test and
            // prints "CIF : " followed by nothing. IIF is an ordinary method call, so the
            // concatenation is built even when it is not used.
            e.Value = this.ToString(sender, this.IIF((this.vnz.CIFBON == ""), "", "CIF : " + this.vnz.CIFBON), true);
        }
        public void Text26__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vnz.MDPLAT, true);
        }
        /// <summary>
        /// For a row with nonzero CSTORN, this colours the quantity red and sets Enabled to false,
        /// so the quantity text is left out of that row. Rows with CSTORN equal to zero keep the
        /// designed look.
        /// </summary>
        private void Text2_Conditions(object sender, System.EventArgs e)
        {
            if ((this.vnz.CSTORN != 0))
            {
                ((Stimulsoft.Report.Components.IStiTextBrush)(sender)).TextBrush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red);
                ((Stimulsoft.Report.Components.IStiBrush)(sender)).Brush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent);
                Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8F), Stimulsoft.Report.Components.StiConditionPermissions.All);
                ((Stimulsoft.Report.Components.IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
                ((Stimulsoft.Report.Components.StiComponent)(sender)).Enabled = false;
            }
        }
        public void Text2__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints CANTITATE with Text2's format. Text2_Conditions may stop it from printing for
            // rows with CSTORN set.
            e.Value = this.Text2.TextFormat.Format(this.CheckExcelValue(sender, this.vnz.CANTITATE));
        }
        public void Text8__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Line is the running row number within the band. The third row prints "3.".
            e.Value = this.ToString(sender, this.Line, true) + ".";
        }
        /// <summary>
        /// For rows with nonzero CSTORN the name turns maroon and stays enabled, unlike Text2, so
        /// the article name still prints for those rows.
        /// </summary>
        private void Text1_Conditions(object sender, System.EventArgs e)
        {
            if ((this.vnz.CSTORN != 0))
            {
                ((Stimulsoft.Report.Components.IStiTextBrush)(sender)).TextBrush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Maroon);
                ((Stimulsoft.Report.Components.IStiBrush)(sender)).Brush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent);
                Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8.25F), Stimulsoft.Report.Components.StiConditionPermissions.All);
                ((Stimulsoft.Report.Components.IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
                ((Stimulsoft.Report.Components.StiComponent)(sender)).Enabled = true;
            }
        }
        public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vnz.DENUMIRE, true);
        }
        public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vnz.ID_PROD, true);
        }
        public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, this.vnz.UM, true);
        }
        public void Text24__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text24.TextFormat.Format(this.CheckExcelValue(sender, this.vnz.PRET_EAT));
        }
        public void Text27__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Row value is CANTITATE times PRET_EAT rounded to two decimals. With quantity 3 and
            // price 1.333, the product 3.999 prints as 4.00. The same rounding is used in
            // Data1__Rendering, so the totals add the printed row values.
            e.Value = this.Text27.TextFormat.Format(this.CheckExcelValue(sender, System.Math.Round((this.vnz.CANTITATE * this.vnz.PRET_EAT), 2)));
        }
        private void Text40_Conditions(object sender, System.EventArgs e)
        {
            // The opposite test from Text2_Conditions. When CSTORN is zero the CSTORN value is
            // disabled, so each row shows either the quantity column or the CSTORN columns,
            // depending on CSTORN.
            if ((this.vnz.CSTORN == 0))
            {
                ((Stimulsoft.Report.Components.IStiTextBrush)(sender)).TextBrush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black);
                ((Stimulsoft.Report.Components.IStiBrush)(sender)).Brush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent);
                Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8F), Stimulsoft.Report.Components.StiConditionPermissions.All);
                ((Stimulsoft.Report.Components.IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
                ((Stimulsoft.Report.Components.StiComponent)(sender)).Enabled = false;
            }
        }
        public void Text40__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Value for the CSTORN quantity: CSTORN times PRET_EAT, rounded to two decimals like
            // Text27.
            e.Value = this.Text40.TextFormat.Format(this.CheckExcelValue(sender, System.Math.Round((this.vnz.CSTORN * this.vnz.PRET_EAT), 2)));
        }
        private void Text48_Conditions(object sender, System.EventArgs e)
        {
            // Same rule as Text40_Conditions: the CSTORN quantity prints only for rows where
            // CSTORN is nonzero.
            if ((this.vnz.CSTORN == 0))
            {
                ((Stimulsoft.Report.Components.IStiTextBrush)(sender)).TextBrush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red);
                ((Stimulsoft.Report.Components.IStiBrush)(sender)).Brush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent);
                Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8F), Stimulsoft.Report.Components.StiConditionPermissions.All);
                ((Stimulsoft.Report.Components.IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
                ((Stimulsoft.Report.Components.StiComponent)(sender)).Enabled = false;
            }
        }
        public void Text48__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // CSTORN is formatted with Text48's own TextFormat. It prints only when
            // Text48_Conditions leaves the text enabled.
            e.Value = this.Text48.TextFormat.Format(this.CheckExcelValue(sender, this.vnz.CSTORN));
        }
        public void Text12__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Total document : ";
        }
        public void Text13__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints NR_DOC in the per-document footer next to the "Total document : " label.
            e.Value = this.ToString(sender, this.vnz.NR_DOC, true);
        }
        public void Text14__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The expression string is only a deferred placeholder. The printed number comes from
            // Text14_GetValue_End, which GroupHeader3__EndRender attaches after the document's
            // rows have been added to Text14_Sum.
            e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CANTITATE*vnz.PRET_EAT,2)))}";
            e.StoreToPrinted = true;
        }
        public string Text14_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // GetValue returns an object, so ChangeType converts it to decimal before the cast.
            // The result is then formatted like the row values.
            return this.Text14.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text14_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text41__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Per-document CSTORN value total. Text41_Sum is reset in GroupHeader3__BeginRender.
            e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CSTORN*vnz.PRET_EAT,2)))}";
            e.StoreToPrinted = true;
        }
        public string Text41_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return this.Text41.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text41_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text16__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Total data : ";
        }
        public void Text17__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints the group's DATA again in the per-date footer, formatted with Text17's own
            // TextFormat.
            e.Value = this.Text17.TextFormat.Format(this.CheckExcelValue(sender, this.vnz.DATA));
        }
        public void Text29__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Per-date total of row values. Text29_Sum is reset in GroupHeader2__BeginRender, so
            // the total covers every document of that date.
            e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CANTITATE*vnz.PRET_EAT,2)))}";
            e.StoreToPrinted = true;
        }
        public string Text29_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return this.Text29.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text29_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text42__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Per-date CSTORN value total, paired with Text29.
            e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CSTORN*vnz.PRET_EAT,2)))}";
            e.StoreToPrinted = true;
        }
        public string Text42_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return this.Text42.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text42_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text54__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Total general";
        }
        public void Text30__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Grand total over the whole Data1 band. Text30_Sum is reset only in
            // Data1__BeginRender.
            e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CANTITATE*vnz.PRET_EAT,2)))}";
            e.StoreToPrinted = true;
        }
        public string Text30_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return this.Text30.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text30_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // vnCifB is a long, so ToString prints it as a whole number after the label.
            e.Value = "Bonuri cu CIF: " + this.ToString(sender, this.vnCifB, true);
        }
        public void Text43__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Grand CSTORN value total over Data1, paired with Text30.
            e.Value = "#%#{Sum(Data1,(Math.Round(vnz.CSTORN*vnz.PRET_EAT,2)))}";
            e.StoreToPrinted = true;
        }
        public string Text43_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return this.Text43.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text43_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text34__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // TIP of the current TOTP row, which DataBand1 prints next to its SUMA.
            e.Value = this.ToString(sender, this.TOTP.TIP, true);
        }
        public void Text35__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints SUMA for the current TOTP row. DataBand1__Rendering adds the same value to
            // Text36_Sum.
            e.Value = this.Text35.TextFormat.Format(this.CheckExcelValue(sender, this.TOTP.SUMA));
        }
        public void Text36__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Sums SUMA over DataBand1 rows. This total is separate from the vnz totals and uses
            // no rounding step.
            e.Value = "#%#{Sum(DataBand1,TOTP.SUMA)}";
            e.StoreToPrinted = true;
        }
        public string Text36_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return this.Text36.TextFormat.Format(this.CheckExcelValue(sender, (decimal)Stimulsoft.Report.StiReport.ChangeType(this.Text36_Sum.GetValue(), typeof(decimal), true)));
        }
        public void Text37__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Total incasari";
        }
        public void GroupHeader3__BeginRender(object sender, System.EventArgs e)
        {
            // Init runs before the group's rows are rendered, so each NR_DOC group starts from
            // zero. Clearing TextValue drops the previous group's printed total. Without this
            // reset, sums would run on across documents.
            this.Text14_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text14)).TextValue = "";
            this.Text41_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text41)).TextValue = "";
        }
        /// <summary>
        /// Swaps in the _End delegates so the footer texts read the finished sums for the group
        /// instead of the placeholder expressions.
        /// </summary>
        public void GroupHeader3__EndRender(object sender, System.EventArgs e)
        {
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text14)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text14_GetValue_End));
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text41)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text41_GetValue_End));
        }
        public void GroupHeader2__BeginRender(object sender, System.EventArgs e)
        {
            // Same reset as in GroupHeader3__BeginRender, once per DATA group, so a date total
            // covers all its documents and no earlier date.
            this.Text29_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text29)).TextValue = "";
            this.Text42_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text42)).TextValue = "";
        }
        /// <summary>
        /// Attaches the _End delegates for the per-date totals Text29 and Text42.
        /// </summary>
        public void GroupHeader2__EndRender(object sender, System.EventArgs e)
        {
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text29)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text29_GetValue_End));
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text42)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text42_GetValue_End));
        }
        public void Data1__BeginRender(object sender, System.EventArgs e)
        {
            // Resets the grand totals when Data1 starts. If Data1 renders more than once, each
            // pass starts again from zero.
            this.Text30_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text30)).TextValue = "";
            this.Text43_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text43)).TextValue = "";
        }
        public void Data1__EndRender(object sender, System.EventArgs e)
        {
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text30)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text30_GetValue_End));
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text43)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text43_GetValue_End));
        }
        public void DataBand1__BeginRender(object sender, System.EventArgs e)
        {
            // Resets the SUMA total when DataBand1 starts rendering.
            this.Text36_Sum.Init();
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text36)).TextValue = "";
        }
        public void DataBand1__EndRender(object sender, System.EventArgs e)
        {
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text36)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text36_GetValue_End));
        }
        public void Data1__Rendering(object sender, System.EventArgs e)
        {
            // Each row adds its value to all three levels, and each value is rounded before it is
            // added. Two rows of 1 × 0.333 add 0.33 each, giving 0.66 rather than 0.67 from
            // rounding 0.666, so totals match the printed rows.
            this.Text14_Sum.CalcItem(System.Math.Round((this.vnz.CANTITATE * this.vnz.PRET_EAT), 2));
            this.Text41_Sum.CalcItem(System.Math.Round((this.vnz.CSTORN * this.vnz.PRET_EAT), 2));
            this.Text29_Sum.CalcItem(System.Math.Round((this.vnz.CANTITATE * this.vnz.PRET_EAT), 2));
            this.Text42_Sum.CalcItem(System.Math.Round((this.vnz.CSTORN * this.vnz.PRET_EAT), 2));
            this.Text30_Sum.CalcItem(System.Math.Round((this.vnz.CANTITATE * this.vnz.PRET_EAT), 2));
            this.Text43_Sum.CalcItem(System.Math.Round((this.vnz.CSTORN * this.vnz.PRET_EAT), 2));
        }
        public void DataBand1__Rendering(object sender, System.EventArgs e)
        {
            // Adds SUMA unrounded, once per TOTP row.
            this.Text36_Sum.CalcItem(this.TOTP.SUMA);
        }
        public void Lista_vanzariWordsToEnd__EndRender(object sender, System.EventArgs e)
        {
            ((Stimulsoft.Report.Components.StiSimpleText)(this.Text44)).SetText(new Stimulsoft.Report.Components.StiGetValue(this.Text44_GetValue_End));
        }
    }
}
