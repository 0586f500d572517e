/*
 * Finishes building the Stimulsoft report layout in code. It completes DataBand2 with four text
 * cells and a separator line, then sets the page margins, the watermark and the printer settings.
 * Next it links every component to Page1 and to its parent band, fills the component lists of each
 * band, the page and the report, and attaches an end-of-render handler. Finally it registers two
 * relations and the column schemas of three data sources: tb, tbp and trtva. The method sets
 * properties on bands, texts and relations it never creates, so those fields must already hold
 * objects when it runs, or the first such access throws NullReferenceException.
 */
namespace Reports
{
    using Stimulsoft.Base.Drawing;
    using Stimulsoft.Controls;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Chart;
    using Stimulsoft.Report.Components;
    using Stimulsoft.Report.Components.TextFormats;
    using Stimulsoft.Report.Dialogs;
    using Stimulsoft.Report.Dictionary;
    using Stimulsoft.Report.Events;
    using Stimulsoft.Report.Export;
    using Stimulsoft.Report.Maps;
    using Stimulsoft.Report.Print;
    using Stimulsoft.Report.Styles;
    using System;
    using System.Data;
    using System.Data.SqlClient;
    using System.Drawing;
    using System.Drawing.Design;
    using System.Drawing.Text;
    using System.Windows.Forms;

    public partial class Lista_facturi : StiReport
    {

