/*
 * Renders a list of invoices as a Stimulsoft report, one group per invoice number, filling every
 * text component through a GetValue handler that reads the current row of the tb, tbp or trtva
 * data sources or one of the report's public string fields. Fields from tb supply the per-invoice
 * heading, party details and totals, tbp supplies the numbered line items, and trtva supplies the
 * VAT breakdown rows. Two conditions handlers hide a component when the value it depends on is an
 * empty string. The page counter is produced in two steps: Text44 first stores a placeholder, and
 * an end-of-render handler then swaps in a delegate that builds the final "pagina X din Y" text.
 */
using Stimulsoft.Base.Drawing;
using Stimulsoft.Base.Localization;
using Stimulsoft.Report;
using Stimulsoft.Report.BarCodes;
using Stimulsoft.Report.Dialogs;
using Stimulsoft.Report.Export;
using Stimulsoft.Report.Chart;
using System.Drawing;
using System.Drawing.Design;
using System.Drawing.Printing;
using System.Windows.Forms;
using System.Xml.Serialization;
using System;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Engine;
using Stimulsoft.Report.Events;

namespace Reports
{
    /// <summary>
    /// Summary description for Report.
    /// </summary>
    public partial class Lista_facturi : Stimulsoft.Report.StiReport
    {
        
        public Stimulsoft.Report.Dictionary.StiDataRelation ParentRtva;

        public Stimulsoft.Report.Dictionary.StiDataRelation ParentRelNRF;

        /// <summary>
        /// Value printed unchanged by Text45; it is read when Text45 is evaluated, so it must be
        /// assigned before the report renders.
        /// </summary>
        public string wSftExp;

        /// <summary>
        /// pCont1 to pCont3 are printed by Text43, Text46 and Text47. pCont1 also decides whether
        /// the Text48 caption is shown: only the exact empty string hides it, so a null pCont1
        /// still prints the caption.
        /// </summary>
        public string pCont1;

        public string pCont2;

        public string pCont3;

        /// <summary>
        /// pcodPl1 to pcodPl3 are printed by Text52, Text53 and Text55 without any formatting or
        /// conditions of their own.
        /// </summary>
        public string pcodPl1;

        public string pcodPl2;

        public string pcodPl3;

        public Stimulsoft.Report.Components.StiPage Page1;

        public Stimulsoft.Report.Components.StiPageFooterBand PageFooterBand1;

        public Stimulsoft.Report.Components.StiText Text44;

        public Stimulsoft.Report.Components.StiText Text45;

        public Stimulsoft.Report.Components.StiGroupHeaderBand GroupHeaderBand1;

        public Stimulsoft.Report.Components.StiText Text1;

        public Stimulsoft.Report.Components.StiText Text2;

        public Stimulsoft.Report.Components.StiText Text3;

        public Stimulsoft.Report.Components.StiText Text4;

        public Stimulsoft.Report.Components.StiText Text5;

        public Stimulsoft.Report.Components.StiText Text7;

        public Stimulsoft.Report.Components.StiText Text6;

        public Stimulsoft.Report.Components.StiText Text8;

        public Stimulsoft.Report.Components.StiText Text9;

        public Stimulsoft.Report.Components.StiText Text10;

        public Stimulsoft.Report.Components.StiText Text11;

        public Stimulsoft.Report.Components.StiText Text12;

        public Stimulsoft.Report.Components.StiText Text13;

        public Stimulsoft.Report.Components.StiText Text14;

        public Stimulsoft.Report.Components.StiText Text15;

        public Stimulsoft.Report.Components.StiText Text16;

        public Stimulsoft.Report.Components.StiText Text17;

        public Stimulsoft.Report.Components.StiText Text18;

        public Stimulsoft.Report.Components.StiText Text27;

        public Stimulsoft.Report.Components.StiText Text28;

        public Stimulsoft.Report.Components.StiText Text29;

        public Stimulsoft.Report.Components.StiText Text30;

        public Stimulsoft.Report.Components.StiText Text31;

        public Stimulsoft.Report.Components.StiText Text32;

        public Stimulsoft.Report.Components.StiText Text33;

        public Stimulsoft.Report.Components.StiText Text42;

        public Stimulsoft.Report.Components.StiText Text41;

        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive1;

        public Stimulsoft.Report.Components.StiDataBand DataBand1;

        public Stimulsoft.Report.Components.StiText Text20;

        public Stimulsoft.Report.Components.StiText Text21;

