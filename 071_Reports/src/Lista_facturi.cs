/*
 * Builds a printable A4 report that lists goods rows from the tb data source under a header filled
 * from caller-set string fields. The constructor builds the whole layout through
 * InitializeComponent: a title band with labels, parameter values and a QR code, a data band
 * repeated once per tb row, and a page footer. During rendering the engine calls each text
 * component's GetValue handler, which reads either a public field or the current tb row. The
 * footer page count is finished only after rendering, when the EndRender handler swaps that footer
 * text's value provider.
 */
using System;
using Stimulsoft.Base;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Print;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Events;

namespace Reports
{
    /// <summary>
    /// Report whose layout, variables and data source schema are all set up in its constructor, so
    /// a new instance only needs its parameter fields set and its tb data supplied before
    /// rendering.
    /// </summary>
    public class Lista_facturi : StiReport
    {
        /// <summary>
        /// Caller-supplied strings read by the GetValue handlers while rendering.
        /// InitializeComponent resets every one of them to empty, so assign them after construction
        /// and before rendering. wSftExp is shown in the footer through Text45.
        /// </summary>
        public string wSftExp = "";
        public string pInf = "";
        public string pUIT = "";
        public string pIdx = "";
        public string pPart = "";
        public string pOrg = "";
        public string pMas = "";
        public string pDoc = "";
        public string pLocI = "";
        public string pLocD = "";
        public string pTitlu = "";
        /// <summary>
        /// Passed unchanged as the content of the QR code in BarCode1.
        /// </summary>
        public string pQr = "";
        /// <summary>
        /// Created, positioned and parented in InitializeComponent. Text23, Text24, Text26 and
        /// Text11 are also read inside their own handlers for their TextFormat, so those must exist
        /// before rendering starts.
        /// </summary>
        public StiPage Page1;
        public StiReportTitleBand ReportTitleBand1;
        public StiText Text2;
        public StiText Text3;
        public StiText Text4;
        public StiText Text9;
        public StiText Text10;
        public StiText Text13;
        public StiText Text14;
        public StiText Text16;
        public StiText Text28;
        public StiText Text29;
        public StiText Text30;
        public StiText Text31;
        public StiText Text33;
        public StiText Text42;
        public StiText Text7;
        public StiText Text8;
        public StiText Text12;
        public StiText Text15;
        public StiText Text17;
        public StiText Text27;
        public StiText Text6;
        public StiText Text1;
        public Stimulsoft.Report.BarCodes.StiBarCode BarCode1;
        public Stimulsoft.Report.Components.StiHorizontalLinePrimitive HorizontalLinePrimitive1;
        public StiPageFooterBand PageFooterBand1;
        public StiText Text44;
        public StiText Text45;
        public StiDataBand DataBand1;
        public StiText Text20;
        public StiText Text21;
        public StiText Text22;
        public StiText Text23;
        public StiText Text24;
        public StiText Text26;
        public StiText Text5;
        public StiText Text11;
        public Stimulsoft.Report.Components.StiWatermark Page1_Watermark;
        public StiPrinterSettings eTransport_PrinterSettings;
        
