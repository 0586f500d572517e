// Rebuilt: the constructor calls InitializeComponent, which no file held. This creates the components
// the fields declare and places them as in part 029 (the same goods-received layout, whose left edges it
// takes), hooks every handler of the class, sets the formats the handlers call, the data band, the group
// key, the sum services and the data source with its columns.
using System;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Components.TextFormats;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Events;

namespace Reports
{
    public partial class Report : Stimulsoft.Report.StiReport
    {
        #region Designer generated code
        private void InitializeComponent()
        {
            this.wtbl = new Reports.Report.wtblDataSource();
            // 
            // Page1
            // 
            this.Page1 = new StiPage();
            this.Page1.Name = "Page1";
            this.Page1.TitleBeforeHeader = true;
            this.Page1.Report = this;
            // 
            // PageHeader1
            // 
            this.PageHeader1 = new StiPageHeaderBand();
            this.PageHeader1.ClientRectangle = new RectangleD(0, 0.15, 7.79, 0.17);
            this.PageHeader1.Name = "PageHeader1";
            this.PageHeader1.Page = this.Page1;
            // 
            // PageFooter1
            // 
            this.PageFooter1 = new StiPageFooterBand();
            this.PageFooter1.ClientRectangle = new RectangleD(0, 10.99, 7.79, 0.3);
            this.PageFooter1.Name = "PageFooter1";
            this.PageFooter1.Page = this.Page1;
            this.Text50 = new StiText();
            this.Text50.ClientRectangle = new RectangleD(0.58, 0, 0.5, 0.2);
            this.Text50.Name = "Text50";
            this.Text50.GetValue += new StiGetValueEventHandler(this.Text50__GetValue);
            this.Text50.Page = this.Page1;
            this.Text28 = new StiText();
            this.Text28.ClientRectangle = new RectangleD(5.5, 0, 0.5, 0.2);
            this.Text28.Name = "Text28";
            this.Text28.GetValue += new StiGetValueEventHandler(this.Text28__GetValue);
            this.Text28.Page = this.Page1;
            this.Text51 = new StiText();
            this.Text51.ClientRectangle = new RectangleD(9.36, 0, 0.5, 0.2);
            this.Text51.Name = "Text51";
            this.Text51.GetValue += new StiGetValueEventHandler(this.Text51__GetValue);
            this.Text51.Page = this.Page1;
            // 
            // GroupHeader1
            // 
            this.GroupHeader1 = new StiGroupHeaderBand();
            this.GroupHeader1.ClientRectangle = new RectangleD(0, 0.62, 7.79, 1.78);
            this.GroupHeader1.Name = "GroupHeader1";
            this.GroupHeader1.GetValue += new StiValueEventHandler(this.GroupHeader1__GetValue);
            this.GroupHeader1.BeforePrint += new EventHandler(this.GroupHeader1_BeforePrint);
            this.GroupHeader1.BeginRender += new EventHandler(this.GroupHeader1__BeginRender);
            this.GroupHeader1.EndRender += new EventHandler(this.GroupHeader1__EndRender);
            this.GroupHeader1.Page = this.Page1;
            this.Text11 = new StiText();
            this.Text11.ClientRectangle = new RectangleD(0.1, 0, 0.5, 0.2);
            this.Text11.Name = "Text11";
            this.Text11.GetValue += new StiGetValueEventHandler(this.Text11__GetValue);
            this.Text11.Page = this.Page1;
            this.Text17 = new StiText();
            this.Text17.ClientRectangle = new RectangleD(0.1, 0, 0.5, 0.2);
            this.Text17.Name = "Text17";
            this.Text17.GetValue += new StiGetValueEventHandler(this.Text17__GetValue);
            this.Text17.Page = this.Page1;
            this.Text20 = new StiText();
            this.Text20.ClientRectangle = new RectangleD(0.4, 0, 0.5, 0.2);
            this.Text20.Name = "Text20";
            this.Text20.GetValue += new StiGetValueEventHandler(this.Text20__GetValue);
            this.Text20.Page = this.Page1;
            this.Text24 = new StiText();
            this.Text24.ClientRectangle = new RectangleD(3.2, 0, 0.5, 0.2);
            this.Text24.Name = "Text24";
            this.Text24.GetValue += new StiGetValueEventHandler(this.Text24__GetValue);
            this.Text24.Page = this.Page1;
            this.Text26 = new StiText();
            this.Text26.ClientRectangle = new RectangleD(6.9, 0, 0.5, 0.2);
            this.Text26.Name = "Text26";
            this.Text26.GetValue += new StiGetValueEventHandler(this.Text26__GetValue);
            this.Text26.Page = this.Page1;
            this.Text15 = new StiText();
            this.Text15.ClientRectangle = new RectangleD(3.52, 0, 0.5, 0.2);
            this.Text15.Name = "Text15";
            this.Text15.GetValue += new StiGetValueEventHandler(this.Text15__GetValue);
            this.Text15.Page = this.Page1;
            this.Text25 = new StiText();
            this.Text25.ClientRectangle = new RectangleD(4.03, 0, 0.5, 0.2);
            this.Text25.Name = "Text25";
            this.Text25.GetValue += new StiGetValueEventHandler(this.Text25__GetValue);
            this.Text25.Page = this.Page1;
            this.Text38 = new StiText();
            this.Text38.ClientRectangle = new RectangleD(4.84, 0, 0.5, 0.2);
            this.Text38.Name = "Text38";
            this.Text38.GetValue += new StiGetValueEventHandler(this.Text38__GetValue);
            this.Text38.Page = this.Page1;
            this.Text40 = new StiText();
            this.Text40.ClientRectangle = new RectangleD(5.68, 0, 0.5, 0.2);
            this.Text40.Name = "Text40";
            this.Text40.GetValue += new StiGetValueEventHandler(this.Text40__GetValue);
            this.Text40.Page = this.Page1;
            this.Text5 = new StiText();
            this.Text5.ClientRectangle = new RectangleD(1.42, 0, 0.5, 0.2);
            this.Text5.Name = "Text5";
            this.Text5.GetValue += new StiGetValueEventHandler(this.Text5__GetValue);
            this.Text5.Page = this.Page1;
            this.Text6 = new StiText();
            this.Text6.ClientRectangle = new RectangleD(3.35, 0, 0.5, 0.2);
            this.Text6.Name = "Text6";
            this.Text6.GetValue += new StiGetValueEventHandler(this.Text6__GetValue);
            this.Text6.Page = this.Page1;
            this.Text36 = new StiText();
            this.Text36.ClientRectangle = new RectangleD(2.56, 0, 0.5, 0.2);
            this.Text36.Name = "Text36";
            this.Text36.GetValue += new StiGetValueEventHandler(this.Text36__GetValue);
            this.Text36.Page = this.Page1;
            this.Text37 = new StiText();
            this.Text37.ClientRectangle = new RectangleD(4.4, 0, 0.5, 0.2);
            this.Text37.Name = "Text37";
            this.Text37.GetValue += new StiGetValueEventHandler(this.Text37__GetValue);
            this.Text37.TextFormat = new StiDateFormatService("dd/MM/yyyy", " ");
            this.Text37.Page = this.Page1;
            this.Text4 = new StiText();
            this.Text4.ClientRectangle = new RectangleD(0.05, 0, 0.5, 0.2);
            this.Text4.Name = "Text4";
            this.Text4.GetValue += new StiGetValueEventHandler(this.Text4__GetValue);
            this.Text4.Page = this.Page1;
            this.Text7 = new StiText();
            this.Text7.ClientRectangle = new RectangleD(2.37, 0, 0.5, 0.2);
            this.Text7.Name = "Text7";
            this.Text7.GetValue += new StiGetValueEventHandler(this.Text7__GetValue);
            this.Text7.Page = this.Page1;
            this.Text9 = new StiText();
            this.Text9.ClientRectangle = new RectangleD(3.84, 0, 0.5, 0.2);
            this.Text9.Name = "Text9";
            this.Text9.GetValue += new StiGetValueEventHandler(this.Text9__GetValue);
            this.Text9.Page = this.Page1;
            this.Text10 = new StiText();
            this.Text10.ClientRectangle = new RectangleD(4.55, 0, 0.5, 0.2);
            this.Text10.Name = "Text10";
            this.Text10.GetValue += new StiGetValueEventHandler(this.Text10__GetValue);
            this.Text10.Page = this.Page1;
            this.Text13 = new StiText();
            this.Text13.ClientRectangle = new RectangleD(0.76, 0, 0.5, 0.2);
            this.Text13.Name = "Text13";
            this.Text13.GetValue += new StiGetValueEventHandler(this.Text13__GetValue);
            this.Text13.Page = this.Page1;
            this.Text3 = new StiText();
            this.Text3.ClientRectangle = new RectangleD(0.02, 0, 0.5, 0.2);
            this.Text3.Name = "Text3";
            this.Text3.GetValue += new StiGetValueEventHandler(this.Text3__GetValue);
            this.Text3.Page = this.Page1;
            this.Text46 = new StiText();
            this.Text46.ClientRectangle = new RectangleD(0.71, 0, 0.5, 0.2);
            this.Text46.Name = "Text46";
            this.Text46.GetValue += new StiGetValueEventHandler(this.Text46__GetValue);
            this.Text46.Page = this.Page1;
            this.HorizontalLine8 = new StiHorizontalLinePrimitive();
            this.StartPointPrimitive18 = new StiStartPointPrimitive();
            this.EndPointPrimitive16 = new StiEndPointPrimitive();
            this.StartPointPrimitive27 = new StiStartPointPrimitive();
            this.EndPointPrimitive17 = new StiEndPointPrimitive();
            this.StartPointPrimitive28 = new StiStartPointPrimitive();
            this.EndPointPrimitive18 = new StiEndPointPrimitive();
            this.StartPointPrimitive37 = new StiStartPointPrimitive();
            this.EndPointPrimitive20 = new StiEndPointPrimitive();
            this.StartPointPrimitive45 = new StiStartPointPrimitive();
            this.StartPointPrimitive47 = new StiStartPointPrimitive();
            this.EndPointPrimitive23 = new StiEndPointPrimitive();
            this.StartPointPrimitive1 = new StiStartPointPrimitive();
            this.StartPointPrimitive2 = new StiStartPointPrimitive();
            this.StartPointPrimitive4 = new StiStartPointPrimitive();
            this.EndPointPrimitive27 = new StiEndPointPrimitive();
            this.EndPointPrimitive36 = new StiEndPointPrimitive();
            this.EndPointPrimitive37 = new StiEndPointPrimitive();
            this.EndPointPrimitive45 = new StiEndPointPrimitive();
            this.EndPointPrimitive46 = new StiEndPointPrimitive();
            this.EndPointPrimitive47 = new StiEndPointPrimitive();
            this.EndPointPrimitive48 = new StiEndPointPrimitive();
            this.EndPointPrimitive49 = new StiEndPointPrimitive();
            this.EndPointPrimitive50 = new StiEndPointPrimitive();
            this.HorizontalLine15 = new StiHorizontalLinePrimitive();
            this.EndPointPrimitive21 = new StiEndPointPrimitive();
            this.EndPointPrimitive1 = new StiEndPointPrimitive();
            this.EndPointPrimitive2 = new StiEndPointPrimitive();
            this.EndPointPrimitive4 = new StiEndPointPrimitive();
            // 
            // Data1
            // 
            this.Data1 = new StiDataBand();
            this.Data1.ClientRectangle = new RectangleD(0, 2.7, 7.79, 0.2);
            this.Data1.Name = "Data1";
            this.Data1.DataSourceName = "wtbl";
            this.Data1.Sort = new string[] {
                    "ASC",
                    "DPRODUS"};
            this.Data1.Rendering += new EventHandler(this.DATA1__Rendering);
            this.Data1.Page = this.Page1;
            this.Panel2 = new StiPanel();
            this.Panel2.ClientRectangle = new RectangleD(0.1, 0, 0.5, 0.2);
            this.Panel2.Name = "Panel2";
            this.Panel2.Page = this.Page1;
            this.Text61 = new StiText();
            this.Text61.ClientRectangle = new RectangleD(0.06, 0, 0.5, 0.2);
            this.Text61.Name = "Text61";
            this.Text61.GetValue += new StiGetValueEventHandler(this.Text61__GetValue);
            this.Text61.Page = this.Page1;
            this.Panel1 = new StiPanel();
            this.Panel1.ClientRectangle = new RectangleD(7.0, 0, 0.5, 0.2);
            this.Panel1.Name = "Panel1";
            this.Panel1.Page = this.Page1;
            this.Text18 = new StiText();
            this.Text18.ClientRectangle = new RectangleD(3.52, 0, 0.5, 0.2);
            this.Text18.Name = "Text18";
            this.Text18.GetValue += new StiGetValueEventHandler(this.Text18__GetValue);
            this.Text18.TextFormat = new StiNumberFormatService(1, ".", 3, ",", 3, false, false, " ");
            this.Text18.Page = this.Page1;
            this.Text19 = new StiText();
            this.Text19.ClientRectangle = new RectangleD(6.91, 0, 0.5, 0.2);
            this.Text19.Name = "Text19";
            this.Text19.GetValue += new StiGetValueEventHandler(this.Text19__GetValue);
            this.Text19.Page = this.Page1;
            this.Text45 = new StiText();
            this.Text45.ClientRectangle = new RectangleD(5.61, 0, 0.5, 0.2);
            this.Text45.Name = "Text45";
            this.Text45.GetValue += new StiGetValueEventHandler(this.Text45__GetValue);
            this.Text45.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text45.Page = this.Page1;
            this.Text47 = new StiText();
            this.Text47.ClientRectangle = new RectangleD(4.84, 0, 0.5, 0.2);
            this.Text47.Name = "Text47";
            this.Text47.GetValue += new StiGetValueEventHandler(this.Text47__GetValue);
            this.Text47.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text47.Page = this.Page1;
            this.Text60 = new StiText();
            this.Text60.ClientRectangle = new RectangleD(4.13, 0, 0.5, 0.2);
            this.Text60.Name = "Text60";
            this.Text60.GetValue += new StiGetValueEventHandler(this.Text60__GetValue);
            this.Text60.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text60.Page = this.Page1;
            this.Text12 = new StiText();
            this.Text12.ClientRectangle = new RectangleD(0.48, 0, 0.5, 0.2);
            this.Text12.Name = "Text12";
            this.Text12.GetValue += new StiGetValueEventHandler(this.Text12__GetValue);
            this.Text12.Page = this.Page1;
            this.Text62 = new StiText();
            this.Text62.ClientRectangle = new RectangleD(3.2, 0, 0.5, 0.2);
            this.Text62.Name = "Text62";
            this.Text62.GetValue += new StiGetValueEventHandler(this.Text62__GetValue);
            this.Text62.Page = this.Page1;
            // 
            // GroupFooter1
            // 
            this.GroupFooter1 = new StiGroupFooterBand();
            this.GroupFooter1.ClientRectangle = new RectangleD(0, 3.2, 7.79, 1.61);
            this.GroupFooter1.Name = "GroupFooter1";
            this.GroupFooter1.AfterPrint += new EventHandler(this.GroupFooter1_AfterPrint);
            this.GroupFooter1.Page = this.Page1;
            this.Text21 = new StiText();
            this.Text21.ClientRectangle = new RectangleD(0.61, 0, 0.5, 0.2);
            this.Text21.Name = "Text21";
            this.Text21.GetValue += new StiGetValueEventHandler(this.Text21__GetValue);
            this.Text21.Page = this.Page1;
            this.Text22 = new StiText();
            this.Text22.ClientRectangle = new RectangleD(2.61, 0, 0.5, 0.2);
            this.Text22.Name = "Text22";
            this.Text22.GetValue += new StiGetValueEventHandler(this.Text22__GetValue);
            this.Text22.Page = this.Page1;
            this.Text23 = new StiText();
            this.Text23.ClientRectangle = new RectangleD(4.61, 0, 0.5, 0.2);
            this.Text23.Name = "Text23";
            this.Text23.GetValue += new StiGetValueEventHandler(this.Text23__GetValue);
            this.Text23.Page = this.Page1;
            this.Text1 = new StiText();
            this.Text1.ClientRectangle = new RectangleD(0.24, 0, 0.5, 0.2);
            this.Text1.Name = "Text1";
            this.Text1.GetValue += new StiGetValueEventHandler(this.Text1__GetValue);
            this.Text1.Page = this.Page1;
            this.Text54 = new StiText();
            this.Text54.ClientRectangle = new RectangleD(4.82, 0, 0.5, 0.2);
            this.Text54.Name = "Text54";
            this.Text54.GetValue += new StiGetValueEventHandler(this.Text54__GetValue);
            this.Text54.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text54.Page = this.Page1;
            this.Text16 = new StiText();
            this.Text16.ClientRectangle = new RectangleD(5.6, 0, 0.5, 0.2);
            this.Text16.Name = "Text16";
            this.Text16.GetValue += new StiGetValueEventHandler(this.Text16__GetValue);
            this.Text16.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text16.Page = this.Page1;
            this.Text53 = new StiText();
            this.Text53.ClientRectangle = new RectangleD(2.68, 0, 0.5, 0.2);
            this.Text53.Name = "Text53";
            this.Text53.GetValue += new StiGetValueEventHandler(this.Text53__GetValue);
            this.Text53.TextFormat = new StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ");
            this.Text53.Page = this.Page1;
            this.Text56 = new StiText();
            this.Text56.ClientRectangle = new RectangleD(1.92, 0, 0.5, 0.2);
            this.Text56.Name = "Text56";
            this.Text56.GetValue += new StiGetValueEventHandler(this.Text56__GetValue);
            this.Text56.Page = this.Page1;
            this.Text59 = new StiText();
            this.Text59.ClientRectangle = new RectangleD(3.48, 0, 0.5, 0.2);
            this.Text59.Name = "Text59";
            this.Text59.GetValue += new StiGetValueEventHandler(this.Text59__GetValue);
            this.Text59.Page = this.Page1;
            this.HorizontalLine17 = new StiHorizontalLinePrimitive();
            this.HorizontalLine18 = new StiHorizontalLinePrimitive();
            this.StartPointPrimitive32 = new StiStartPointPrimitive();
            this.EndPointPrimitive32 = new StiEndPointPrimitive();
            this.StartPointPrimitive31 = new StiStartPointPrimitive();
            this.EndPointPrimitive31 = new StiEndPointPrimitive();
            this.StartPointPrimitive30 = new StiStartPointPrimitive();
            this.EndPointPrimitive30 = new StiEndPointPrimitive();
            this.HorizontalLine6 = new StiHorizontalLinePrimitive();
            this.HorizontalLine2 = new StiHorizontalLinePrimitive();
            this.StartPointPrimitive29 = new StiStartPointPrimitive();
            this.EndPointPrimitive29 = new StiEndPointPrimitive();
            // 
            // The lines that run across the bands and their start points, on the page
            // 
            this.VerticalLine29 = new StiVerticalLinePrimitive();
            this.VerticalLine30 = new StiVerticalLinePrimitive();
            this.VerticalLine31 = new StiVerticalLinePrimitive();
            this.VerticalLine32 = new StiVerticalLinePrimitive();
            this.StartPointPrimitive36 = new StiStartPointPrimitive();
            this.StartPointPrimitive16 = new StiStartPointPrimitive();
            this.StartPointPrimitive17 = new StiStartPointPrimitive();
            this.StartPointPrimitive20 = new StiStartPointPrimitive();
            this.StartPointPrimitive21 = new StiStartPointPrimitive();
            this.StartPointPrimitive22 = new StiStartPointPrimitive();
            this.StartPointPrimitive23 = new StiStartPointPrimitive();
            this.StartPointPrimitive24 = new StiStartPointPrimitive();
            this.StartPointPrimitive25 = new StiStartPointPrimitive();
            this.StartPointPrimitive26 = new StiStartPointPrimitive();
            this.VerticalLine16 = new StiVerticalLinePrimitive();
            this.VerticalLine17 = new StiVerticalLinePrimitive();
            this.VerticalLine18 = new StiVerticalLinePrimitive();
            this.VerticalLine20 = new StiVerticalLinePrimitive();
            this.VerticalLine21 = new StiVerticalLinePrimitive();
            this.VerticalLine23 = new StiVerticalLinePrimitive();
            this.VerticalLine1 = new StiVerticalLinePrimitive();
            this.VerticalLine2 = new StiVerticalLinePrimitive();
            this.VerticalLine4 = new StiVerticalLinePrimitive();
            this.EndPointPrimitive28 = new StiEndPointPrimitive();
            this.Text54_Sum = new StiSumDecimalFunctionService();
            this.Text16_Sum = new StiSumDecimalFunctionService();
            this.Text53_Sum = new StiSumDecimalFunctionService();
            this.AggregateFunctions = new object[] {
                    this.Text54_Sum,
                    this.Text16_Sum,
                    this.Text53_Sum};
            this.EndRender += new EventHandler(this.Report_EndRender);
            this.EndRender += new EventHandler(this.ReportWordsToEnd__EndRender);
            this.PageFooter1.Components.Clear();
            this.PageFooter1.Components.AddRange(new StiComponent[] {
                    this.Text50,
                    this.Text28});
            this.GroupHeader1.Components.Clear();
            this.GroupHeader1.Components.AddRange(new StiComponent[] {
                    this.Text11,
                    this.Text17,
                    this.Text20,
                    this.Text24,
                    this.Text26,
                    this.Text15,
                    this.Text25,
                    this.Text38,
                    this.Text40,
                    this.Text5,
                    this.Text6,
                    this.Text36,
                    this.Text37,
                    this.Text4,
                    this.Text7,
                    this.Text9,
                    this.Text10,
                    this.Text13,
                    this.Text3,
                    this.Text46,
                    this.HorizontalLine8,
                    this.StartPointPrimitive18,
                    this.EndPointPrimitive16,
                    this.StartPointPrimitive27,
                    this.EndPointPrimitive17,
                    this.StartPointPrimitive28,
                    this.EndPointPrimitive18,
                    this.StartPointPrimitive37,
                    this.EndPointPrimitive20,
                    this.StartPointPrimitive45,
                    this.StartPointPrimitive47,
                    this.EndPointPrimitive23,
                    this.StartPointPrimitive1,
                    this.StartPointPrimitive2,
                    this.StartPointPrimitive4,
                    this.EndPointPrimitive27,
                    this.EndPointPrimitive36,
                    this.EndPointPrimitive37,
                    this.EndPointPrimitive45,
                    this.EndPointPrimitive46,
                    this.EndPointPrimitive47,
                    this.EndPointPrimitive48,
                    this.EndPointPrimitive49,
                    this.EndPointPrimitive50,
                    this.HorizontalLine15,
                    this.EndPointPrimitive21,
                    this.EndPointPrimitive1,
                    this.EndPointPrimitive2,
                    this.EndPointPrimitive4});
            this.Panel2.Components.Clear();
            this.Panel2.Components.AddRange(new StiComponent[] {
                    this.Text61});
            this.Data1.Components.Clear();
            this.Data1.Components.AddRange(new StiComponent[] {
                    this.Panel2,
                    this.Panel1,
                    this.Text18,
                    this.Text19,
                    this.Text45,
                    this.Text47,
                    this.Text60,
                    this.Text12,
                    this.Text62});
            this.GroupFooter1.Components.Clear();
            this.GroupFooter1.Components.AddRange(new StiComponent[] {
                    this.Text21,
                    this.Text22,
                    this.Text23,
                    this.Text1,
                    this.Text54,
                    this.Text16,
                    this.Text53,
                    this.Text56,
                    this.Text59,
                    this.HorizontalLine17,
                    this.HorizontalLine18,
                    this.StartPointPrimitive32,
                    this.EndPointPrimitive32,
                    this.StartPointPrimitive31,
                    this.EndPointPrimitive31,
                    this.StartPointPrimitive30,
                    this.EndPointPrimitive30,
                    this.HorizontalLine6,
                    this.HorizontalLine2,
                    this.StartPointPrimitive29,
                    this.EndPointPrimitive29});
            this.Page1.Components.Clear();
            this.Page1.Components.AddRange(new StiComponent[] {
                    this.PageHeader1,
                    this.PageFooter1,
                    this.Text51,
                    this.GroupHeader1,
                    this.Data1,
                    this.GroupFooter1,
                    this.VerticalLine29,
                    this.VerticalLine30,
                    this.VerticalLine31,
                    this.VerticalLine32,
                    this.StartPointPrimitive36,
                    this.StartPointPrimitive16,
                    this.StartPointPrimitive17,
                    this.StartPointPrimitive20,
                    this.StartPointPrimitive21,
                    this.StartPointPrimitive22,
                    this.StartPointPrimitive23,
                    this.StartPointPrimitive24,
                    this.StartPointPrimitive25,
                    this.StartPointPrimitive26,
                    this.VerticalLine16,
                    this.VerticalLine17,
                    this.VerticalLine18,
                    this.VerticalLine20,
                    this.VerticalLine21,
                    this.VerticalLine23,
                    this.VerticalLine1,
                    this.VerticalLine2,
                    this.VerticalLine4,
                    this.EndPointPrimitive28});
            this.Pages.Clear();
            this.Pages.AddRange(new StiPage[] {
                    this.Page1});
            this.wtbl.Columns.AddRange(new StiDataColumn[] {
                    new StiDataColumn("PRET_I", "PRET_I", "PRET_I", typeof(decimal)),
                    new StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", typeof(decimal)),
                    new StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", typeof(string)),
                    new StiDataColumn("UM", "UM", "UM", typeof(string)),
                    new StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", typeof(string)),
                    new StiDataColumn("NR_FACT", "NR_FACT", "NR_FACT", typeof(int)),
                    new StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", typeof(string)),
                    new StiDataColumn("DATA_FACT", "DATA_FACT", "DATA_FACT", typeof(System.DateTime)),
                    new StiDataColumn("ID_CF", "ID_CF", "ID_CF", typeof(string)),
                    new StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", typeof(decimal)),
                    new StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", typeof(decimal)),
                    new StiDataColumn("ADAOS", "ADAOS", "ADAOS", typeof(decimal)),
                    new StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", typeof(long)),
                    new StiDataColumn("DPRODUS", "DPRODUS", "DPRODUS", typeof(string)),
                    new StiDataColumn("DATA", "DATA", "DATA", typeof(System.DateTime)),
                    new StiDataColumn("P_TVA_I", "P_TVA_I", "P_TVA_I", typeof(decimal)),
                    new StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", typeof(long)),
                    new StiDataColumn("GS_DEN", "GS_DEN", "GS_DEN", typeof(string)),
                    new StiDataColumn("POZ", "POZ", "POZ", typeof(int))});
            this.DataSources.Add(this.wtbl);
        }
        #endregion Designer generated code
    }
}
