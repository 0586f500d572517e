// Rebuilt: the constructor calls InitializeComponent, which no file held. This creates the components
// the fields declare and places them in their bands (the title and page footer as in part 074, whose
// same-named texts it takes), hooks every handler of the class (texts, conditions, group keys, band
// and report events), sets the formats the handlers call, the sum services and the sources vnz and
// TOTP with their columns.
using System;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Components.TextFormats;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Events;

namespace Reports
{
    public partial class Lista_stoc : Stimulsoft.Report.StiReport
    {
        #region StiReport Designer generated code - do not modify
        private void InitializeComponent()
        {
            this.vnz = new Reports.Lista_stoc.vnzDataSource();
            this.TOTP = new Reports.Lista_stoc.TOTPDataSource();
            this.var_cf = "";
            this.var_densoc = "";
            this.vTit = "";
            // 
            // Page1
            // 
            this.Page1 = new StiPage();
            this.Page1.Name = "Page1";
            this.Page1.TitleBeforeHeader = true;
            this.Page1.Report = this;
            // 
            // ReportTitle1
            // 
            this.ReportTitle1 = new StiReportTitleBand();
            this.ReportTitle1.ClientRectangle = new RectangleD(0, 0.15, 7.79, 0.8);
            this.ReportTitle1.Name = "ReportTitle1";
            this.ReportTitle1.Page = this.Page1;
            this.Text7 = new StiText();
            this.Text7.ClientRectangle = new RectangleD(1.12, 0.41, 5.54, 0.2);
            this.Text7.Name = "Text7";
            this.Text7.Page = this.Page1;
            this.Text7.GetValue += new StiGetValueEventHandler(this.Text7__GetValue);
            this.Text46 = new StiText();
            this.Text46.ClientRectangle = new RectangleD(0.09, 0.04, 4.42, 0.2);
            this.Text46.Name = "Text46";
            this.Text46.Page = this.Page1;
            this.Text46.GetValue += new StiGetValueEventHandler(this.Text46__GetValue);
            this.Text47 = new StiText();
            this.Text47.ClientRectangle = new RectangleD(0.11, 0.21, 1.49, 0.2);
            this.Text47.Name = "Text47";
            this.Text47.Page = this.Page1;
            this.Text47.GetValue += new StiGetValueEventHandler(this.Text47__GetValue);
            // 
            // PageFooter1
            // 
            this.PageFooter1 = new StiPageFooterBand();
            this.PageFooter1.ClientRectangle = new RectangleD(0, 11.14, 7.79, 0.15);
            this.PageFooter1.Name = "PageFooter1";
            this.PageFooter1.Page = this.Page1;
            this.Text44 = new StiText();
            this.Text44.ClientRectangle = new RectangleD(0.75, -0.02, 2.05, 0.2);
            this.Text44.Name = "Text44";
            this.Text44.Page = this.Page1;
            this.Text44.GetValue += new StiGetValueEventHandler(this.Text44__GetValue);
            this.Text31 = new StiText();
            this.Text31.ClientRectangle = new RectangleD(4.6, -0.02, 3.1, 0.15);
            this.Text31.Name = "Text31";
            this.Text31.Page = this.Page1;
            this.Text31.GetValue += new StiGetValueEventHandler(this.Text31__GetValue);
            // 
            // PageHeader1
            // 
            this.PageHeader1 = new StiPageHeaderBand();
            this.PageHeader1.ClientRectangle = new RectangleD(0, 1.25, 7.79, 0.4);
            this.PageHeader1.Name = "PageHeader1";
            this.PageHeader1.Page = this.Page1;
            this.Text3 = new StiText();
            this.Text3.ClientRectangle = new RectangleD(0.07, 0.2, 0.35, 0.17);
            this.Text3.Name = "Text3";
            this.Text3.Page = this.Page1;
            this.Text3.GetValue += new StiGetValueEventHandler(this.Text3__GetValue);
            this.Text4 = new StiText();
            this.Text4.ClientRectangle = new RectangleD(0.43, 0.2, 2.1, 0.17);
            this.Text4.Name = "Text4";
            this.Text4.Page = this.Page1;
            this.Text4.GetValue += new StiGetValueEventHandler(this.Text4__GetValue);
            this.Text5 = new StiText();
            this.Text5.ClientRectangle = new RectangleD(2.6, 0.2, 0.55, 0.17);
            this.Text5.Name = "Text5";
            this.Text5.Page = this.Page1;
            this.Text5.GetValue += new StiGetValueEventHandler(this.Text5__GetValue);
            this.Text18 = new StiText();
            this.Text18.ClientRectangle = new RectangleD(3.2, 0.2, 0.35, 0.17);
            this.Text18.Name = "Text18";
            this.Text18.Page = this.Page1;
            this.Text18.GetValue += new StiGetValueEventHandler(this.Text18__GetValue);
            this.Text20 = new StiText();
            this.Text20.ClientRectangle = new RectangleD(3.6, 0.2, 0.55, 0.17);
            this.Text20.Name = "Text20";
            this.Text20.Page = this.Page1;
            this.Text20.GetValue += new StiGetValueEventHandler(this.Text20__GetValue);
            this.Text28 = new StiText();
            this.Text28.ClientRectangle = new RectangleD(4.2, 0.2, 0.65, 0.17);
            this.Text28.Name = "Text28";
            this.Text28.Page = this.Page1;
            this.Text28.GetValue += new StiGetValueEventHandler(this.Text28__GetValue);
            this.Text33 = new StiText();
            this.Text33.ClientRectangle = new RectangleD(4.9, 0.2, 0.65, 0.17);
            this.Text33.Name = "Text33";
            this.Text33.Page = this.Page1;
            this.Text33.GetValue += new StiGetValueEventHandler(this.Text33__GetValue);
            this.Text32 = new StiText();
            this.Text32.ClientRectangle = new RectangleD(5.6, 0.2, 0.65, 0.17);
            this.Text32.Name = "Text32";
            this.Text32.Page = this.Page1;
            this.Text32.GetValue += new StiGetValueEventHandler(this.Text32__GetValue);
            this.Text38 = new StiText();
            this.Text38.ClientRectangle = new RectangleD(6.95, 0.2, 0.8, 0.17);
            this.Text38.Name = "Text38";
            this.Text38.Page = this.Page1;
            this.Text38.GetValue += new StiGetValueEventHandler(this.Text38__GetValue);
            this.Text39 = new StiText();
            this.Text39.ClientRectangle = new RectangleD(6.3, 0.02, 1.45, 0.17);
            this.Text39.Name = "Text39";
            this.Text39.Page = this.Page1;
            this.Text39.GetValue += new StiGetValueEventHandler(this.Text39__GetValue);
            this.EndPointPrimitive1 = new StiEndPointPrimitive();
            this.EndPointPrimitive1.Name = "EndPointPrimitive1";
            this.EndPointPrimitive1.Page = this.Page1;
            this.StartPointPrimitive2 = new StiStartPointPrimitive();
            this.StartPointPrimitive2.Name = "StartPointPrimitive2";
            this.StartPointPrimitive2.Page = this.Page1;
            this.EndPointPrimitive2 = new StiEndPointPrimitive();
            this.EndPointPrimitive2.Name = "EndPointPrimitive2";
            this.EndPointPrimitive2.Page = this.Page1;
            this.StartPointPrimitive3 = new StiStartPointPrimitive();
            this.StartPointPrimitive3.Name = "StartPointPrimitive3";
            this.StartPointPrimitive3.Page = this.Page1;
            this.EndPointPrimitive3 = new StiEndPointPrimitive();
            this.EndPointPrimitive3.Name = "EndPointPrimitive3";
            this.EndPointPrimitive3.Page = this.Page1;
            this.StartPointPrimitive4 = new StiStartPointPrimitive();
            this.StartPointPrimitive4.Name = "StartPointPrimitive4";
            this.StartPointPrimitive4.Page = this.Page1;
            this.EndPointPrimitive4 = new StiEndPointPrimitive();
            this.EndPointPrimitive4.Name = "EndPointPrimitive4";
            this.EndPointPrimitive4.Page = this.Page1;
            this.StartPointPrimitive5 = new StiStartPointPrimitive();
            this.StartPointPrimitive5.Name = "StartPointPrimitive5";
            this.StartPointPrimitive5.Page = this.Page1;
            this.EndPointPrimitive5 = new StiEndPointPrimitive();
            this.EndPointPrimitive5.Name = "EndPointPrimitive5";
            this.EndPointPrimitive5.Page = this.Page1;
            this.StartPointPrimitive6 = new StiStartPointPrimitive();
            this.StartPointPrimitive6.Name = "StartPointPrimitive6";
            this.StartPointPrimitive6.Page = this.Page1;
            this.EndPointPrimitive6 = new StiEndPointPrimitive();
            this.EndPointPrimitive6.Name = "EndPointPrimitive6";
            this.EndPointPrimitive6.Page = this.Page1;
            this.StartPointPrimitive7 = new StiStartPointPrimitive();
            this.StartPointPrimitive7.Name = "StartPointPrimitive7";
            this.StartPointPrimitive7.Page = this.Page1;
            this.EndPointPrimitive7 = new StiEndPointPrimitive();
            this.EndPointPrimitive7.Name = "EndPointPrimitive7";
            this.EndPointPrimitive7.Page = this.Page1;
            this.StartPointPrimitive1 = new StiStartPointPrimitive();
            this.StartPointPrimitive1.Name = "StartPointPrimitive1";
            this.StartPointPrimitive1.Page = this.Page1;
            this.StartPointPrimitive8 = new StiStartPointPrimitive();
            this.StartPointPrimitive8.Name = "StartPointPrimitive8";
            this.StartPointPrimitive8.Page = this.Page1;
            this.EndPointPrimitive8 = new StiEndPointPrimitive();
            this.EndPointPrimitive8.Name = "EndPointPrimitive8";
            this.EndPointPrimitive8.Page = this.Page1;
            this.Text45 = new StiText();
            this.Text45.ClientRectangle = new RectangleD(7.0, 0.02, 0.75, 0.15);
            this.Text45.Name = "Text45";
            this.Text45.Page = this.Page1;
            this.Text45.GetValue += new StiGetValueEventHandler(this.Text45__GetValue);
            // 
            // GroupHeader2
            // 
            this.GroupHeader2 = new StiGroupHeaderBand();
            this.GroupHeader2.ClientRectangle = new RectangleD(0, 1.95, 7.79, 0.2);
            this.GroupHeader2.Name = "GroupHeader2";
            this.GroupHeader2.Page = this.Page1;
            this.GroupHeader2.GetValue += new StiValueEventHandler(this.GroupHeader2__GetValue);
            this.GroupHeader2.BeginRender += new EventHandler(this.GroupHeader2__BeginRender);
            this.GroupHeader2.EndRender += new EventHandler(this.GroupHeader2__EndRender);
            this.Text10 = new StiText();
            this.Text10.ClientRectangle = new RectangleD(0.6, 0, 1.0, 0.17);
            this.Text10.Name = "Text10";
            this.Text10.Page = this.Page1;
            this.Text10.GetValue += new StiGetValueEventHandler(this.Text10__GetValue);
            this.Text10.TextFormat = new StiDateFormatService("dd/MM/yyyy", " ");
            this.Text11 = new StiText();
            this.Text11.ClientRectangle = new RectangleD(0.07, 0, 0.5, 0.17);
            this.Text11.Name = "Text11";
            this.Text11.Page = this.Page1;
            this.Text11.GetValue += new StiGetValueEventHandler(this.Text11__GetValue);
            // 
            // GroupHeader3
            // 
            this.GroupHeader3 = new StiGroupHeaderBand();
            this.GroupHeader3.ClientRectangle = new RectangleD(0, 2.35, 7.79, 0.2);
            this.GroupHeader3.Name = "GroupHeader3";
            this.GroupHeader3.Page = this.Page1;
            this.GroupHeader3.GetValue += new StiValueEventHandler(this.GroupHeader3__GetValue);
            this.GroupHeader3.BeginRender += new EventHandler(this.GroupHeader3__BeginRender);
            this.GroupHeader3.EndRender += new EventHandler(this.GroupHeader3__EndRender);
            this.Text21 = new StiText();
            this.Text21.ClientRectangle = new RectangleD(0.07, 0, 0.8, 0.17);
            this.Text21.Name = "Text21";
            this.Text21.Page = this.Page1;
            this.Text21.GetValue += new StiGetValueEventHandler(this.Text21__GetValue);
            this.Text22 = new StiText();
            this.Text22.ClientRectangle = new RectangleD(0.9, 0, 1.05, 0.17);
            this.Text22.Name = "Text22";
            this.Text22.Page = this.Page1;
            this.Text22.GetValue += new StiGetValueEventHandler(this.Text22__GetValue);
            this.Text15 = new StiText();
            this.Text15.ClientRectangle = new RectangleD(2.0, 0, 0.55, 0.17);
            this.Text15.Name = "Text15";
            this.Text15.Page = this.Page1;
            this.Text15.GetValue += new StiGetValueEventHandler(this.Text15__GetValue);
            this.Text23 = new StiText();
            this.Text23.ClientRectangle = new RectangleD(2.6, 0, 0.55, 0.17);
            this.Text23.Name = "Text23";
            this.Text23.Page = this.Page1;
            this.Text23.GetValue += new StiGetValueEventHandler(this.Text23__GetValue);
            this.Text25 = new StiText();
            this.Text25.ClientRectangle = new RectangleD(3.2, 0, 1.6, 0.17);
            this.Text25.Name = "Text25";
            this.Text25.Page = this.Page1;
            this.Text25.GetValue += new StiGetValueEventHandler(this.Text25__GetValue);
            this.Text26 = new StiText();
            this.Text26.ClientRectangle = new RectangleD(5.6, 0, 0.65, 0.17);
            this.Text26.Name = "Text26";
            this.Text26.Page = this.Page1;
            this.Text26.GetValue += new StiGetValueEventHandler(this.Text26__GetValue);
            // 
            // Data1
            // 
            this.Data1 = new StiDataBand();
            this.Data1.ClientRectangle = new RectangleD(0, 2.75, 7.79, 0.2);
            this.Data1.Name = "Data1";
            this.Data1.Page = this.Page1;
            this.Data1.DataSourceName = "vnz";
            this.Data1.Sort = new string[0];
            this.Data1.BeginRender += new EventHandler(this.Data1__BeginRender);
            this.Data1.EndRender += new EventHandler(this.Data1__EndRender);
            this.Data1.Rendering += new EventHandler(this.Data1__Rendering);
            this.Text2 = new StiText();
            this.Text2.ClientRectangle = new RectangleD(3.6, 0, 0.55, 0.17);
            this.Text2.Name = "Text2";
            this.Text2.Page = this.Page1;
            this.Text2.GetValue += new StiGetValueEventHandler(this.Text2__GetValue);
            this.Text2.BeforePrint += new EventHandler(this.Text2_Conditions);
            this.Text2.Border = new StiBorder(StiBorderSides.None, System.Drawing.Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text2.TextFormat = new StiNumberFormatService(1, ".", 3, "", 3, false, false, " ");
            this.Text8 = new StiText();
            this.Text8.ClientRectangle = new RectangleD(0.07, 0, 0.35, 0.17);
            this.Text8.Name = "Text8";
            this.Text8.Page = this.Page1;
            this.Text8.GetValue += new StiGetValueEventHandler(this.Text8__GetValue);
            this.Text1 = new StiText();
            this.Text1.ClientRectangle = new RectangleD(0.43, 0, 2.1, 0.17);
            this.Text1.Name = "Text1";
            this.Text1.Page = this.Page1;
            this.Text1.GetValue += new StiGetValueEventHandler(this.Text1__GetValue);
            this.Text1.BeforePrint += new EventHandler(this.Text1_Conditions);
            this.Text1.Border = new StiBorder(StiBorderSides.None, System.Drawing.Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text9 = new StiText();
            this.Text9.ClientRectangle = new RectangleD(2.6, 0, 0.55, 0.17);
            this.Text9.Name = "Text9";
            this.Text9.Page = this.Page1;
            this.Text9.GetValue += new StiGetValueEventHandler(this.Text9__GetValue);
            this.Text19 = new StiText();
            this.Text19.ClientRectangle = new RectangleD(3.2, 0, 0.35, 0.17);
            this.Text19.Name = "Text19";
            this.Text19.Page = this.Page1;
            this.Text19.GetValue += new StiGetValueEventHandler(this.Text19__GetValue);
            this.Text24 = new StiText();
            this.Text24.ClientRectangle = new RectangleD(4.2, 0, 0.65, 0.17);
            this.Text24.Name = "Text24";
            this.Text24.Page = this.Page1;
            this.Text24.GetValue += new StiGetValueEventHandler(this.Text24__GetValue);
            this.Text24.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text27 = new StiText();
            this.Text27.ClientRectangle = new RectangleD(4.9, 0, 0.65, 0.17);
            this.Text27.Name = "Text27";
            this.Text27.Page = this.Page1;
            this.Text27.GetValue += new StiGetValueEventHandler(this.Text27__GetValue);
            this.Text27.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text40 = new StiText();
            this.Text40.ClientRectangle = new RectangleD(6.95, 0, 0.8, 0.17);
            this.Text40.Name = "Text40";
            this.Text40.Page = this.Page1;
            this.Text40.GetValue += new StiGetValueEventHandler(this.Text40__GetValue);
            this.Text40.BeforePrint += new EventHandler(this.Text40_Conditions);
            this.Text40.Border = new StiBorder(StiBorderSides.None, System.Drawing.Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text40.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text48 = new StiText();
            this.Text48.ClientRectangle = new RectangleD(6.3, 0, 0.6, 0.17);
            this.Text48.Name = "Text48";
            this.Text48.Page = this.Page1;
            this.Text48.GetValue += new StiGetValueEventHandler(this.Text48__GetValue);
            this.Text48.BeforePrint += new EventHandler(this.Text48_Conditions);
            this.Text48.Border = new StiBorder(StiBorderSides.None, System.Drawing.Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text48.TextFormat = new StiNumberFormatService(1, ".", 3, "", 3, false, false, " ");
            // 
            // GroupFooter1
            // 
            this.GroupFooter1 = new StiGroupFooterBand();
            this.GroupFooter1.ClientRectangle = new RectangleD(0, 3.15, 7.79, 0.2);
            this.GroupFooter1.Name = "GroupFooter1";
            this.GroupFooter1.Page = this.Page1;
            this.Text12 = new StiText();
            this.Text12.ClientRectangle = new RectangleD(2.0, 0, 1.15, 0.17);
            this.Text12.Name = "Text12";
            this.Text12.Page = this.Page1;
            this.Text12.GetValue += new StiGetValueEventHandler(this.Text12__GetValue);
            this.Text13 = new StiText();
            this.Text13.ClientRectangle = new RectangleD(3.2, 0, 0.95, 0.17);
            this.Text13.Name = "Text13";
            this.Text13.Page = this.Page1;
            this.Text13.GetValue += new StiGetValueEventHandler(this.Text13__GetValue);
            this.Text14 = new StiText();
            this.Text14.ClientRectangle = new RectangleD(4.9, 0, 0.65, 0.17);
            this.Text14.Name = "Text14";
            this.Text14.Page = this.Page1;
            this.Text14.GetValue += new StiGetValueEventHandler(this.Text14__GetValue);
            this.Text14.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text41 = new StiText();
            this.Text41.ClientRectangle = new RectangleD(6.95, 0, 0.8, 0.17);
            this.Text41.Name = "Text41";
            this.Text41.Page = this.Page1;
            this.Text41.GetValue += new StiGetValueEventHandler(this.Text41__GetValue);
            this.Text41.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            // 
            // GroupFooter2
            // 
            this.GroupFooter2 = new StiGroupFooterBand();
            this.GroupFooter2.ClientRectangle = new RectangleD(0, 3.55, 7.79, 0.2);
            this.GroupFooter2.Name = "GroupFooter2";
            this.GroupFooter2.Page = this.Page1;
            this.Text16 = new StiText();
            this.Text16.ClientRectangle = new RectangleD(2.0, 0, 1.15, 0.17);
            this.Text16.Name = "Text16";
            this.Text16.Page = this.Page1;
            this.Text16.GetValue += new StiGetValueEventHandler(this.Text16__GetValue);
            this.Text17 = new StiText();
            this.Text17.ClientRectangle = new RectangleD(3.2, 0, 0.95, 0.17);
            this.Text17.Name = "Text17";
            this.Text17.Page = this.Page1;
            this.Text17.GetValue += new StiGetValueEventHandler(this.Text17__GetValue);
            this.Text17.TextFormat = new StiDateFormatService("dd/MM/yyyy", " ");
            this.Text29 = new StiText();
            this.Text29.ClientRectangle = new RectangleD(4.9, 0, 0.65, 0.17);
            this.Text29.Name = "Text29";
            this.Text29.Page = this.Page1;
            this.Text29.GetValue += new StiGetValueEventHandler(this.Text29__GetValue);
            this.Text29.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text42 = new StiText();
            this.Text42.ClientRectangle = new RectangleD(6.95, 0, 0.8, 0.17);
            this.Text42.Name = "Text42";
            this.Text42.Page = this.Page1;
            this.Text42.GetValue += new StiGetValueEventHandler(this.Text42__GetValue);
            this.Text42.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            // 
            // FooterBand1
            // 
            this.FooterBand1 = new StiFooterBand();
            this.FooterBand1.ClientRectangle = new RectangleD(0, 3.95, 7.79, 0.4);
            this.FooterBand1.Name = "FooterBand1";
            this.FooterBand1.Page = this.Page1;
            this.Text54 = new StiText();
            this.Text54.ClientRectangle = new RectangleD(2.0, 0, 1.15, 0.17);
            this.Text54.Name = "Text54";
            this.Text54.Page = this.Page1;
            this.Text54.GetValue += new StiGetValueEventHandler(this.Text54__GetValue);
            this.Text30 = new StiText();
            this.Text30.ClientRectangle = new RectangleD(4.9, 0, 0.65, 0.17);
            this.Text30.Name = "Text30";
            this.Text30.Page = this.Page1;
            this.Text30.GetValue += new StiGetValueEventHandler(this.Text30__GetValue);
            this.Text30.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text6 = new StiText();
            this.Text6.ClientRectangle = new RectangleD(0.07, 0.2, 1.9, 0.17);
            this.Text6.Name = "Text6";
            this.Text6.Page = this.Page1;
            this.Text6.GetValue += new StiGetValueEventHandler(this.Text6__GetValue);
            this.Text43 = new StiText();
            this.Text43.ClientRectangle = new RectangleD(6.95, 0, 0.8, 0.17);
            this.Text43.Name = "Text43";
            this.Text43.Page = this.Page1;
            this.Text43.GetValue += new StiGetValueEventHandler(this.Text43__GetValue);
            this.Text43.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            // 
            // DataBand1
            // 
            this.DataBand1 = new StiDataBand();
            this.DataBand1.ClientRectangle = new RectangleD(0, 4.55, 7.79, 0.2);
            this.DataBand1.Name = "DataBand1";
            this.DataBand1.Page = this.Page1;
            this.DataBand1.DataSourceName = "TOTP";
            this.DataBand1.Sort = new string[0];
            this.DataBand1.BeginRender += new EventHandler(this.DataBand1__BeginRender);
            this.DataBand1.EndRender += new EventHandler(this.DataBand1__EndRender);
            this.DataBand1.Rendering += new EventHandler(this.DataBand1__Rendering);
            this.Text34 = new StiText();
            this.Text34.ClientRectangle = new RectangleD(2.0, 0, 2.1, 0.17);
            this.Text34.Name = "Text34";
            this.Text34.Page = this.Page1;
            this.Text34.GetValue += new StiGetValueEventHandler(this.Text34__GetValue);
            this.Text35 = new StiText();
            this.Text35.ClientRectangle = new RectangleD(4.9, 0, 0.65, 0.17);
            this.Text35.Name = "Text35";
            this.Text35.Page = this.Page1;
            this.Text35.GetValue += new StiGetValueEventHandler(this.Text35__GetValue);
            this.Text35.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            // 
            // FooterBand2
            // 
            this.FooterBand2 = new StiFooterBand();
            this.FooterBand2.ClientRectangle = new RectangleD(0, 4.95, 7.79, 0.3);
            this.FooterBand2.Name = "FooterBand2";
            this.FooterBand2.Page = this.Page1;
            this.Text36 = new StiText();
            this.Text36.ClientRectangle = new RectangleD(4.9, 0.05, 0.65, 0.17);
            this.Text36.Name = "Text36";
            this.Text36.Page = this.Page1;
            this.Text36.GetValue += new StiGetValueEventHandler(this.Text36__GetValue);
            this.Text36.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text37 = new StiText();
            this.Text37.ClientRectangle = new RectangleD(2.0, 0.05, 2.1, 0.17);
            this.Text37.Name = "Text37";
            this.Text37.Page = this.Page1;
            this.Text37.GetValue += new StiGetValueEventHandler(this.Text37__GetValue);
            this.HorizontalLinePrimitive1 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive1.ClientRectangle = new RectangleD(2.0, 0.02, 3.55, 0.01);
            this.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1";
            this.HorizontalLinePrimitive1.Page = this.Page1;
            this.Rectangle1 = new StiRectanglePrimitive();
            this.Rectangle1.ClientRectangle = new RectangleD(1.95, 0, 3.65, 0.25);
            this.Rectangle1.Name = "Rectangle1";
            this.Rectangle1.Page = this.Page1;
            this.VerticalLine1 = new StiVerticalLinePrimitive();
            this.VerticalLine1.Name = "VerticalLine1";
            this.VerticalLine1.Page = this.Page1;
            this.VerticalLine2 = new StiVerticalLinePrimitive();
            this.VerticalLine2.Name = "VerticalLine2";
            this.VerticalLine2.Page = this.Page1;
            this.VerticalLine3 = new StiVerticalLinePrimitive();
            this.VerticalLine3.Name = "VerticalLine3";
            this.VerticalLine3.Page = this.Page1;
            this.VerticalLine4 = new StiVerticalLinePrimitive();
            this.VerticalLine4.Name = "VerticalLine4";
            this.VerticalLine4.Page = this.Page1;
            this.VerticalLine5 = new StiVerticalLinePrimitive();
            this.VerticalLine5.Name = "VerticalLine5";
            this.VerticalLine5.Page = this.Page1;
            this.VerticalLine6 = new StiVerticalLinePrimitive();
            this.VerticalLine6.Name = "VerticalLine6";
            this.VerticalLine6.Page = this.Page1;
            this.VerticalLinePrimitive1 = new StiVerticalLinePrimitive();
            this.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1";
            this.VerticalLinePrimitive1.Page = this.Page1;
            this.Text14_Sum = new StiSumDecimalFunctionService();
            this.Text41_Sum = new StiSumDecimalFunctionService();
            this.Text29_Sum = new StiSumDecimalFunctionService();
            this.Text42_Sum = new StiSumDecimalFunctionService();
            this.Text30_Sum = new StiSumDecimalFunctionService();
            this.Text43_Sum = new StiSumDecimalFunctionService();
            this.Text36_Sum = new StiSumDecimalFunctionService();
            this.AggregateFunctions = new object[] {
                    this.Text14_Sum,
                    this.Text41_Sum,
                    this.Text29_Sum,
                    this.Text42_Sum,
                    this.Text30_Sum,
                    this.Text43_Sum,
                    this.Text36_Sum};
            this.EndRender += new EventHandler(this.Lista_vanzariWordsToEnd__EndRender);
            this.ReportTitle1.Components.Clear();
            this.ReportTitle1.Components.AddRange(new StiComponent[] {
                    this.Text7,
                    this.Text46,
                    this.Text47});
            this.PageFooter1.Components.Clear();
            this.PageFooter1.Components.AddRange(new StiComponent[] {
                    this.Text44,
                    this.Text31});
            this.PageHeader1.Components.Clear();
            this.PageHeader1.Components.AddRange(new StiComponent[] {
                    this.Text3,
                    this.Text4,
                    this.Text5,
                    this.Text18,
                    this.Text20,
                    this.Text28,
                    this.Text33,
                    this.Text32,
                    this.Text38,
                    this.Text39,
                    this.EndPointPrimitive1,
                    this.StartPointPrimitive2,
                    this.EndPointPrimitive2,
                    this.StartPointPrimitive3,
                    this.EndPointPrimitive3,
                    this.StartPointPrimitive4,
                    this.EndPointPrimitive4,
                    this.StartPointPrimitive5,
                    this.EndPointPrimitive5,
                    this.StartPointPrimitive6,
                    this.EndPointPrimitive6,
                    this.StartPointPrimitive7,
                    this.EndPointPrimitive7,
                    this.StartPointPrimitive1,
                    this.StartPointPrimitive8,
                    this.EndPointPrimitive8,
                    this.Text45});
            this.GroupHeader2.Components.Clear();
            this.GroupHeader2.Components.AddRange(new StiComponent[] {
                    this.Text10,
                    this.Text11});
            this.GroupHeader3.Components.Clear();
            this.GroupHeader3.Components.AddRange(new StiComponent[] {
                    this.Text21,
                    this.Text22,
                    this.Text15,
                    this.Text23,
                    this.Text25,
                    this.Text26});
            this.Data1.Components.Clear();
            this.Data1.Components.AddRange(new StiComponent[] {
                    this.Text2,
                    this.Text8,
                    this.Text1,
                    this.Text9,
                    this.Text19,
                    this.Text24,
                    this.Text27,
                    this.Text40,
                    this.Text48});
            this.GroupFooter1.Components.Clear();
            this.GroupFooter1.Components.AddRange(new StiComponent[] {
                    this.Text12,
                    this.Text13,
                    this.Text14,
                    this.Text41});
            this.GroupFooter2.Components.Clear();
            this.GroupFooter2.Components.AddRange(new StiComponent[] {
                    this.Text16,
                    this.Text17,
                    this.Text29,
                    this.Text42});
            this.FooterBand1.Components.Clear();
            this.FooterBand1.Components.AddRange(new StiComponent[] {
                    this.Text54,
                    this.Text30,
                    this.Text6,
                    this.Text43});
            this.DataBand1.Components.Clear();
            this.DataBand1.Components.AddRange(new StiComponent[] {
                    this.Text34,
                    this.Text35});
            this.FooterBand2.Components.Clear();
            this.FooterBand2.Components.AddRange(new StiComponent[] {
                    this.Text36,
                    this.Text37,
                    this.HorizontalLinePrimitive1,
                    this.Rectangle1});
            this.Page1.Components.Clear();
            this.Page1.Components.AddRange(new StiComponent[] {
                    this.ReportTitle1,
                    this.PageHeader1,
                    this.PageFooter1,
                    this.GroupHeader2,
                    this.GroupHeader3,
                    this.Data1,
                    this.GroupFooter1,
                    this.GroupFooter2,
                    this.FooterBand1,
                    this.DataBand1,
                    this.FooterBand2,
                    this.VerticalLine1,
                    this.VerticalLine2,
                    this.VerticalLine3,
                    this.VerticalLine4,
                    this.VerticalLine5,
                    this.VerticalLine6,
                    this.VerticalLinePrimitive1});
            this.Pages.Clear();
            this.Pages.AddRange(new StiPage[] {
                    this.Page1});
            this.vnz.Columns.AddRange(new StiDataColumn[] {
                    new StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", typeof(decimal)),
                    new StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", typeof(string)),
                    new StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", typeof(string)),
                    new StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", typeof(string)),
                    new StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", typeof(string)),
                    new StiDataColumn("UM", "UM", "UM", typeof(string)),
                    new StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", typeof(long)),
                    new StiDataColumn("DATA", "DATA", "DATA", typeof(System.DateTime)),
                    new StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", typeof(decimal)),
                    new StiDataColumn("NR_BON", "NR_BON", "NR_BON", typeof(int)),
                    new StiDataColumn("TIP_DOC", "TIP_DOC", "TIP_DOC", typeof(string)),
                    new StiDataColumn("CIFBON", "CIFBON", "CIFBON", typeof(string)),
                    new StiDataColumn("MDPLAT", "MDPLAT", "MDPLAT", typeof(string)),
                    new StiDataColumn("CSTORN", "CSTORN", "CSTORN", typeof(decimal))});
            this.DataSources.Add(this.vnz);
            this.TOTP.Columns.AddRange(new StiDataColumn[] {
                    new StiDataColumn("TIP", "TIP", "TIP", typeof(string)),
                    new StiDataColumn("SUMA", "SUMA", "SUMA", typeof(decimal))});
            this.DataSources.Add(this.TOTP);
        }
        #endregion StiReport Designer generated code - do not modify
    }
}