        /// <summary>
        /// Typed view over the data source named "tb". Each property reads the named column of the
        /// current row and converts it through ChangeType, so the names here must match the columns
        /// added at the end of InitializeComponent.
        /// </summary>
        public class tbDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            public tbDataSource()
                : base("tb", "tb")
            {
            }
            public virtual string DENP
            {
                get { return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENP"], typeof(string), true)));}
            }
            public virtual string CODI
            {
                get { return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CODI"], typeof(string), true)));}
            }
            /// <summary>
            /// The decimal columns feed the right-aligned numeric cells of the data band.
            /// </summary>
            public virtual decimal CANT
            {
                get { return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["CANT"], typeof(decimal), true)));}
            }
            public virtual decimal GBRUT
            {
                get { return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["GBRUT"], typeof(decimal), true)));}
            }
            public virtual decimal GNET
            {
                get { return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["GNET"], typeof(decimal), true)));}
            }
            public virtual decimal VALFT
            {
                get { return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["VALFT"], typeof(decimal), true)));}
            }
            public virtual string SCOP
            {
                get { return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["SCOP"], typeof(string), true)));}
            }
        }

        /// <summary>
        /// Created first in InitializeComponent and registered in DataSources. DataBand1 binds to
        /// it by the name "tb", not through this field.
        /// </summary>
        public tbDataSource tb;
        /// <summary>
        /// Runs the whole layout setup, which also clears the parameter fields.
        /// </summary>
        public Lista_facturi()
        {
            this.InitializeComponent();
        }

        #region Events
        
        /// <summary>
        /// ToString is given the sender so the conversion runs in the context of the component
        /// being rendered.
        /// </summary>
        public void Text2__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pUIT, true);
        }
        
        public void Text3__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "UIT:";
        }
        
        public void Text4__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pInf, true);
        }
        
        public void Text9__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Organizator transport:";
        }
        
        public void Text10__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pOrg, true);
        }
        
        public void Text13__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Partener:";
        }
        
        public void Text14__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pPart, true);
        }
        
        public void Text16__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pLocI, true);
        }
        
        public void Text28__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Bunuri";
        }
        
        public void Text29__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "UM";
        }
        
        public void Text30__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Cantitate";
        }
        
        public void Text31__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Gr.Bruta";
        }
        
        public void Text33__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Valoare fara Tva";
        }
        
        /// <summary>
        /// The label is always printed; with pIdx empty only the prefix text appears. Text7 and
        /// Text12 follow the same pattern with pMas and pDoc.
        /// </summary>
        public void Text42__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Index transmitere: " + this.ToString(sender, pIdx, true);
        }
        
        public void Text7__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Nr.masina: " + this.ToString(sender, pMas, true);
        }
        
        public void Text8__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Start traseu:";
        }
        
        public void Text12__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Documente: " + this.ToString(sender, pDoc, true);
        }
        
        public void Text15__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pLocD, true);
        }
        
        public void Text17__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Final traseu:";
        }
        
        public void Text27__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Nr.crt.";
        }
        
        public void Text6__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "Gr.Neta";
        }
        
        public void Text1__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, pTitlu, true);
        }
        
        /// <summary>
        /// Whatever pQr holds at render time becomes the QR code content.
        /// </summary>
        public void BarCode1__GetBarCode(object sender, StiValueEventArgs e)
        {
            e.Value = pQr;
        }
        
        /// <summary>
        /// At render time this produces a placeholder string, and StoreToPrinted keeps it on the
        /// printed component. The real text comes later from Text44_GetValue_End, after EndRender
        /// swaps the provider.
        /// </summary>
        public void Text44__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = "#%#pagina {PageNumber} din {TotalPageCount}";
            e.StoreToPrinted = true;
        }
        
        /// <summary>
        /// Used once the page count is known, for example page 2 of 5 gives "pagina 2 din 5".
        /// </summary>
        public string Text44_GetValue_End(StiComponent sender)
        {
            return "pagina " + this.ToString(sender, PageNumber, true) + " din " + this.ToString(sender, TotalPageCount, true);
        }
        
        public void Text45__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, wSftExp, true);
        }
        
        /// <summary>
        /// Row number of the data band followed by a dot, so the third row prints "3.".
        /// </summary>
        public void Text20__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, LineThrough, true) + ".";
        }
        
        public void Text21__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, tb.DENP, true);
        }
        
        public void Text22__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, tb.CODI, true);
        }
        
        /// <summary>
        /// The value passes through CheckExcelValue and is then formatted by the cell's own
        /// TextFormat. The number of decimals is therefore set in InitializeComponent, not here.
        /// </summary>
        public void Text23__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = Text23.TextFormat.Format(this.CheckExcelValue(sender, tb.CANT));
        }
        
        public void Text24__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = Text24.TextFormat.Format(this.CheckExcelValue(sender, tb.GBRUT));
        }
        
        /// <summary>
        /// Same path as Text23, but this cell's TextFormat is built with 2 where Text23, Text24 and
        /// Text11 pass 3.
        /// </summary>
        public void Text26__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = Text26.TextFormat.Format(this.CheckExcelValue(sender, tb.VALFT));
        }
        
        /// <summary>
        /// Printed on a second line of the row, below the product text, in a smaller font.
        /// </summary>
        public void Text5__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = this.ToString(sender, tb.SCOP, true);
        }
        
        public void Text11__GetValue(object sender, StiGetValueEventArgs e)
        {
            e.Value = Text11.TextFormat.Format(this.CheckExcelValue(sender, tb.GNET));
        }
        
        /// <summary>
        /// Runs after all pages are rendered, when TotalPageCount is final. It replaces the footer
        /// text's value with Text44_GetValue_End, so every page shows its own number and the true
        /// total.
        /// </summary>
        public void eTransportWordsToEnd__EndRender(object sender, System.EventArgs e)
        {
            ((StiSimpleText)(Text44)).SetText(new StiGetValue(this.Text44_GetValue_End));
        }
        #endregion Events

        #region Report Designer generated code
        /// <summary>
        /// The order of steps matters. tb and the dictionary variables come first, then the fields
        /// are reset and every component is built. Page and Parent links are set next, then each
        /// container's Components list is cleared and refilled, and Pages is filled. Last, the
        /// columns are added to tb and tb is added to DataSources, so the DataSourceName "tb" on
        /// DataBand1 can be found by name.
        /// </summary>
        private void InitializeComponent()
        {
            this.tb = new Reports.Lista_facturi.tbDataSource();
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wSftExp", "wSftExp", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pInf", "pInf", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pUIT", "pUIT", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pIdx", "pIdx", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pPart", "pPart", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pOrg", "pOrg", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pMas", "pMas", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pDoc", "pDoc", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pLocI", "pLocI", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pLocD", "pLocD", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pTitlu", "pTitlu", "", typeof(string), "", false, false, false));
            base.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "pQr", "pQr", "", typeof(string), "", false, false, false));
            this.NeedsCompiling = false;
            this.wSftExp = "";
            this.pInf = "";
            this.pUIT = "";
            this.pIdx = "";
            this.pPart = "";
            this.pOrg = "";
            this.pMas = "";
            this.pDoc = "";
            this.pLocI = "";
            this.pLocD = "";
            this.pTitlu = "";
            this.pQr = "";
            this.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2;
            this.PreviewSettings = 30281823;
            this.ReferencedAssemblies = new string[] {
                    "System.Dll",
                    "System.Drawing.Dll",
                    "System.Windows.Forms.Dll",
                    "System.Data.Dll",
                    "System.Xml.Dll",
                    "Stimulsoft.Controls.Dll",
                    "Stimulsoft.Base.Dll",
                    "Stimulsoft.Report.Dll"};
            this.ReportAlias = "eTransport";
            this.ReportChanged = System.DateTime.Parse("2024-08-28T15:14:44.878");
            this.ReportCreated = System.DateTime.Parse("2008-12-19T13:02:38");
            this.ReportFile = "D:\\b_teh\\gestiune_app\\reports\\ltr.mrt";
            this.ReportGuid = "ed05920896d34ba5bd1fd8b56dd13fa6";
            this.ReportName = "eTransport";
            this.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches;
            this.ReportVersion = "2011.1.904";
            this.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp;
            // 
            // Page1
            // 
            this.Page1 = new StiPage();
            this.Page1.Guid = "fe8ef520d51d44598185d65f0518b118";
            this.Page1.Name = "Page1";
            this.Page1.PageHeight = 11.69d;
            this.Page1.PageWidth = 8.27d;
            this.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4;
            this.Page1.TitleBeforeHeader = true;
            this.Page1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Page1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // ReportTitleBand1
            // 
            this.ReportTitleBand1 = new StiReportTitleBand();
            this.ReportTitleBand1.ClientRectangle = new RectangleD(0, 0.15d, 7.79d, 2.94d);
            this.ReportTitleBand1.Name = "ReportTitleBand1";
            this.ReportTitleBand1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.ReportTitleBand1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // Text2
            // 
            this.Text2 = new StiText();
            this.Text2.ClientRectangle = new RectangleD(6.39, 0.5, 1.37, 0.25);
            this.Text2.Guid = "ff69a68efc4348459596bf6e3102b765";
            this.Text2.Name = "Text2";
            this.Text2.GetValue += new StiGetValueEventHandler(this.Text2__GetValue);
            this.Text2.Type = StiSystemTextType.Expression;
            this.Text2.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text2.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text2.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text2.Interaction = null;
            this.Text2.Margins = new StiMargins(0, 0, 0, 0);
            this.Text2.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text2.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text3
            // 
            this.Text3 = new StiText();
            this.Text3.ClientRectangle = new RectangleD(6.07, 0.5, 0.29, 0.25);
            this.Text3.Guid = "7527759a409244b287f95f7aa6ede209";
            this.Text3.Name = "Text3";
            this.Text3.GetValue += new StiGetValueEventHandler(this.Text3__GetValue);
            this.Text3.Type = StiSystemTextType.Expression;
            this.Text3.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text3.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text3.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text3.Interaction = null;
            this.Text3.Margins = new StiMargins(0, 0, 0, 0);
            this.Text3.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text3.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text4
            // 
            this.Text4 = new StiText();
            this.Text4.ClientRectangle = new RectangleD(0.01, 0.5, 4.11, 0.2);
            this.Text4.Guid = "3da2909e38fd49abb44b1cdfabfa03db";
            this.Text4.Name = "Text4";
            this.Text4.GetValue += new StiGetValueEventHandler(this.Text4__GetValue);
            this.Text4.Type = StiSystemTextType.Expression;
            this.Text4.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text4.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text4.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text4.Interaction = null;
            this.Text4.Margins = new StiMargins(0, 0, 0, 0);
            this.Text4.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text4.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text9
            // 
            this.Text9 = new StiText();
            this.Text9.ClientRectangle = new RectangleD(0.01, 0.94d, 0.65d, 0.31d);
            this.Text9.Guid = "1139b6c9f8f844da959195b180cd72f6";
            this.Text9.Name = "Text9";
            this.Text9.GetValue += new StiGetValueEventHandler(this.Text9__GetValue);
            this.Text9.Type = StiSystemTextType.Expression;
            this.Text9.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text9.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text9.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text9.Interaction = null;
            this.Text9.Margins = new StiMargins(0, 0, 0, 0);
            this.Text9.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text9.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text10
            // 
            this.Text10 = new StiText();
            this.Text10.ClientRectangle = new RectangleD(0.67d, 0.94d, 7.07d, 0.24d);
            this.Text10.Guid = "a2fa08a2f728419687d75adfca2b9859";
            this.Text10.Name = "Text10";
            this.Text10.GetValue += new StiGetValueEventHandler(this.Text10__GetValue);
            this.Text10.Type = StiSystemTextType.Expression;
            this.Text10.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text10.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text10.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text10.Interaction = null;
            this.Text10.Margins = new StiMargins(0, 0, 0, 0);
            this.Text10.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text10.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text13
            // 
            this.Text13 = new StiText();
            this.Text13.ClientRectangle = new RectangleD(0.01, 0.75d, 0.6d, 0.19d);
            this.Text13.Guid = "59f52567fce742eea7e94e30660dada0";
            this.Text13.Name = "Text13";
            this.Text13.GetValue += new StiGetValueEventHandler(this.Text13__GetValue);
            this.Text13.Type = StiSystemTextType.Expression;
            this.Text13.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text13.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text13.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text13.Interaction = null;
            this.Text13.Margins = new StiMargins(0, 0, 0, 0);
            this.Text13.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text13.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text14
            // 
            this.Text14 = new StiText();
            this.Text14.ClientRectangle = new RectangleD(0.67d, 0.75d, 7.07d, 0.19d);
            this.Text14.Guid = "9e9a21036f84474091a842777fc6faf2";
            this.Text14.Name = "Text14";
            this.Text14.GetValue += new StiGetValueEventHandler(this.Text14__GetValue);
            this.Text14.Type = StiSystemTextType.Expression;
            this.Text14.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text14.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text14.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text14.Interaction = null;
            this.Text14.Margins = new StiMargins(0, 0, 0, 0);
            this.Text14.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text14.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text16
            // 
            this.Text16 = new StiText();
            this.Text16.ClientRectangle = new RectangleD(0.73d, 1.73d, 5.8d, 0.43d);
            this.Text16.Guid = "14dd40442997487cac83c59dc824ceb4";
            this.Text16.Name = "Text16";
            this.Text16.GetValue += new StiGetValueEventHandler(this.Text16__GetValue);
            this.Text16.Type = StiSystemTextType.Expression;
            this.Text16.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text16.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text16.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text16.Interaction = null;
            this.Text16.Margins = new StiMargins(0, 0, 0, 0);
            this.Text16.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text16.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text28
            // 
            this.Text28 = new StiText();
            this.Text28.ClientRectangle = new RectangleD(2.21d, 2.75d, 0.58d, 0.15d);
            this.Text28.Guid = "e7cad4a8a9d9418c8f0d133f6ad30b3a";
            this.Text28.Name = "Text28";
            this.Text28.GetValue += new StiGetValueEventHandler(this.Text28__GetValue);
            this.Text28.Type = StiSystemTextType.Expression;
            this.Text28.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text28.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text28.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text28.Interaction = null;
            this.Text28.Margins = new StiMargins(0, 0, 0, 0);
            this.Text28.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text28.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text29
            // 
            this.Text29 = new StiText();
            this.Text29.ClientRectangle = new RectangleD(4.76d, 2.74d, 0.26d, 0.15d);
            this.Text29.Guid = "4a49cb245a2d4e2bb2863a848a4195a8";
            this.Text29.Name = "Text29";
            this.Text29.GetValue += new StiGetValueEventHandler(this.Text29__GetValue);
            this.Text29.Type = StiSystemTextType.Expression;
            this.Text29.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text29.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text29.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text29.Interaction = null;
            this.Text29.Margins = new StiMargins(0, 0, 0, 0);
            this.Text29.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text29.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text30
            // 
            this.Text30 = new StiText();
            this.Text30.ClientRectangle = new RectangleD(5.17d, 2.76d, 0.51d, 0.15d);
            this.Text30.Guid = "fd81d2e3f5c444c1940a7ffbe4f33910";
            this.Text30.Name = "Text30";
            this.Text30.GetValue += new StiGetValueEventHandler(this.Text30__GetValue);
            this.Text30.Type = StiSystemTextType.Expression;
            this.Text30.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text30.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text30.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text30.Interaction = null;
            this.Text30.Margins = new StiMargins(0, 0, 0, 0);
            this.Text30.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text30.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text31
            // 
            this.Text31 = new StiText();
            this.Text31.ClientRectangle = new RectangleD(5.88d, 2.77d, 0.53d, 0.15d);
            this.Text31.Guid = "7ff4b2398619429c9eb744cc91998933";
            this.Text31.Name = "Text31";
            this.Text31.GetValue += new StiGetValueEventHandler(this.Text31__GetValue);
            this.Text31.Type = StiSystemTextType.Expression;
            this.Text31.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text31.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text31.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text31.Interaction = null;
            this.Text31.Margins = new StiMargins(0, 0, 0, 0);
            this.Text31.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text31.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text33
            // 
            this.Text33 = new StiText();
            this.Text33.ClientRectangle = new RectangleD(7.28d, 2.65d, 0.46d, 0.24d);
            this.Text33.Guid = "82303313457c4e95bdf2ab802484f007";
            this.Text33.Name = "Text33";
            this.Text33.GetValue += new StiGetValueEventHandler(this.Text33__GetValue);
            this.Text33.Type = StiSystemTextType.Expression;
            this.Text33.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text33.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text33.Font = new System.Drawing.Font("Arial", 8F);
            this.Text33.Interaction = null;
            this.Text33.Margins = new StiMargins(0, 0, 0, 0);
            this.Text33.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text33.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text42
            // 
            this.Text42 = new StiText();
            this.Text42.ClientRectangle = new RectangleD(4.13d, 0.5d, 1.92d, 0.15d);
            this.Text42.Guid = "b03ef51041b84605a548d605907654f7";
            this.Text42.Name = "Text42";
            this.Text42.GetValue += new StiGetValueEventHandler(this.Text42__GetValue);
            this.Text42.Type = StiSystemTextType.Expression;
            this.Text42.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text42.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text42.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text42.Interaction = null;
            this.Text42.Margins = new StiMargins(0, 0, 0, 0);
            this.Text42.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text42.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text7
            // 
            this.Text7 = new StiText();
            this.Text7.ClientRectangle = new RectangleD(0.01d, 1.3d, 6.52d, 0.15d);
            this.Text7.Guid = "82d9f52b85af426c9f80871f1261e999";
            this.Text7.Name = "Text7";
            this.Text7.GetValue += new StiGetValueEventHandler(this.Text7__GetValue);
            this.Text7.Type = StiSystemTextType.Expression;
            this.Text7.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text7.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text7.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text7.Interaction = null;
            this.Text7.Margins = new StiMargins(0, 0, 0, 0);
            this.Text7.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text7.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text8
            // 
            this.Text8 = new StiText();
            this.Text8.ClientRectangle = new RectangleD(0.01d, 1.73d, 0.71d, 0.21d);
            this.Text8.Guid = "1e999b23c2f24503b2fb58e5dc14a23f";
            this.Text8.Name = "Text8";
            this.Text8.GetValue += new StiGetValueEventHandler(this.Text8__GetValue);
            this.Text8.Type = StiSystemTextType.Expression;
            this.Text8.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text8.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text8.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text8.Interaction = null;
            this.Text8.Margins = new StiMargins(0, 0, 0, 0);
            this.Text8.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text8.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text12
            // 
            this.Text12 = new StiText();
            this.Text12.ClientRectangle = new RectangleD(0.01d, 1.48d, 6.51d, 0.15d);
            this.Text12.Guid = "1a4c7b02a681474a848b95cd87fe783e";
            this.Text12.Name = "Text12";
            this.Text12.GetValue += new StiGetValueEventHandler(this.Text12__GetValue);
            this.Text12.Type = StiSystemTextType.Expression;
            this.Text12.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text12.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text12.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text12.Interaction = null;
            this.Text12.Margins = new StiMargins(0, 0, 0, 0);
            this.Text12.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text12.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text15
            // 
            this.Text15 = new StiText();
            this.Text15.ClientRectangle = new RectangleD(0.73d, 2.18d, 5.8d, 0.38d);
            this.Text15.Guid = "62543019188b4c0c9e4d37a2a035bb80";
            this.Text15.Name = "Text15";
            this.Text15.GetValue += new StiGetValueEventHandler(this.Text15__GetValue);
            this.Text15.Type = StiSystemTextType.Expression;
            this.Text15.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text15.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text15.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text15.Interaction = null;
            this.Text15.Margins = new StiMargins(0, 0, 0, 0);
            this.Text15.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text15.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text17
            // 
            this.Text17 = new StiText();
            this.Text17.ClientRectangle = new RectangleD(0d, 2.17d, 0.71d, 0.2d);
            this.Text17.Guid = "e823d4fb5e80461c9c0541f9c9e8c41d";
            this.Text17.Name = "Text17";
            this.Text17.GetValue += new StiGetValueEventHandler(this.Text17__GetValue);
            this.Text17.Type = StiSystemTextType.Expression;
            this.Text17.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text17.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text17.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text17.Interaction = null;
            this.Text17.Margins = new StiMargins(0, 0, 0, 0);
            this.Text17.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text17.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text27
            // 
            this.Text27 = new StiText();
            this.Text27.ClientRectangle = new RectangleD(0.03d, 2.75d, 0.37d, 0.15d);
            this.Text27.Guid = "21310271f4884cf8b76d6d36bcd2b8fb";
            this.Text27.Name = "Text27";
            this.Text27.GetValue += new StiGetValueEventHandler(this.Text27__GetValue);
            this.Text27.Type = StiSystemTextType.Expression;
            this.Text27.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text27.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text27.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text27.Interaction = null;
            this.Text27.Margins = new StiMargins(0, 0, 0, 0);
            this.Text27.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text27.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text6
            // 
            this.Text6 = new StiText();
            this.Text6.ClientRectangle = new RectangleD(6.58d, 2.75d, 0.52d, 0.15d);
            this.Text6.Guid = "ad4be5ae7261490992e3ba8528cd8e2f";
            this.Text6.Name = "Text6";
            this.Text6.GetValue += new StiGetValueEventHandler(this.Text6__GetValue);
            this.Text6.Type = StiSystemTextType.Expression;
            this.Text6.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text6.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text6.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text6.Interaction = null;
            this.Text6.Margins = new StiMargins(0, 0, 0, 0);
            this.Text6.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text6.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text1
            // 
            this.Text1 = new StiText();
            this.Text1.ClientRectangle = new RectangleD(0.02d, 0.1d, 7.7d, 0.19d);
            this.Text1.Guid = "9f864011f0154fc88118d7a45e305fbc";
            this.Text1.Name = "Text1";
            this.Text1.GetValue += new StiGetValueEventHandler(this.Text1__GetValue);
            this.Text1.Type = StiSystemTextType.Expression;
            this.Text1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text1.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text1.Interaction = null;
            this.Text1.Margins = new StiMargins(0, 0, 0, 0);
            this.Text1.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text1.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // BarCode1
            // 
            this.BarCode1 = new Stimulsoft.Report.BarCodes.StiBarCode();
            this.BarCode1.BackColor = System.Drawing.Color.Transparent;
            this.BarCode1.ClientRectangle = new RectangleD(6.54d, 1.25d, 1.2d, 1.17d);
            this.BarCode1.GetBarCode += new StiValueEventHandler(this.BarCode1__GetBarCode);
            this.BarCode1.ForeColor = System.Drawing.Color.Black;
            this.BarCode1.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center;
            this.BarCode1.Name = "BarCode1";
            this.BarCode1.BarCodeType = new Stimulsoft.Report.BarCodes.StiQRCodeBarCodeType(30f, Stimulsoft.Report.BarCodes.StiQRCodeErrorCorrectionLevel.Level1, Stimulsoft.Report.BarCodes.StiQRCodeSize.Automatic);
            this.BarCode1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.BarCode1.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel);
            this.BarCode1.Guid = null;
            this.BarCode1.Interaction = null;
            // 
            // HorizontalLinePrimitive1
            // 
            this.HorizontalLinePrimitive1 = new Stimulsoft.Report.Components.StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive1.ClientRectangle = new RectangleD(0d, 2.92d, 7.78d, 0.01d);
            this.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black;
            this.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1";
            this.HorizontalLinePrimitive1.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.HorizontalLinePrimitive1.Guid = null;
            this.HorizontalLinePrimitive1.Interaction = null;
            this.HorizontalLinePrimitive1.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // 
            // ReportTitleBand1
            // 
            this.ReportTitleBand1.Guid = null;
            this.ReportTitleBand1.Interaction = null;
            // 
            // PageFooterBand1
            // 
            this.PageFooterBand1 = new StiPageFooterBand();
            this.PageFooterBand1.ClientRectangle = new RectangleD(0, 11.13d, 7.79d, 0.16d);
            this.PageFooterBand1.Name = "PageFooterBand1";
            this.PageFooterBand1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.PageFooterBand1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            // 
            // Text44
            // 
            this.Text44 = new StiText();
            this.Text44.ClientRectangle = new RectangleD(0.02d, -0.03d, 2.05d, 0.2d);
            this.Text44.Guid = "8dbd15cbd41c47e5b0caae7c38f99e56";
            this.Text44.Name = "Text44";
            this.Text44.GetValue += new StiGetValueEventHandler(this.Text44__GetValue);
            this.Text44.Type = StiSystemTextType.Expression;
            this.Text44.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text44.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text44.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Italic);
            this.Text44.Interaction = null;
            this.Text44.Margins = new StiMargins(0, 0, 0, 0);
            this.Text44.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text44.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text45
            // 
            this.Text45 = new StiText();
            this.Text45.ClientRectangle = new RectangleD(4.8d, -0.03d, 2.15d, 0.15d);
            this.Text45.Guid = "9708095d009d41b4b05e5d2b37d168a2";
            this.Text45.Name = "Text45";
            this.Text45.GetValue += new StiGetValueEventHandler(this.Text45__GetValue);
            this.Text45.Type = StiSystemTextType.Expression;
            this.Text45.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text45.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text45.Font = new System.Drawing.Font("Arial", 8F, System.Drawing.FontStyle.Italic);
            this.Text45.Interaction = null;
            this.Text45.Margins = new StiMargins(0, 0, 0, 0);
            this.Text45.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text45.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // PageFooterBand1
            // 
            this.PageFooterBand1.Guid = null;
            this.PageFooterBand1.Interaction = null;
            // 
            // DataBand1
            // 
            this.DataBand1 = new StiDataBand();
            this.DataBand1.ClientRectangle = new RectangleD(0, 3.39d, 7.79d, 0.38d);
            this.DataBand1.DataSourceName = "tb";
            this.DataBand1.Name = "DataBand1";
            this.DataBand1.Sort = new string[0];
            this.DataBand1.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.DataBand1.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.DataBand1.BusinessObjectGuid = null;
            // 
            // Text20
            // 
            this.Text20 = new StiText();
            this.Text20.ClientRectangle = new RectangleD(0.04d, 0d, 0.28d, 0.17d);
            this.Text20.Name = "Text20";
            this.Text20.GetValue += new StiGetValueEventHandler(this.Text20__GetValue);
            this.Text20.Type = StiSystemTextType.Expression;
            this.Text20.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text20.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text20.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text20.Guid = null;
            this.Text20.Interaction = null;
            this.Text20.Margins = new StiMargins(0, 0, 0, 0);
            this.Text20.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text20.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text21
            // 
            this.Text21 = new StiText();
            this.Text21.CanGrow = true;
            this.Text21.CanShrink = true;
            this.Text21.ClientRectangle = new RectangleD(0.29d, 0d, 4.4d, 0.17d);
            this.Text21.Guid = "9dc817403f7b4afcadd8e5f39d6af33e";
            this.Text21.Name = "Text21";
            this.Text21.GetValue += new StiGetValueEventHandler(this.Text21__GetValue);
            this.Text21.Type = StiSystemTextType.Expression;
            this.Text21.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text21.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text21.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text21.Interaction = null;
            this.Text21.Margins = new StiMargins(0, 0, 0, 0);
            this.Text21.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text21.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text22
            // 
            this.Text22 = new StiText();
            this.Text22.CanGrow = true;
            this.Text22.CanShrink = true;
            this.Text22.ClientRectangle = new RectangleD(4.71d, 0d, 0.38d, 0.17d);
            this.Text22.Guid = "21e0e2e60204450185e7ac8c28deeac2";
            this.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center;
            this.Text22.Name = "Text22";
            this.Text22.GetValue += new StiGetValueEventHandler(this.Text22__GetValue);
            this.Text22.Type = StiSystemTextType.Expression;
            this.Text22.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text22.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text22.Font = new System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text22.Interaction = null;
            this.Text22.Margins = new StiMargins(0, 0, 0, 0);
            this.Text22.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text22.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text23
            // 
            this.Text23 = new StiText();
            this.Text23.CanGrow = true;
            this.Text23.CanShrink = true;
            this.Text23.ClientRectangle = new RectangleD(5.1d, 0d, 0.6d, 0.17d);
            this.Text23.Guid = "3c70f25c770048e890ccc456e71d8722";
            this.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right;
            this.Text23.Name = "Text23";
            this.Text23.GetValue += new StiGetValueEventHandler(this.Text23__GetValue);
            this.Text23.Type = StiSystemTextType.Expression;
            this.Text23.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text23.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text23.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text23.Interaction = null;
            this.Text23.Margins = new StiMargins(0, 0, 0, 0);
            this.Text23.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text23.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, false, false, " ");
            this.Text23.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text24
            // 
            this.Text24 = new StiText();
            this.Text24.CanGrow = true;
            this.Text24.CanShrink = true;
            this.Text24.ClientRectangle = new RectangleD(5.71d, 0d, 0.66d, 0.17d);
            this.Text24.Guid = "3edd58c5f4b44078a32083e32830be58";
            this.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right;
            this.Text24.Name = "Text24";
            this.Text24.GetValue += new StiGetValueEventHandler(this.Text24__GetValue);
            this.Text24.Type = StiSystemTextType.Expression;
            this.Text24.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text24.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text24.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text24.Interaction = null;
            this.Text24.Margins = new StiMargins(0, 0, 0, 0);
            this.Text24.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text24.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, false, false, " ");
            this.Text24.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text26
            // 
            this.Text26 = new StiText();
            this.Text26.CanGrow = true;
            this.Text26.CanShrink = true;
            this.Text26.ClientRectangle = new RectangleD(7.08d, 0d, 0.68d, 0.17d);
            this.Text26.Guid = "0ce28095d88844f0b6fb58d8091b4d5c";
            this.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right;
            this.Text26.Name = "Text26";
            this.Text26.GetValue += new StiGetValueEventHandler(this.Text26__GetValue);
            this.Text26.Type = StiSystemTextType.Expression;
            this.Text26.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text26.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text26.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text26.Interaction = null;
            this.Text26.Margins = new StiMargins(0, 0, 0, 0);
            this.Text26.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text26.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text26.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text5
            // 
            this.Text5 = new StiText();
            this.Text5.CanGrow = true;
            this.Text5.CanShrink = true;
            this.Text5.ClientRectangle = new RectangleD(0.38d, 0.18d, 4.32d, 0.17d);
            this.Text5.Guid = "3df688981f1d4669a9715a41e802c93b";
            this.Text5.Name = "Text5";
            this.Text5.GetValue += new StiGetValueEventHandler(this.Text5__GetValue);
            this.Text5.Type = StiSystemTextType.DataColumn;
            this.Text5.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text5.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text5.Font = new System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text5.Interaction = null;
            this.Text5.Margins = new StiMargins(0, 0, 0, 0);
            this.Text5.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text5.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // Text11
            // 
            this.Text11 = new StiText();
            this.Text11.CanGrow = true;
            this.Text11.CanShrink = true;
            this.Text11.ClientRectangle = new RectangleD(6.38d, 0d, 0.66d, 0.17d);
            this.Text11.Guid = "465cfee9647948f0ab8c5b41b935b2f3";
            this.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right;
            this.Text11.Name = "Text11";
            this.Text11.GetValue += new StiGetValueEventHandler(this.Text11__GetValue);
            this.Text11.Type = StiSystemTextType.DataColumn;
            this.Text11.Border = new StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1d, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text11.Brush = new StiSolidBrush(System.Drawing.Color.Transparent);
            this.Text11.Font = new System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Text11.Interaction = null;
            this.Text11.Margins = new StiMargins(0, 0, 0, 0);
            this.Text11.TextBrush = new StiSolidBrush(System.Drawing.Color.Black);
            this.Text11.TextFormat = new Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, false, false, " ");
            this.Text11.TextOptions = new Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0f, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None);
            // 
            // DataBand1
            // 
            this.DataBand1.DataRelationName = null;
            this.DataBand1.Guid = null;
            this.DataBand1.Interaction = null;
            this.DataBand1.MasterComponent = null;
            this.Page1.ExcelSheetValue = null;
            this.Page1.Interaction = null;
            this.Page1.Margins = new StiMargins(0.39d, 0.09d, 0.01d, 0.39d);
            this.Page1_Watermark = new Stimulsoft.Report.Components.StiWatermark();
            this.Page1_Watermark.ShowBehind = true;
            this.Page1_Watermark.Font = new System.Drawing.Font("Arial", 50F);
            this.Page1_Watermark.Image = null;
            this.Page1_Watermark.TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))), ((int)(((byte)(192))))));
            // 
            // eTransport_PrinterSettings
            // 
            this.eTransport_PrinterSettings = new StiPrinterSettings();
            this.PrinterSettings = this.eTransport_PrinterSettings;
            this.Page1.Report = this;
            this.Page1.Watermark = this.Page1_Watermark;
            this.ReportTitleBand1.Page = this.Page1;
            this.ReportTitleBand1.Parent = this.Page1;
            this.Text2.Page = this.Page1;
            this.Text2.Parent = this.ReportTitleBand1;
            this.Text3.Page = this.Page1;
            this.Text3.Parent = this.ReportTitleBand1;
            this.Text4.Page = this.Page1;
            this.Text4.Parent = this.ReportTitleBand1;
            this.Text9.Page = this.Page1;
            this.Text9.Parent = this.ReportTitleBand1;
            this.Text10.Page = this.Page1;
            this.Text10.Parent = this.ReportTitleBand1;
            this.Text13.Page = this.Page1;
            this.Text13.Parent = this.ReportTitleBand1;
            this.Text14.Page = this.Page1;
            this.Text14.Parent = this.ReportTitleBand1;
            this.Text16.Page = this.Page1;
            this.Text16.Parent = this.ReportTitleBand1;
            this.Text28.Page = this.Page1;
            this.Text28.Parent = this.ReportTitleBand1;
            this.Text29.Page = this.Page1;
            this.Text29.Parent = this.ReportTitleBand1;
            this.Text30.Page = this.Page1;
            this.Text30.Parent = this.ReportTitleBand1;
            this.Text31.Page = this.Page1;
            this.Text31.Parent = this.ReportTitleBand1;
            this.Text33.Page = this.Page1;
            this.Text33.Parent = this.ReportTitleBand1;
            this.Text42.Page = this.Page1;
            this.Text42.Parent = this.ReportTitleBand1;
            this.Text7.Page = this.Page1;
            this.Text7.Parent = this.ReportTitleBand1;
            this.Text8.Page = this.Page1;
            this.Text8.Parent = this.ReportTitleBand1;
            this.Text12.Page = this.Page1;
            this.Text12.Parent = this.ReportTitleBand1;
            this.Text15.Page = this.Page1;
            this.Text15.Parent = this.ReportTitleBand1;
            this.Text17.Page = this.Page1;
            this.Text17.Parent = this.ReportTitleBand1;
            this.Text27.Page = this.Page1;
            this.Text27.Parent = this.ReportTitleBand1;
            this.Text6.Page = this.Page1;
            this.Text6.Parent = this.ReportTitleBand1;
            this.Text1.Page = this.Page1;
            this.Text1.Parent = this.ReportTitleBand1;
            this.BarCode1.Page = this.Page1;
            this.BarCode1.Parent = this.ReportTitleBand1;
            this.HorizontalLinePrimitive1.Page = this.Page1;
            this.HorizontalLinePrimitive1.Parent = this.ReportTitleBand1;
            this.PageFooterBand1.Page = this.Page1;
            this.PageFooterBand1.Parent = this.Page1;
            this.Text44.Page = this.Page1;
            this.Text44.Parent = this.PageFooterBand1;
            this.Text45.Page = this.Page1;
            this.Text45.Parent = this.PageFooterBand1;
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
            this.Text26.Page = this.Page1;
            this.Text26.Parent = this.DataBand1;
            this.Text5.Page = this.Page1;
            this.Text5.Parent = this.DataBand1;
            this.Text11.Page = this.Page1;
            this.Text11.Parent = this.DataBand1;
            this.EndRender += new System.EventHandler(this.eTransportWordsToEnd__EndRender);
            // 
            // ReportTitleBand1
            // 
            this.ReportTitleBand1.Components.Clear();
            this.ReportTitleBand1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[24] {
                    this.Text2,
                    this.Text3,
                    this.Text4,
                    this.Text9,
                    this.Text10,
                    this.Text13,
                    this.Text14,
                    this.Text16,
                    this.Text28,
                    this.Text29,
                    this.Text30,
                    this.Text31,
                    this.Text33,
                    this.Text42,
                    this.Text7,
                    this.Text8,
                    this.Text12,
                    this.Text15,
                    this.Text17,
                    this.Text27,
                    this.Text6,
                    this.Text1,
                    this.BarCode1,
                    this.HorizontalLinePrimitive1});
            // 
            // PageFooterBand1
            // 
            this.PageFooterBand1.Components.Clear();
            this.PageFooterBand1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[2] {
                    this.Text44,
                    this.Text45});
            // 
            // DataBand1
            // 
            this.DataBand1.Components.Clear();
            this.DataBand1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[8] {
                    this.Text20,
                    this.Text21,
                    this.Text22,
                    this.Text23,
                    this.Text24,
                    this.Text26,
                    this.Text5,
                    this.Text11});
            // 
            // Page1
            // 
            this.Page1.Components.Clear();
            this.Page1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[3] {
                    this.ReportTitleBand1,
                    this.PageFooterBand1,
                    this.DataBand1});
            // 
            // Pages
            // 
            this.Pages.Clear();
            this.Pages.AddRange(new Stimulsoft.Report.Components.StiPage[1] {
                    this.Page1});
            // 
            // tb
            // 
            this.tb.Columns.AddRange(new Stimulsoft.Report.Dictionary.StiDataColumn[] {
                    new Stimulsoft.Report.Dictionary.StiDataColumn("DENP", "DENP", "DENP", typeof(string)),
                    new Stimulsoft.Report.Dictionary.StiDataColumn("CODI", "CODI", "CODI", typeof(string)),
                    new Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", typeof(decimal)),
                    new Stimulsoft.Report.Dictionary.StiDataColumn("GBRUT", "GBRUT", "GBRUT", typeof(decimal)),
                    new Stimulsoft.Report.Dictionary.StiDataColumn("GNET", "GNET", "GNET", typeof(decimal)),
                    new Stimulsoft.Report.Dictionary.StiDataColumn("VALFT", "VALFT", "VALFT", typeof(decimal)),
                    new Stimulsoft.Report.Dictionary.StiDataColumn("SCOP", "SCOP", "SCOP", typeof(string))});
            this.DataSources.Add(this.tb);
        }
        #endregion Report Designer generated code
    }
}