        public Stimulsoft.Report.Components.StiText Text22;

        public Stimulsoft.Report.Components.StiText Text23;

        public Stimulsoft.Report.Components.StiText Text24;

        public Stimulsoft.Report.Components.StiText Text25;

        public Stimulsoft.Report.Components.StiText Text26;

        public Stimulsoft.Report.Components.StiGroupFooterBand GroupFooterBand1;

        public Stimulsoft.Report.Components.StiText Text19;

        public Stimulsoft.Report.Components.StiText Text34;

        public Stimulsoft.Report.Components.StiText Text35;

        public Stimulsoft.Report.Components.StiText Text36;

        public Stimulsoft.Report.Components.StiText Text43;

        public Stimulsoft.Report.Components.StiText Text46;

        public Stimulsoft.Report.Components.StiText Text47;

        public Stimulsoft.Report.Components.StiText Text48;

        public Stimulsoft.Report.Components.StiText Text50;

        public Stimulsoft.Report.Components.StiText Text51;

        public Stimulsoft.Report.Components.StiText Text54;

        public Stimulsoft.Report.Components.StiText Text52;

        public Stimulsoft.Report.Components.StiText Text53;

        public Stimulsoft.Report.Components.StiText Text55;

        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive2;

        public Stimulsoft.Report.Components.StiHeaderBand HeaderBand1;

        public Stimulsoft.Report.Components.StiText Text40;

        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive3;

        public Stimulsoft.Report.Components.StiDataBand DataBand2;

        public Stimulsoft.Report.Components.StiText Text37;

        public Stimulsoft.Report.Components.StiText Text38;

        public Stimulsoft.Report.Components.StiText Text39;

        public Stimulsoft.Report.Components.StiText Text49;

        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive4;

        public Stimulsoft.Report.Components.StiWatermark Page1_Watermark;

        public Stimulsoft.Report.Print.StiPrinterSettings Lista_facturi_PrinterSettings;

        /// <summary>
        /// Supplies the per-invoice values read by the group header, the totals and the notes:
        /// number, dates, currency, type code, parties, transmission index and the TOTF, TOTBZ and
        /// TOTTVA totals.
        /// </summary>
        public tbDataSource tb;

        /// <summary>
        /// Supplies the per-line values: position, description, unit, quantity, price, VAT type and
        /// rate, and line value.
        /// </summary>
        public tbpDataSource tbp;

        /// <summary>
        /// Supplies the VAT breakdown rows: rate, type, VAT amount and explanation.
        /// </summary>
        public trtvaDataSource trtva;

        /// <summary>
        /// Components and event wiring must exist before rendering, because handlers such as
        /// Text23__GetValue dereference component fields like Text23.TextFormat.
        /// </summary>
        public Lista_facturi()
        {
            this.InitializeComponent();
        }

        #region StiReport Designer generated code - do not modify
        public void Text44__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Only a placeholder is stored here; the final text needs TotalPageCount, which is not
            // settled until all pages are rendered, and Lista_facturiWordsToEnd__EndRender later
            // replaces it.
            e.Value = @"#%#pagina {PageNumber} din {TotalPageCount}";
            // Keeps the value with the printed component, so the end-of-render step has something
            // to replace on each page.
            e.StoreToPrinted = true;
        }

