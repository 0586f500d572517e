// Rebuilt: the constructor calls InitializeComponent, which no file held. This creates the sources,
// the relations RelNRF and Rtva that InitializeComponent2 adds, the page, the bands and their texts
// (placed in the layout of part 071, whose same-named texts it takes), the group key, the formats the
// handlers call and every handler hook InitializeComponent2 does not make; then it calls
// InitializeComponent2, which finishes DataBand2, parents the components, fills the bands and
// registers the relations and the sources with their columns.
using System;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Components.TextFormats;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Events;

namespace Reports
{
    public partial class Lista_facturi : Stimulsoft.Report.StiReport
    {
        #region StiReport Designer generated code - do not modify
        private void InitializeComponent()
        {
            this.tb = new Reports.Lista_facturi.tbDataSource();
            this.tbp = new Reports.Lista_facturi.tbpDataSource();
            this.trtva = new Reports.Lista_facturi.trtvaDataSource();
            this.ParentRelNRF = new StiDataRelation("RelNRF", "RelNRF", "RelNRF", this.tb, this.tbp, new string[] {"NUMARFULL"}, new string[] {"NUMARFULL"});
            this.ParentRtva = new StiDataRelation("Rtva", "Rtva", "Rtva", this.tb, this.trtva, new string[] {"NUMARFULL"}, new string[] {"NUMARFULL"});
            this.wSftExp = "";
            this.pCont1 = "";
            this.pCont2 = "";
            this.pCont3 = "";
            this.pcodPl1 = "";
            this.pcodPl2 = "";
            this.pcodPl3 = "";
            // 
            // Page1
            // 
            this.Page1 = new StiPage();
            this.Page1.Name = "Page1";
            // 
            // PageFooterBand1
            // 
            this.PageFooterBand1 = new StiPageFooterBand();
            this.PageFooterBand1.ClientRectangle = new RectangleD(0, 11.13, 7.79, 0.16);
            this.PageFooterBand1.Name = "PageFooterBand1";
            this.Text44 = new StiText();
            this.Text44.ClientRectangle = new RectangleD(0.02, -0.03, 2.05, 0.2);
            this.Text44.Name = "Text44";
            this.Text44.GetValue += new StiGetValueEventHandler(this.Text44__GetValue);
            this.Text45 = new StiText();
            this.Text45.ClientRectangle = new RectangleD(4.8, -0.03, 2.15, 0.15);
            this.Text45.Name = "Text45";
            this.Text45.GetValue += new StiGetValueEventHandler(this.Text45__GetValue);
            // 
            // GroupHeaderBand1
            // 
            this.GroupHeaderBand1 = new StiGroupHeaderBand();
            this.GroupHeaderBand1.ClientRectangle = new RectangleD(0, 0.15, 7.79, 1.75);
            this.GroupHeaderBand1.Name = "GroupHeaderBand1";
            this.GroupHeaderBand1.GetValue += new StiValueEventHandler(this.GroupHeaderBand1__GetValue);
            this.Text1 = new StiText();
            this.Text1.ClientRectangle = new RectangleD(0.01, 0.1, 7.7, 0.19);
            this.Text1.Name = "Text1";
            this.Text1.GetValue += new StiGetValueEventHandler(this.Text1__GetValue);
            this.Text2 = new StiText();
            this.Text2.ClientRectangle = new RectangleD(0.55, 0.35, 1.5, 0.15);
            this.Text2.Name = "Text2";
            this.Text2.GetValue += new StiGetValueEventHandler(this.Text2__GetValue);
            this.Text3 = new StiText();
            this.Text3.ClientRectangle = new RectangleD(0.01, 0.35, 0.5, 0.15);
            this.Text3.Name = "Text3";
            this.Text3.GetValue += new StiGetValueEventHandler(this.Text3__GetValue);
            this.Text4 = new StiText();
            this.Text4.ClientRectangle = new RectangleD(2.6, 0.35, 0.9, 0.15);
            this.Text4.Name = "Text4";
            this.Text4.GetValue += new StiGetValueEventHandler(this.Text4__GetValue);
            this.Text5 = new StiText();
            this.Text5.ClientRectangle = new RectangleD(2.2, 0.35, 0.4, 0.15);
            this.Text5.Name = "Text5";
            this.Text5.GetValue += new StiGetValueEventHandler(this.Text5__GetValue);
            this.Text7 = new StiText();
            this.Text7.ClientRectangle = new RectangleD(3.6, 0.35, 1.6, 0.15);
            this.Text7.Name = "Text7";
            this.Text7.GetValue += new StiGetValueEventHandler(this.Text7__GetValue);
            this.Text7.BeforePrint += new EventHandler(this.Text7_Conditions);
            this.Text7.Border = new StiBorder(StiBorderSides.None, System.Drawing.Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text6 = new StiText();
            this.Text6.ClientRectangle = new RectangleD(5.3, 0.35, 1.0, 0.15);
            this.Text6.Name = "Text6";
            this.Text6.GetValue += new StiGetValueEventHandler(this.Text6__GetValue);
            this.Text8 = new StiText();
            this.Text8.ClientRectangle = new RectangleD(6.4, 0.35, 1.35, 0.15);
            this.Text8.Name = "Text8";
            this.Text8.GetValue += new StiGetValueEventHandler(this.Text8__GetValue);
            this.Text9 = new StiText();
            this.Text9.ClientRectangle = new RectangleD(4.0, 0.6, 0.6, 0.15);
            this.Text9.Name = "Text9";
            this.Text9.GetValue += new StiGetValueEventHandler(this.Text9__GetValue);
            this.Text10 = new StiText();
            this.Text10.ClientRectangle = new RectangleD(4.67, 0.6, 3.07, 0.15);
            this.Text10.Name = "Text10";
            this.Text10.GetValue += new StiGetValueEventHandler(this.Text10__GetValue);
            this.Text11 = new StiText();
            this.Text11.ClientRectangle = new RectangleD(4.67, 0.75, 3.07, 0.15);
            this.Text11.Name = "Text11";
            this.Text11.GetValue += new StiGetValueEventHandler(this.Text11__GetValue);
            this.Text12 = new StiText();
            this.Text12.ClientRectangle = new RectangleD(4.67, 0.9, 3.07, 0.15);
            this.Text12.Name = "Text12";
            this.Text12.GetValue += new StiGetValueEventHandler(this.Text12__GetValue);
            this.Text13 = new StiText();
            this.Text13.ClientRectangle = new RectangleD(0.01, 0.6, 0.6, 0.15);
            this.Text13.Name = "Text13";
            this.Text13.GetValue += new StiGetValueEventHandler(this.Text13__GetValue);
            this.Text14 = new StiText();
            this.Text14.ClientRectangle = new RectangleD(0.67, 0.6, 3.2, 0.15);
            this.Text14.Name = "Text14";
            this.Text14.GetValue += new StiGetValueEventHandler(this.Text14__GetValue);
            this.Text15 = new StiText();
            this.Text15.ClientRectangle = new RectangleD(0.67, 0.75, 3.2, 0.15);
            this.Text15.Name = "Text15";
            this.Text15.GetValue += new StiGetValueEventHandler(this.Text15__GetValue);
            this.Text16 = new StiText();
            this.Text16.ClientRectangle = new RectangleD(0.67, 0.9, 3.2, 0.15);
            this.Text16.Name = "Text16";
            this.Text16.GetValue += new StiGetValueEventHandler(this.Text16__GetValue);
            this.Text17 = new StiText();
            this.Text17.ClientRectangle = new RectangleD(0.67, 1.05, 3.2, 0.15);
            this.Text17.Name = "Text17";
            this.Text17.GetValue += new StiGetValueEventHandler(this.Text17__GetValue);
            this.Text18 = new StiText();
            this.Text18.ClientRectangle = new RectangleD(4.67, 1.05, 3.07, 0.15);
            this.Text18.Name = "Text18";
            this.Text18.GetValue += new StiGetValueEventHandler(this.Text18__GetValue);
            this.Text27 = new StiText();
            this.Text27.ClientRectangle = new RectangleD(0.03, 1.55, 0.37, 0.15);
            this.Text27.Name = "Text27";
            this.Text27.GetValue += new StiGetValueEventHandler(this.Text27__GetValue);
            this.Text28 = new StiText();
            this.Text28.ClientRectangle = new RectangleD(2.21, 1.55, 0.58, 0.15);
            this.Text28.Name = "Text28";
            this.Text28.GetValue += new StiGetValueEventHandler(this.Text28__GetValue);
            this.Text29 = new StiText();
            this.Text29.ClientRectangle = new RectangleD(4.76, 1.55, 0.26, 0.15);
            this.Text29.Name = "Text29";
            this.Text29.GetValue += new StiGetValueEventHandler(this.Text29__GetValue);
            this.Text30 = new StiText();
            this.Text30.ClientRectangle = new RectangleD(5.17, 1.55, 0.51, 0.15);
            this.Text30.Name = "Text30";
            this.Text30.GetValue += new StiGetValueEventHandler(this.Text30__GetValue);
            this.Text31 = new StiText();
            this.Text31.ClientRectangle = new RectangleD(5.88, 1.55, 0.53, 0.15);
            this.Text31.Name = "Text31";
            this.Text31.GetValue += new StiGetValueEventHandler(this.Text31__GetValue);
            this.Text32 = new StiText();
            this.Text32.ClientRectangle = new RectangleD(6.58, 1.55, 0.52, 0.15);
            this.Text32.Name = "Text32";
            this.Text32.GetValue += new StiGetValueEventHandler(this.Text32__GetValue);
            this.Text33 = new StiText();
            this.Text33.ClientRectangle = new RectangleD(7.28, 1.55, 0.46, 0.15);
            this.Text33.Name = "Text33";
            this.Text33.GetValue += new StiGetValueEventHandler(this.Text33__GetValue);
            this.Text42 = new StiText();
            this.Text42.ClientRectangle = new RectangleD(0.01, 1.25, 2.5, 0.15);
            this.Text42.Name = "Text42";
            this.Text42.GetValue += new StiGetValueEventHandler(this.Text42__GetValue);
            this.Text41 = new StiText();
            this.Text41.ClientRectangle = new RectangleD(2.6, 1.25, 5.1, 0.15);
            this.Text41.Name = "Text41";
            this.Text41.GetValue += new StiGetValueEventHandler(this.Text41__GetValue);
            this.HorizontalLinePrimitive1 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive1.ClientRectangle = new RectangleD(0, 1.72, 7.78, 0.01);
            this.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1";
            // 
            // DataBand1
            // 
            this.DataBand1 = new StiDataBand();
            this.DataBand1.ClientRectangle = new RectangleD(0, 2.2, 7.79, 0.2);
            this.DataBand1.Name = "DataBand1";
            this.DataBand1.DataSourceName = "tbp";
            this.DataBand1.Sort = new string[0];
            this.Text20 = new StiText();
            this.Text20.ClientRectangle = new RectangleD(0.04, 0, 0.28, 0.17);
            this.Text20.Name = "Text20";
            this.Text20.GetValue += new StiGetValueEventHandler(this.Text20__GetValue);
            this.Text21 = new StiText();
            this.Text21.ClientRectangle = new RectangleD(0.29, 0, 4.4, 0.17);
            this.Text21.Name = "Text21";
            this.Text21.GetValue += new StiGetValueEventHandler(this.Text21__GetValue);
            this.Text22 = new StiText();
            this.Text22.ClientRectangle = new RectangleD(4.71, 0, 0.38, 0.17);
            this.Text22.Name = "Text22";
            this.Text22.GetValue += new StiGetValueEventHandler(this.Text22__GetValue);
            this.Text23 = new StiText();
            this.Text23.ClientRectangle = new RectangleD(5.1, 0, 0.6, 0.17);
            this.Text23.Name = "Text23";
            this.Text23.GetValue += new StiGetValueEventHandler(this.Text23__GetValue);
            this.Text23.TextFormat = new StiNumberFormatService(1, ".", 3, "", 3, false, false, " ");
            this.Text24 = new StiText();
            this.Text24.ClientRectangle = new RectangleD(5.71, 0, 0.66, 0.17);
            this.Text24.Name = "Text24";
            this.Text24.GetValue += new StiGetValueEventHandler(this.Text24__GetValue);
            this.Text24.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text25 = new StiText();
            this.Text25.ClientRectangle = new RectangleD(6.38, 0, 0.66, 0.17);
            this.Text25.Name = "Text25";
            this.Text25.GetValue += new StiGetValueEventHandler(this.Text25__GetValue);
            this.Text26 = new StiText();
            this.Text26.ClientRectangle = new RectangleD(7.08, 0, 0.68, 0.17);
            this.Text26.Name = "Text26";
            this.Text26.GetValue += new StiGetValueEventHandler(this.Text26__GetValue);
            this.Text26.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            // 
            // GroupFooterBand1
            // 
            this.GroupFooterBand1 = new StiGroupFooterBand();
            this.GroupFooterBand1.ClientRectangle = new RectangleD(0, 2.7, 7.79, 1.2);
            this.GroupFooterBand1.Name = "GroupFooterBand1";
            this.Text19 = new StiText();
            this.Text19.ClientRectangle = new RectangleD(6.9, 0, 0.5, 0.17);
            this.Text19.Name = "Text19";
            this.Text19.GetValue += new StiGetValueEventHandler(this.Text19__GetValue);
            this.Text19.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text34 = new StiText();
            this.Text34.ClientRectangle = new RectangleD(4.71, 0, 0.6, 0.17);
            this.Text34.Name = "Text34";
            this.Text34.GetValue += new StiGetValueEventHandler(this.Text34__GetValue);
            this.Text34.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text35 = new StiText();
            this.Text35.ClientRectangle = new RectangleD(5.5, 0, 0.66, 0.17);
            this.Text35.Name = "Text35";
            this.Text35.GetValue += new StiGetValueEventHandler(this.Text35__GetValue);
            this.Text35.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text36 = new StiText();
            this.Text36.ClientRectangle = new RectangleD(6.2, 0, 0.66, 0.17);
            this.Text36.Name = "Text36";
            this.Text36.GetValue += new StiGetValueEventHandler(this.Text36__GetValue);
            this.Text36.TextFormat = new StiNumberFormatService(1, ".", 2, "", 3, false, false, " ");
            this.Text43 = new StiText();
            this.Text43.ClientRectangle = new RectangleD(0.67, 0.4, 2.5, 0.15);
            this.Text43.Name = "Text43";
            this.Text43.GetValue += new StiGetValueEventHandler(this.Text43__GetValue);
            this.Text46 = new StiText();
            this.Text46.ClientRectangle = new RectangleD(0.67, 0.55, 2.5, 0.15);
            this.Text46.Name = "Text46";
            this.Text46.GetValue += new StiGetValueEventHandler(this.Text46__GetValue);
            this.Text47 = new StiText();
            this.Text47.ClientRectangle = new RectangleD(0.67, 0.7, 2.5, 0.15);
            this.Text47.Name = "Text47";
            this.Text47.GetValue += new StiGetValueEventHandler(this.Text47__GetValue);
            this.Text48 = new StiText();
            this.Text48.ClientRectangle = new RectangleD(0.01, 0.2, 2.5, 0.15);
            this.Text48.Name = "Text48";
            this.Text48.GetValue += new StiGetValueEventHandler(this.Text48__GetValue);
            this.Text48.BeforePrint += new EventHandler(this.Text48_Conditions);
            this.Text48.Border = new StiBorder(StiBorderSides.None, System.Drawing.Color.Black, 1, StiPenStyle.Solid, false, 4, new StiSolidBrush(System.Drawing.Color.Black));
            this.Text50 = new StiText();
            this.Text50.ClientRectangle = new RectangleD(3.3, 0.9, 4.4, 0.15);
            this.Text50.Name = "Text50";
            this.Text50.GetValue += new StiGetValueEventHandler(this.Text50__GetValue);
            this.Text51 = new StiText();
            this.Text51.ClientRectangle = new RectangleD(7.4, 0, 0.35, 0.17);
            this.Text51.Name = "Text51";
            this.Text51.GetValue += new StiGetValueEventHandler(this.Text51__GetValue);
            this.Text54 = new StiText();
            this.Text54.ClientRectangle = new RectangleD(6.9, 0.2, 0.85, 0.17);
            this.Text54.Name = "Text54";
            this.Text54.GetValue += new StiGetValueEventHandler(this.Text54__GetValue);
            this.Text52 = new StiText();
            this.Text52.ClientRectangle = new RectangleD(0.01, 0.4, 0.6, 0.15);
            this.Text52.Name = "Text52";
            this.Text52.GetValue += new StiGetValueEventHandler(this.Text52__GetValue);
            this.Text53 = new StiText();
            this.Text53.ClientRectangle = new RectangleD(0.01, 0.55, 0.6, 0.15);
            this.Text53.Name = "Text53";
            this.Text53.GetValue += new StiGetValueEventHandler(this.Text53__GetValue);
            this.Text55 = new StiText();
            this.Text55.ClientRectangle = new RectangleD(0.01, 0.7, 0.6, 0.15);
            this.Text55.Name = "Text55";
            this.Text55.GetValue += new StiGetValueEventHandler(this.Text55__GetValue);
            this.HorizontalLinePrimitive2 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive2.ClientRectangle = new RectangleD(0, 1.15, 7.78, 0.01);
            this.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2";
            // 
            // HeaderBand1
            // 
            this.HeaderBand1 = new StiHeaderBand();
            this.HeaderBand1.ClientRectangle = new RectangleD(0, 4.2, 7.79, 0.25);
            this.HeaderBand1.Name = "HeaderBand1";
            this.Text40 = new StiText();
            this.Text40.ClientRectangle = new RectangleD(0.23, 0.02, 2.0, 0.17);
            this.Text40.Name = "Text40";
            this.Text40.GetValue += new StiGetValueEventHandler(this.Text40__GetValue);
            this.HorizontalLinePrimitive3 = new StiHorizontalLinePrimitive();
            this.HorizontalLinePrimitive3.ClientRectangle = new RectangleD(0.21, 0.22, 3.24, 0.01);
            this.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3";
            // 
            // DataBand2
            // 
            this.DataBand2 = new StiDataBand();
            this.DataBand2.ClientRectangle = new RectangleD(0, 4.75, 7.79, 0.22);
            this.DataBand2.DataSourceName = "trtva";
            this.InitializeComponent2();
        }
        #endregion StiReport Designer generated code - do not modify
    }
}