        /// <summary>
        /// Each run adds another GetValue and EndRender subscription through +=, so it should run
        /// once per report instance. The Clear calls before each AddRange stop the component lists
        /// from doubling, but they do not remove earlier subscriptions.
        /// </summary>
        public void InitializeComponent2()
        {
            this.DataBand2.Name = "DataBand2";
            // An empty sort array applies no sorting, so DataBand2 keeps rows in the order its
            // data source supplies them.
            this.DataBand2.Sort = new string[0];
            // StiBorderSides.None means no side is drawn. The colour, width and style given here
            // only show if sides are switched on later. The same holds for the texts below, which
            // use an identical border.
            this.DataBand2.Border = new StiBorder(StiBorderSides.None, Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(Color.Black));
            this.DataBand2.Brush = new StiSolidBrush(Color.Transparent);
            // This null, together with the null relation name, Guid and master component set
            // further down, leaves DataBand2 with no master band or relation once this method
            // ends.
            this.DataBand2.BusinessObjectGuid = null;
            // The four cells of DataBand2 all sit at y 0 with height 0.17. From left to right they
            // are Text38 (0.23 to 0.69), Text37 (0.75 to 1.21), Text49 (1.24 to 2.62) and Text39
            // (2.61 to 3.41), so the order they are created in does not match their order on the
            // page.
            this.Text37 = new StiText();
            // CanGrow and CanShrink let the cell's height follow its content instead of staying
            // fixed at 0.17.
            this.Text37.CanGrow = true;
            this.Text37.CanShrink = true;
            this.Text37.ClientRectangle = new RectangleD(0.75, 0, 0.46, 0.17);
            this.Text37.Guid = "ea1bbfd884564f27a7fedf43f858ec71";
            this.Text37.HorAlignment = StiTextHorAlignment.Right;
            this.Text37.Name = "Text37";
            // The GetValue handler produces the cell's text when the band renders. Text37, Text38
            // and Text49 are Expression texts, while Text39 is typed as DataColumn.
            this.Text37.GetValue += this.Text37__GetValue;
            this.Text37.Type = StiSystemTextType.Expression;
            this.Text37.Border = new StiBorder(StiBorderSides.None, Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(Color.Black));
            this.Text37.Brush = new StiSolidBrush(Color.Transparent);
            // All four cells share one font and right alignment, so numbers in them line up on
            // their right edges.
            this.Text37.Font = new Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.Text37.Interaction = null;
            // Zero margins let the text use the full 0.17 height of the cell.
            this.Text37.Margins = new StiMargins(0, 0, 0, 0);
            this.Text37.TextBrush = new StiSolidBrush(Color.Black);
            this.Text37.TextOptions = new StiTextOptions(false, false, true, 0F, HotkeyPrefix.None, StringTrimming.None);
            this.Text38 = new StiText();
            this.Text38.CanGrow = true;
            this.Text38.CanShrink = true;
            this.Text38.ClientRectangle = new RectangleD(0.23, 0, 0.46, 0.17);
            this.Text38.Guid = "716e1dc48fe6451bac181580d6b1da7e";
            this.Text38.HorAlignment = StiTextHorAlignment.Right;
            this.Text38.Name = "Text38";
            this.Text38.GetValue += this.Text38__GetValue;
            this.Text38.Type = StiSystemTextType.Expression;
            this.Text38.Border = new StiBorder(StiBorderSides.None, Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(Color.Black));
            this.Text38.Brush = new StiSolidBrush(Color.Transparent);
            this.Text38.Font = new Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.Text38.Interaction = null;
            this.Text38.Margins = new StiMargins(0, 0, 0, 0);
            this.Text38.TextBrush = new StiSolidBrush(Color.Black);
            this.Text38.TextOptions = new StiTextOptions(false, false, true, 0F, HotkeyPrefix.None, StringTrimming.None);
            this.Text39 = new StiText();
            this.Text39.CanGrow = true;
            this.Text39.CanShrink = true;
            this.Text39.ClientRectangle = new RectangleD(2.61, 0, 0.8, 0.17);
            this.Text39.Guid = "cef29e92b3bf47348995eb0122e12137";
            this.Text39.HorAlignment = StiTextHorAlignment.Right;
            this.Text39.Name = "Text39";
            this.Text39.GetValue += this.Text39__GetValue;
            this.Text39.Type = StiSystemTextType.DataColumn;
            this.Text39.Border = new StiBorder(StiBorderSides.None, Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(Color.Black));
            this.Text39.Brush = new StiSolidBrush(Color.Transparent);
            this.Text39.Font = new Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.Text39.Interaction = null;
            this.Text39.Margins = new StiMargins(0, 0, 0, 0);
            this.Text39.TextBrush = new StiSolidBrush(Color.Black);
            // Text39 is the only cell in this band given a number format here. The three
            // Expression texts show whatever string their handlers return, unformatted by these
            // lines.
            this.Text39.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text39.TextOptions = new StiTextOptions(false, false, true, 0F, HotkeyPrefix.None, StringTrimming.None);
            this.Text49 = new StiText();
            this.Text49.CanGrow = true;
            this.Text49.CanShrink = true;
            this.Text49.ClientRectangle = new RectangleD(1.24, 0, 1.38, 0.17);
            this.Text49.Guid = "6ecc4cedf6ff4dd982375f58a7a481a8";
            this.Text49.HorAlignment = StiTextHorAlignment.Right;
            this.Text49.Name = "Text49";
            this.Text49.GetValue += this.Text49__GetValue;
            this.Text49.Type = StiSystemTextType.Expression;
            this.Text49.Border = new StiBorder(StiBorderSides.None, Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(Color.Black));
            this.Text49.Brush = new StiSolidBrush(Color.Transparent);
            this.Text49.Font = new Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.Text49.Interaction = null;
            this.Text49.Margins = new StiMargins(0, 0, 0, 0);
            this.Text49.TextBrush = new StiSolidBrush(Color.Black);
            this.Text49.TextOptions = new StiTextOptions(false, false, true, 0F, HotkeyPrefix.None, StringTrimming.None);
            this.HorizontalLinePrimitive4 = new StiHorizontalLinePrimitive();
            // The line starts at 0.21 and is 3.24 long, so it ends at 3.45 and spans every cell
            // from 0.23 to 3.41. At y 0.2 it sits just below the 0.17-high cells.
            this.HorizontalLinePrimitive4.ClientRectangle = new RectangleD(0.21, 0.2, 3.24, 0.01);
            this.HorizontalLinePrimitive4.Color = Color.Black;
            this.HorizontalLinePrimitive4.Guid = "e537cfdc3a694c7fbfe9fc0313d1b578";
            this.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4";
            // With StiCapStyle.None neither end of the line draws a marker, so the size values
            // passed alongside it have no visible effect.
            this.HorizontalLinePrimitive4.EndCap = new StiCap(10, StiCapStyle.None, 10, true, Color.Black);
            this.HorizontalLinePrimitive4.Interaction = null;
            this.HorizontalLinePrimitive4.StartCap = new StiCap(10, StiCapStyle.None, 10, true, Color.Black);
            this.DataBand2.DataRelationName = null;
            this.DataBand2.Guid = null;
            this.DataBand2.Interaction = null;
            this.DataBand2.MasterComponent = null;
            // DataBand2's remaining links are cleared here, before the page-level settings that
            // follow.
            this.Page1.ExcelSheetValue = null;
            this.Page1.Interaction = null;
            // These margins apply to Page1 only and are in the same units as the component
            // rectangles above.
            this.Page1.Margins = new StiMargins(0.39, 0.09, 0.01, 0.39);
            this.Page1_Watermark = new StiWatermark();
            // ShowBehind draws the watermark underneath the page content rather than over it. This
            // method sets no watermark text, and Image is null.
            this.Page1_Watermark.ShowBehind = true;
            this.Page1_Watermark.Font = new Font("Arial", 50F);
            this.Page1_Watermark.Image = null;
            // The ARGB values 255, 255, 192, 192 give a fully opaque pale red for any watermark
            // text.
            this.Page1_Watermark.TextBrush = new StiSolidBrush(Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))), ((int)(((byte)(192))))));
            // The new settings object is kept in its own field and assigned to the report, so
            // later changes through either reference affect the same object.
            this.Lista_facturi_PrinterSettings = new StiPrinterSettings();
            this.PrinterSettings = this.Lista_facturi_PrinterSettings;
            // Page1 needs a back reference to this report in addition to being placed in Pages
            // further down.
            this.Page1.Report = this;
            this.Page1.Watermark = this.Page1_Watermark;
            // Every component gets two links. Page is always Page1, and Parent is the band that
            // contains the component, or Page1 for the bands themselves. Each Parent must match
            // the Components list that the same item is added to below, or the component's
            // recorded container and actual container disagree.
            this.PageFooterBand1.Page = this.Page1;
            this.PageFooterBand1.Parent = this.Page1;
            this.Text44.Page = this.Page1;
            this.Text44.Parent = this.PageFooterBand1;
            this.Text45.Page = this.Page1;
            this.Text45.Parent = this.PageFooterBand1;
            this.GroupHeaderBand1.Page = this.Page1;
            this.GroupHeaderBand1.Parent = this.Page1;
            this.Text1.Page = this.Page1;
            this.Text1.Parent = this.GroupHeaderBand1;
            this.Text2.Page = this.Page1;
            this.Text2.Parent = this.GroupHeaderBand1;
            this.Text3.Page = this.Page1;
            this.Text3.Parent = this.GroupHeaderBand1;
            this.Text4.Page = this.Page1;
            this.Text4.Parent = this.GroupHeaderBand1;
            this.Text5.Page = this.Page1;
            this.Text5.Parent = this.GroupHeaderBand1;
            this.Text7.Page = this.Page1;
            this.Text7.Parent = this.GroupHeaderBand1;
            this.Text6.Page = this.Page1;
            this.Text6.Parent = this.GroupHeaderBand1;
            this.Text8.Page = this.Page1;
            this.Text8.Parent = this.GroupHeaderBand1;
            this.Text9.Page = this.Page1;
            this.Text9.Parent = this.GroupHeaderBand1;
            this.Text10.Page = this.Page1;
            this.Text10.Parent = this.GroupHeaderBand1;
            this.Text11.Page = this.Page1;
            this.Text11.Parent = this.GroupHeaderBand1;
            this.Text12.Page = this.Page1;
            this.Text12.Parent = this.GroupHeaderBand1;
            this.Text13.Page = this.Page1;
            this.Text13.Parent = this.GroupHeaderBand1;
            this.Text14.Page = this.Page1;
            this.Text14.Parent = this.GroupHeaderBand1;
            this.Text15.Page = this.Page1;
            this.Text15.Parent = this.GroupHeaderBand1;
            this.Text16.Page = this.Page1;
            this.Text16.Parent = this.GroupHeaderBand1;
            this.Text17.Page = this.Page1;
            this.Text17.Parent = this.GroupHeaderBand1;
            this.Text18.Page = this.Page1;
            this.Text18.Parent = this.GroupHeaderBand1;
            this.Text27.Page = this.Page1;
            this.Text27.Parent = this.GroupHeaderBand1;
            this.Text28.Page = this.Page1;
            this.Text28.Parent = this.GroupHeaderBand1;
            this.Text29.Page = this.Page1;
            this.Text29.Parent = this.GroupHeaderBand1;
            this.Text30.Page = this.Page1;
            this.Text30.Parent = this.GroupHeaderBand1;
            this.Text31.Page = this.Page1;
            this.Text31.Parent = this.GroupHeaderBand1;
            this.Text32.Page = this.Page1;
            this.Text32.Parent = this.GroupHeaderBand1;
            this.Text33.Page = this.Page1;
            this.Text33.Parent = this.GroupHeaderBand1;
            this.Text42.Page = this.Page1;
            this.Text42.Parent = this.GroupHeaderBand1;
            this.Text41.Page = this.Page1;
            this.Text41.Parent = this.GroupHeaderBand1;
            this.HorizontalLinePrimitive1.Page = this.Page1;
            this.HorizontalLinePrimitive1.Parent = this.GroupHeaderBand1;
            // DataBand1 is attached directly to the page, like every other band here.
            this.DataBand1.Page = this.Page1;
            this.DataBand1.Parent = this.Page1;
            this.Text20.Page = this.Page1;
            this.Text20.Parent = this.DataBand1;
            this.Text21.Page = this.Page1;
            this.Text21.Parent = this.DataBand1;
            this.Text22.Page = this.Page1;
            this.Text22.Parent = this.DataBand1;
            this.Text23.Page = this.Page1;
            this.Text23.Parent = this.DataBand1;
            this.Text24.Page = this.Page1;
            this.Text24.Parent = this.DataBand1;
            this.Text25.Page = this.Page1;
            this.Text25.Parent = this.DataBand1;
            this.Text26.Page = this.Page1;
            this.Text26.Parent = this.DataBand1;
            this.GroupFooterBand1.Page = this.Page1;
            this.GroupFooterBand1.Parent = this.Page1;
            this.Text19.Page = this.Page1;
            this.Text19.Parent = this.GroupFooterBand1;
            this.Text34.Page = this.Page1;
            this.Text34.Parent = this.GroupFooterBand1;
            this.Text35.Page = this.Page1;
            this.Text35.Parent = this.GroupFooterBand1;
            this.Text36.Page = this.Page1;
            this.Text36.Parent = this.GroupFooterBand1;
            this.Text43.Page = this.Page1;
            this.Text43.Parent = this.GroupFooterBand1;
            this.Text46.Page = this.Page1;
            this.Text46.Parent = this.GroupFooterBand1;
            this.Text47.Page = this.Page1;
            this.Text47.Parent = this.GroupFooterBand1;
            this.Text48.Page = this.Page1;
            this.Text48.Parent = this.GroupFooterBand1;
            this.Text50.Page = this.Page1;
            this.Text50.Parent = this.GroupFooterBand1;
            this.Text51.Page = this.Page1;
            this.Text51.Parent = this.GroupFooterBand1;
            this.Text54.Page = this.Page1;
            this.Text54.Parent = this.GroupFooterBand1;
            this.Text52.Page = this.Page1;
            this.Text52.Parent = this.GroupFooterBand1;
            this.Text53.Page = this.Page1;
            this.Text53.Parent = this.GroupFooterBand1;
            this.Text55.Page = this.Page1;
            this.Text55.Parent = this.GroupFooterBand1;
            this.HorizontalLinePrimitive2.Page = this.Page1;
            this.HorizontalLinePrimitive2.Parent = this.GroupFooterBand1;
            this.HeaderBand1.Page = this.Page1;
            this.HeaderBand1.Parent = this.Page1;
            this.Text40.Page = this.Page1;
            this.Text40.Parent = this.HeaderBand1;
            this.HorizontalLinePrimitive3.Page = this.Page1;
            this.HorizontalLinePrimitive3.Parent = this.HeaderBand1;
            // DataBand2 and its five children are linked last, matching their place at the end of
            // the page's component list.
            this.DataBand2.Page = this.Page1;
            this.DataBand2.Parent = this.Page1;
            this.Text37.Page = this.Page1;
            this.Text37.Parent = this.DataBand2;
            this.Text38.Page = this.Page1;
            this.Text38.Parent = this.DataBand2;
            this.Text39.Page = this.Page1;
            this.Text39.Parent = this.DataBand2;
            this.Text49.Page = this.Page1;
            this.Text49.Parent = this.DataBand2;
            this.HorizontalLinePrimitive4.Page = this.Page1;
            this.HorizontalLinePrimitive4.Parent = this.DataBand2;
            // The handler runs once the report finishes rendering, after all bands have produced
            // their output.
            this.EndRender += this.Lista_facturiWordsToEnd__EndRender;
            // Clearing each list before AddRange means the lists hold exactly the components named
            // here, even if something was added earlier.
            this.PageFooterBand1.Components.Clear();
            this.PageFooterBand1.Components.AddRange(new StiComponent[] {
            this.Text44,
            this.Text45});
            // GroupHeaderBand1 receives 27 texts and one line. The list holds Text7 before Text6,
            // which is the order kept in the band.
            this.GroupHeaderBand1.Components.Clear();
            this.GroupHeaderBand1.Components.AddRange(new StiComponent[] {
            this.Text1,
            this.Text2,
            this.Text3,
            this.Text4,
            this.Text5,
            this.Text7,
            this.Text6,
            this.Text8,
            this.Text9,
            this.Text10,
            this.Text11,
            this.Text12,
            this.Text13,
            this.Text14,
            this.Text15,
            this.Text16,
            this.Text17,
            this.Text18,
            this.Text27,
            this.Text28,
            this.Text29,
            this.Text30,
            this.Text31,
            this.Text32,
            this.Text33,
            this.Text42,
            this.Text41,
            this.HorizontalLinePrimitive1});
            // DataBand1 holds seven cells, Text20 to Text26, which repeat for each row the band
            // prints.
            this.DataBand1.Components.Clear();
            this.DataBand1.Components.AddRange(new StiComponent[] {
            this.Text20,
            this.Text21,
            this.Text22,
            this.Text23,
            this.Text24,
            this.Text25,
            this.Text26});
            // GroupFooterBand1 holds 14 texts and one line. Text54 sits between Text51 and Text52
            // in this list.
            this.GroupFooterBand1.Components.Clear();
            this.GroupFooterBand1.Components.AddRange(new StiComponent[] {
            this.Text19,
            this.Text34,
            this.Text35,
            this.Text36,
            this.Text43,
            this.Text46,
            this.Text47,
            this.Text48,
            this.Text50,
            this.Text51,
            this.Text54,
            this.Text52,
            this.Text53,
            this.Text55,
            this.HorizontalLinePrimitive2});
            this.HeaderBand1.Components.Clear();
            this.HeaderBand1.Components.AddRange(new StiComponent[] {
            this.Text40,
            this.HorizontalLinePrimitive3});
            // The five items added here are the ones created at the top of this method, with the
            // line added last.
            this.DataBand2.Components.Clear();
            this.DataBand2.Components.AddRange(new StiComponent[] {
            this.Text37,
            this.Text38,
            this.Text39,
            this.Text49,
            this.HorizontalLinePrimitive4});
            // Stimulsoft ties a group header and footer to a data band, and a header band to a
            // data band, by their position in this list. Keep GroupHeaderBand1, DataBand1 and
            // GroupFooterBand1 together in that order, and keep HeaderBand1 directly before
            // DataBand2.
            this.Page1.Components.Clear();
            this.Page1.Components.AddRange(new StiComponent[] {
            this.PageFooterBand1,
            this.GroupHeaderBand1,
            this.DataBand1,
            this.GroupFooterBand1,
            this.HeaderBand1,
            this.DataBand2});
            // The report has a single page, so every band above renders within Page1.
            this.Pages.Clear();
            this.Pages.AddRange(new StiPage[] {
            this.Page1});
            // Both relations join data sources in the dictionary. Across tb, tbp and trtva,
            // NUMARFULL is the only column present in all three.
            this.Dictionary.Relations.Add(this.ParentRelNRF);
            this.Dictionary.Relations.Add(this.ParentRtva);
            // StiDataColumn takes a name, a source name, an alias and a type, and here all three
            // names are identical. Renaming a column therefore means changing the column in the
            // data and every expression that reads it together. In tb, DATA and DATAS are declared
            // as strings, and TOTF, TOTBZ and TOTTVA are the only decimal columns.
            this.tb.Columns.AddRange(new StiDataColumn[] {
            new StiDataColumn("IDX", "IDX", "IDX", typeof(string)),
            new StiDataColumn("NUMARFULL", "NUMARFULL", "NUMARFULL", typeof(string)),
            new StiDataColumn("DATA", "DATA", "DATA", typeof(string)),
            new StiDataColumn("DATAS", "DATAS", "DATAS", typeof(string)),
            new StiDataColumn("TIP", "TIP", "TIP", typeof(string)),
            new StiDataColumn("MONEDA", "MONEDA", "MONEDA", typeof(string)),
            new StiDataColumn("DENC", "DENC", "DENC", typeof(string)),
            new StiDataColumn("CIFC", "CIFC", "CIFC", typeof(string)),
            new StiDataColumn("STRADAC", "STRADAC", "STRADAC", typeof(string)),
            new StiDataColumn("DENF", "DENF", "DENF", typeof(string)),
            new StiDataColumn("CIFF", "CIFF", "CIFF", typeof(string)),
            new StiDataColumn("STRADAF", "STRADAF", "STRADAF", typeof(string)),
            new StiDataColumn("TELF", "TELF", "TELF", typeof(string)),
            new StiDataColumn("TELC", "TELC", "TELC", typeof(string)),
            new StiDataColumn("TOTF", "TOTF", "TOTF", typeof(decimal)),
            new StiDataColumn("TOTBZ", "TOTBZ", "TOTBZ", typeof(decimal)),
            new StiDataColumn("TOTTVA", "TOTTVA", "TOTTVA", typeof(decimal)),
            new StiDataColumn("IDDESC", "IDDESC", "IDDESC", typeof(string)),
            new StiDataColumn("NOTE", "NOTE", "NOTE", typeof(string)),
            new StiDataColumn("DEPLATA", "DEPLATA", "DEPLATA", typeof(string))});
            // Columns are added before the source is registered, so tb enters the dictionary with
            // its full schema.
            this.DataSources.Add(this.tb);
            // In tbp, POZ is declared long and PTVA int, while CANT, PRET and BZPOZ are decimal.
            // Expressions reading these columns get those types.
            this.tbp.Columns.AddRange(new StiDataColumn[] {
            new StiDataColumn("NUMARFULL", "NUMARFULL", "NUMARFULL", typeof(string)),
            new StiDataColumn("POZ", "POZ", "POZ", typeof(long)),
            new StiDataColumn("DEN", "DEN", "DEN", typeof(string)),
            new StiDataColumn("UM", "UM", "UM", typeof(string)),
            new StiDataColumn("CANT", "CANT", "CANT", typeof(decimal)),
            new StiDataColumn("PRET", "PRET", "PRET", typeof(decimal)),
            new StiDataColumn("BZPOZ", "BZPOZ", "BZPOZ", typeof(decimal)),
            new StiDataColumn("PTVA", "PTVA", "PTVA", typeof(int)),
            new StiDataColumn("TIPTVA", "TIPTVA", "TIPTVA", typeof(string))});
            this.DataSources.Add(this.tbp);
            // trtva shares both TIP and NUMARFULL with tb, and it shares only NUMARFULL with tbp.
            // PROC is an int, while BZ and TVA are decimal.
            this.trtva.Columns.AddRange(new StiDataColumn[] {
            new StiDataColumn("TIP", "TIP", "TIP", typeof(string)),
            new StiDataColumn("PROC", "PROC", "PROC", typeof(int)),
            new StiDataColumn("BZ", "BZ", "BZ", typeof(decimal)),
            new StiDataColumn("TVA", "TVA", "TVA", typeof(decimal)),
            new StiDataColumn("NUMARFULL", "NUMARFULL", "NUMARFULL", typeof(string)),
            new StiDataColumn("EXPL", "EXPL", "EXPL", typeof(string))});
            // The data sources end up registered in the order tb, tbp, trtva.
            this.DataSources.Add(this.trtva);
        }
    }
}