        /// <summary>
        /// Builds the final page counter from the current PageNumber and TotalPageCount; for page 2
        /// of a 5-page result it returns "pagina 2 din 5".
        /// </summary>
        public string Text44_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return ("pagina " + ((string)(ToString(sender, PageNumber, true))) + " din " + ((string)(ToString(sender, TotalPageCount, true))));
        }

        public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints the wSftExp field; a null or empty value yields an empty text.
            e.Value = ToString(sender, this.wSftExp, true);
        }

        /// <summary>
        /// Group condition for GroupHeaderBand1: rows are grouped by the full invoice number, so
        /// the header and footer bands repeat for each NUMARFULL value.
        /// </summary>
        public void GroupHeaderBand1__GetValue(object sender, Stimulsoft.Report.Events.StiValueEventArgs e)
        {
            e.Value = this.tb.NUMARFULL;
        }

        public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Picks the document title from the type code through nested IIF calls: "389" gives
            // "Autofactura", "381" gives "Nota creditare", "751" gives "FACTURA inf.scopuri
            // contabile", and any other code, for example "380", gives plain "FACTURA". IIF is a
            // method, so every branch string is built before the choice is made; only the
            // comparisons decide the result.
            e.Value = ToString(sender, IIF((this.tb.TIP == "389"), "Autofactura", IIF((this.tb.TIP == "381"), "Nota creditare", ("FACTURA" + IIF((this.tb.TIP == "751"), " inf.scopuri contabile", "")))), true);
        }

        public void Text2__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.NUMARFULL, true);
        }

        public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Numar:";
        }

        public void Text4__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.DATA, true);
        }

        public void Text5__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Data:";
        }

        /// <summary>
        /// Runs as the conditions handler of Text7 and hides the due-date line when tb.DATAS equals
        /// the empty string.
        /// </summary>
        private void Text7_Conditions(object sender, System.EventArgs e)
        {
            // The comparison is with "" only; any other value, including whitespace, leaves Text7
            // visible with its normal formatting.
            if ((this.tb.DATAS == ""))
            {
                ((Stimulsoft.Report.Components.IStiTextBrush)(sender)).TextBrush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
                ((Stimulsoft.Report.Components.IStiBrush)(sender)).Brush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
                // Applies opaque red text on a fully transparent fill in Arial 8, with every
                // listed aspect (font, size, each style flag, text and back colour) permitted to
                // change.
                Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8f), Stimulsoft.Report.Components.StiConditionPermissions.Font | Stimulsoft.Report.Components.StiConditionPermissions.FontSize | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout | Stimulsoft.Report.Components.StiConditionPermissions.TextColor | Stimulsoft.Report.Components.StiConditionPermissions.BackColor);
                ((Stimulsoft.Report.Components.IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
                ((Stimulsoft.Report.Components.StiComponent)(sender)).Enabled = false;
            }
        }

        public void Text7__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Label and value share one component, so when DATAS is empty the label is suppressed
            // together with the date by Text7_Conditions.
            e.Value = ("Data scadenta:" + ((string)(ToString(sender, this.tb.DATAS, true))));
        }

        public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ("Moneda: " + ((string)(ToString(sender, this.tb.MONEDA, true))));
        }

        public void Text8__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Shows the raw type code next to the title chosen in Text1__GetValue, so an unmapped
            // code is still visible in the heading.
            e.Value = ("Codul tipului: " + ((string)(ToString(sender, this.tb.TIP, true))));
        }

        public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Client:";
        }

        public void Text10__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.DENC, true);
        }

        public void Text11__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ("Cif: " + ((string)(ToString(sender, this.tb.CIFC, true))));
        }

        public void Text12__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.STRADAC, true);
        }

        public void Text13__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Furnizor:";
        }

        public void Text14__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.DENF, true);
        }

        public void Text15__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ("Cif: " + ((string)(ToString(sender, this.tb.CIFF, true))));
        }

        public void Text16__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.STRADAF, true);
        }

        public void Text17__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.TELF, true);
        }

        public void Text18__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.TELC, true);
        }

        public void Text27__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Nr.crt.";
        }

        public void Text28__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Denumirea produselor sau a serviciilor";
        }

        public void Text29__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "UM";
        }

        public void Text30__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cantitate";
        }

        public void Text31__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Pret";
        }

        public void Text32__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "%Tva";
        }

        public void Text33__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Valoare";
        }

        public void Text42__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Combines the label and tb.IDX into one string; an empty IDX still prints the label.
            e.Value = ("Index transmitere: " + ((string)(ToString(sender, this.tb.IDX, true))));
        }

        public void Text41__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tb.IDDESC, true);
        }

        public void Text20__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Appends a period to the position number, so POZ 3 prints as "3.".
            e.Value = (ToString(sender, this.tbp.POZ, true) + ".");
        }

        public void Text21__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tbp.DEN, true);
        }

        public void Text22__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.tbp.UM, true);
        }

        public void Text23__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Quantity is routed through CheckExcelValue and then formatted with Text23's own
            // TextFormat, so the number format is changed on the component, not here; Text24,
            // Text26, Text19, Text35, Text36 and Text39 follow the same pattern.
            e.Value = this.Text23.TextFormat.Format(CheckExcelValue(sender, this.tbp.CANT));
        }

        public void Text24__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text24.TextFormat.Format(CheckExcelValue(sender, this.tbp.PRET));
        }

        public void Text25__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Joins VAT type and rate with a space and a percent sign; TIPTVA "S" with PTVA 19
            // prints "S 19%".
            e.Value = (ToString(sender, this.tbp.TIPTVA, true) + (" " + ((string)(ToString(sender, this.tbp.PTVA, true))) + "%"));
        }

        public void Text26__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text26.TextFormat.Format(CheckExcelValue(sender, this.tbp.BZPOZ));
        }

        public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Invoice total taken from the tb row, not summed from the tbp lines, so it shows
            // whatever total the data source carries.
            e.Value = this.Text19.TextFormat.Format(CheckExcelValue(sender, this.tb.TOTF));
        }

        public void Text34__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // A constant label passed through the same CheckExcelValue and TextFormat path as the
            // numeric totals beside it.
            e.Value = this.Text34.TextFormat.Format(CheckExcelValue(sender, "TOTAL:"));
        }

        public void Text35__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text35.TextFormat.Format(CheckExcelValue(sender, this.tb.TOTBZ));
        }

        public void Text36__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = this.Text36.TextFormat.Format(CheckExcelValue(sender, this.tb.TOTTVA));
        }

        public void Text43__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.pCont1, true);
        }

        public void Text46__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.pCont2, true);
        }

        public void Text47__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.pCont3, true);
        }

        /// <summary>
        /// Conditions handler for Text48: hides the payment-instrument caption when pCont1 is the
        /// empty string, using the same styling and disabling steps as Text7_Conditions.
        /// </summary>
        private void Text48_Conditions(object sender, System.EventArgs e)
        {
            // Only pCont1 is tested; when pCont1 is empty but pCont2 or pCont3 are not, their
            // values still print without the caption.
            if ((this.pCont1 == ""))
            {
                ((Stimulsoft.Report.Components.IStiTextBrush)(sender)).TextBrush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
                ((Stimulsoft.Report.Components.IStiBrush)(sender)).Brush = new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
                Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8f), Stimulsoft.Report.Components.StiConditionPermissions.Font | Stimulsoft.Report.Components.StiConditionPermissions.FontSize | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline | Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout | Stimulsoft.Report.Components.StiConditionPermissions.TextColor | Stimulsoft.Report.Components.StiConditionPermissions.BackColor);
                ((Stimulsoft.Report.Components.IStiBorder)(sender)).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None;
                ((Stimulsoft.Report.Components.StiComponent)(sender)).Enabled = false;
            }
        }

        public void Text48__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Cod instrument plata, cont bancar:";
        }

        public void Text50__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints the free-text note from tb.NOTE unchanged.
            e.Value = ToString(sender, this.tb.NOTE, true);
        }

        public void Text51__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Suppresses the currency code for RON and prints it otherwise: MONEDA "RON" gives an
            // empty text, "EUR" gives "EUR". The match is exact and case-sensitive, so "ron" is
            // printed.
            e.Value = ToString(sender, IIF((this.tb.MONEDA == "RON"), "", this.tb.MONEDA), true);
        }

        public void Text54__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Prints tb.DEPLATA as stored; no number formatting is applied here, unlike the
            // totals.
            e.Value = ToString(sender, this.tb.DEPLATA, true);
        }

        public void Text52__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.pcodPl1, true);
        }

        public void Text53__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.pcodPl2, true);
        }

        public void Text55__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.pcodPl3, true);
        }

        public void Text40__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "Detalierea tva:";
        }

        public void Text37__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Appends a percent sign to the VAT rate, so PROC 9 prints "9%".
            e.Value = (ToString(sender, this.trtva.PROC, true) + "%");
        }

        public void Text38__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = ToString(sender, this.trtva.TIP, true);
        }

        public void Text39__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // VAT amount of the breakdown row, formatted through Text39's TextFormat after
            // CheckExcelValue.
            e.Value = this.Text39.TextFormat.Format(CheckExcelValue(sender, this.trtva.TVA));
        }

        public void Text49__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // Explanation text of the VAT row, printed as stored.
            e.Value = ToString(sender, this.trtva.EXPL, true);
        }
        #endregion StiReport Designer generated code - do not modify

        #region StiReport Designer generated code - do not modify
        /// <summary>
        /// End-of-render step for the page counter: runs after all pages exist, when TotalPageCount
        /// is known.
        /// </summary>
        public void Lista_facturiWordsToEnd__EndRender(object sender, System.EventArgs e)
        {
            // Replaces Text44's text with a delegate, so its value comes from Text44_GetValue_End
            // instead of the stored placeholder.
            Text44.SetText(new StiGetValue(Text44_GetValue_End));
        }
        #endregion StiReport Designer generated code - do not modify

    }
}
