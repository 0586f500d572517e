/*
 * Finishes assembling a one-page Stimulsoft report object graph in code. It creates and styles
 * seven vertical line primitives, and sets the page margins, a faint watermark and fresh printer
 * settings. It then gives each listed band, text, point and line primitive its owning page and
 * parent container. After that it subscribes render handlers on GroupHeader1, Data1 and the
 * report, registers 32 aggregate objects, and rebuilds each band's component list to match the
 * Parent assignments. It ends by defining the 25 typed columns of wtbl and adding it to
 * DataSources. Every other component is dereferenced without being created here, so the method
 * only works once those fields already hold instances.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Stimulsoft.Controls;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report;
using Stimulsoft.Report.Dialogs;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Chart;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Table;
namespace Reports
{
    #region Report

    /// <summary>
    /// Class represents the report.
    /// </summary>
    public partial class Report : Stimulsoft.Report.StiReport
    {

        #region Designer generated code
        /// <summary>
        /// DebuggerStepThrough makes the debugger step over InitializeComponent4 rather than into
        /// it, so stepping through code that calls it does not walk through hundreds of property
        /// assignments.
        /// </summary>
        [System.Diagnostics.DebuggerStepThrough()]
        public void InitializeComponent4()
        {
            // The seven vertical line primitives are the only components constructed in this
            // method. They are created before any property is set because the configuration blocks
            // below, the Page and Parent assignments, and Page1's component list all refer to
            // them. Every one of those places handles them in the same order: 26 to 30, then 32,
            // then 31. That order is also their position at the end of Page1's list.
            this.VerticalLinePrimitive26 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            this.VerticalLinePrimitive27 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            this.VerticalLinePrimitive28 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            this.VerticalLinePrimitive29 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            this.VerticalLinePrimitive30 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            this.VerticalLinePrimitive32 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            this.VerticalLinePrimitive31 = new Stimulsoft.Report.Components.StiVerticalLinePrimitive();
            //
            // VerticalLinePrimitive26
            //
            this.VerticalLinePrimitive26.ClientRectangle = new RectangleD(10.17, 1.16, 0.01, 0.42);
            // With the rectangle just above, VerticalLinePrimitive26 is a black line at left 10.17
            // and top 1.16, 0.42 tall, so it spans 1.16 to 1.58. Its Parent is set to Page1
            // further down, so these values are measured on the page, not inside a band. Its x
            // value equals VerticalLinePrimitive31's, so the two mark the same vertical edge at
            // two different heights.
            this.VerticalLinePrimitive26.Color = System.Drawing.Color.Black;
            // Guid is a fixed identifier string stored with the component; treat it as opaque.
            // Name repeats the field name, so looking the component up by name and using the field
            // reach the same object.
            this.VerticalLinePrimitive26.Guid = "cb04360b03c74e6ab89a542db65a861a";
            this.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26";
            // StiCapStyle.None draws no marker at this end, so the 10 by 10 size, the fill flag
            // and the cap color have no visible effect unless the style is changed. StartCap below
            // uses identical settings, so the line is plain at both ends.
            this.VerticalLinePrimitive26.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // A null Interaction leaves the line without an interaction object, so it carries no
            // bookmark, hyperlink, sorting or drill-down behavior in a viewer.
            this.VerticalLinePrimitive26.Interaction = null;
            this.VerticalLinePrimitive26.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            //
            // VerticalLinePrimitive27
            //
            this.VerticalLinePrimitive27.ClientRectangle = new RectangleD(8.22, 2.71, 0.01, 0.24);
            // VerticalLinePrimitive27 opens a row of six short lines, each starting at top 2.71 or
            // 2.72 and 0.24 tall. In the order configured here their left positions are 8.22,
            // 8.58, 8.96, 9.32, 9.8 and 10.17. That gives gaps of 0.36, 0.38, 0.36, 0.48 and 0.37,
            // so moving one line shifts only the gaps on either side of it.
            this.VerticalLinePrimitive27.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive27.Guid = "230006e2da854e3489303b0108d8cbdf";
            this.VerticalLinePrimitive27.Name = "VerticalLinePrimitive27";
            this.VerticalLinePrimitive27.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive27.Interaction = null;
            this.VerticalLinePrimitive27.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            //
            // VerticalLinePrimitive28
            //
            this.VerticalLinePrimitive28.ClientRectangle = new RectangleD(8.58, 2.71, 0.01, 0.24);
            this.VerticalLinePrimitive28.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive28.Guid = "a2f8a615ec24446f94ea17a08bfde72b";
            this.VerticalLinePrimitive28.Name = "VerticalLinePrimitive28";
            this.VerticalLinePrimitive28.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive28.Interaction = null;
            this.VerticalLinePrimitive28.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            //
            // VerticalLinePrimitive29
            //
            this.VerticalLinePrimitive29.ClientRectangle = new RectangleD(8.96, 2.71, 0.01, 0.24);
            // Left 8.96, top 2.71 and 0.24 tall make this the last of the three lines in the row
            // that start at 2.71.
            this.VerticalLinePrimitive29.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive29.Guid = "7c954beafb50456ba1cafe4a63a718b2";
            this.VerticalLinePrimitive29.Name = "VerticalLinePrimitive29";
            this.VerticalLinePrimitive29.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive29.Interaction = null;
            this.VerticalLinePrimitive29.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            //
            // VerticalLinePrimitive30
            //
            this.VerticalLinePrimitive30.ClientRectangle = new RectangleD(9.32, 2.72, 0.01, 0.24);
            // This line starts at 2.72, one hundredth lower than the three before it. With the
            // same 0.24 height it ends at 2.96 instead of 2.95. VerticalLinePrimitive32 and 31
            // share this 2.72 top.
            this.VerticalLinePrimitive30.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive30.Guid = "4e5606f0967d48e49e71a196c417fabb";
            this.VerticalLinePrimitive30.Name = "VerticalLinePrimitive30";
            this.VerticalLinePrimitive30.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive30.Interaction = null;
            this.VerticalLinePrimitive30.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            //
            // VerticalLinePrimitive32
            //
            this.VerticalLinePrimitive32.ClientRectangle = new RectangleD(9.8, 2.72, 0.01, 0.24);
            // Left 9.8 leaves a 0.48 gap after VerticalLinePrimitive30 at 9.32, the widest in the
            // row, against 0.36 to 0.38 elsewhere.
            this.VerticalLinePrimitive32.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive32.Guid = "aeabac51e0994e278538340e3a58223e";
            this.VerticalLinePrimitive32.Name = "VerticalLinePrimitive32";
            this.VerticalLinePrimitive32.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive32.Interaction = null;
            this.VerticalLinePrimitive32.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            //
            // VerticalLinePrimitive31
            //
            this.VerticalLinePrimitive31.ClientRectangle = new RectangleD(10.17, 2.72, 0.01, 0.24);
            // Left 10.17 and top 2.72 put this line directly below VerticalLinePrimitive26, which
            // stops at 1.58. Neither line draws anything at that x between 1.58 and 2.72.
            this.VerticalLinePrimitive31.Color = System.Drawing.Color.Black;
            this.VerticalLinePrimitive31.Guid = "57577e877e314b0e9068e51e818d431c";
            this.VerticalLinePrimitive31.Name = "VerticalLinePrimitive31";
            this.VerticalLinePrimitive31.EndCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            this.VerticalLinePrimitive31.Interaction = null;
            this.VerticalLinePrimitive31.StartCap = new Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black);
            // Page1 is used here without being created, so it must already hold an instance or
            // this first dereference throws NullReferenceException. A null ExcelSheetValue gives
            // the page no sheet-name value for Excel export. The null Interaction again leaves it
            // without interactive settings.
            this.Page1.ExcelSheetValue = null;
            this.Page1.Interaction = null;
            // StiMargins takes left, right, top and bottom in that order. The page therefore gets
            // 0.2 on the left, 0.39 on the right and at the bottom, and 0.09 at the top, in the
            // report's units.
            this.Page1.Margins = new Stimulsoft.Report.Components.StiMargins(0.2, 0.39, 0.09, 0.39);
            // A new watermark is built and configured fully before it is attached to Page1 further
            // down. Image is null, so no picture is drawn, and no watermark text is set in this
            // method.
            this.Page1_Watermark = new Stimulsoft.Report.Components.StiWatermark();
            this.Page1_Watermark.Font = new System.Drawing.Font("Arial", 100f);
            this.Page1_Watermark.Image = null;
            // The solid brush is black with alpha 50 out of 255, about 20 percent opacity (50 /
            // 255 ≈ 0.196). Any watermark text therefore appears as light gray at Arial size 100.
            this.Page1_Watermark.TextBrush = (Stimulsoft.Base.Drawing.StiBrush)(new Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(50, 0, 0, 0)));
            // One new StiPrinterSettings object is stored in Report_PrinterSettings, and the same
            // reference becomes the report's PrinterSettings. Both names point to a single shared
            // object, so a change made through either is seen by both.
            this.Report_PrinterSettings = new Stimulsoft.Report.Print.StiPrinterSettings();
            this.PrinterSettings = this.Report_PrinterSettings;
            // Page1.Report points the page back at this report. The next line attaches the
            // watermark configured above, after all its properties are in place.
            this.Page1.Report = this;
            this.Page1.Watermark = this.Page1_Watermark;
            // From here on each component gets two links. Page is Page1 in every case, since this
            // report has one page. Parent is the band or page that contains the component and from
            // which its rectangle is measured. Parent must agree with the Components list built
            // for that container further down, so moving a component to another band means
            // changing both its Parent line and its list entry.
            this.ReportTitle1.Page = this.Page1;
            this.ReportTitle1.Parent = this.Page1;
            // Text7, Text46, Text23, Text59 and Text47 belong to ReportTitle1, and the title's
            // component list below names the same five.
            this.Text7.Page = this.Page1;
            this.Text7.Parent = this.ReportTitle1;
            this.Text46.Page = this.Page1;
            this.Text46.Parent = this.ReportTitle1;
            this.Text23.Page = this.Page1;
            this.Text23.Parent = this.ReportTitle1;
            this.Text59.Page = this.Page1;
            this.Text59.Parent = this.ReportTitle1;
            this.Text47.Page = this.Page1;
            this.Text47.Parent = this.ReportTitle1;
            // PageFooter1 holds only Text50 and Text51.
            this.PageFooter1.Page = this.Page1;
            this.PageFooter1.Parent = this.Page1;
            this.Text50.Page = this.Page1;
            this.Text50.Parent = this.PageFooter1;
            this.Text51.Page = this.Page1;
            this.Text51.Parent = this.PageFooter1;
            // PageHeader1 is the most crowded band. It holds 21 text components plus horizontal
            // lines and many start and end point primitives, all listed again in the same order in
            // its component list.
            this.PageHeader1.Page = this.Page1;
            this.PageHeader1.Parent = this.Page1;
            this.Text20.Page = this.Page1;
            this.Text20.Parent = this.PageHeader1;
            this.Text15.Page = this.Page1;
            this.Text15.Parent = this.PageHeader1;
            this.Text2.Page = this.Page1;
            this.Text2.Parent = this.PageHeader1;
            this.Text8.Page = this.Page1;
            this.Text8.Parent = this.PageHeader1;
            this.Text34.Page = this.Page1;
            this.Text34.Parent = this.PageHeader1;
            this.Text35.Page = this.Page1;
            this.Text35.Parent = this.PageHeader1;
            this.Text28.Page = this.Page1;
            this.Text28.Parent = this.PageHeader1;
            this.Text11.Page = this.Page1;
            this.Text11.Parent = this.PageHeader1;
            this.Text26.Page = this.Page1;
            this.Text26.Parent = this.PageHeader1;
            this.Text48.Page = this.Page1;
            this.Text48.Parent = this.PageHeader1;
            this.Text10.Page = this.Page1;
            this.Text10.Parent = this.PageHeader1;
            this.Text54.Page = this.Page1;
            this.Text54.Parent = this.PageHeader1;
            this.Text63.Page = this.Page1;
            this.Text63.Parent = this.PageHeader1;
            this.Text68.Page = this.Page1;
            this.Text68.Parent = this.PageHeader1;
            this.Text14.Page = this.Page1;
            this.Text14.Parent = this.PageHeader1;
            this.Text69.Page = this.Page1;
            this.Text69.Parent = this.PageHeader1;
            this.Text70.Page = this.Page1;
            this.Text70.Parent = this.PageHeader1;
            this.Text78.Page = this.Page1;
            this.Text78.Parent = this.PageHeader1;
            this.Text79.Page = this.Page1;
            this.Text79.Parent = this.PageHeader1;
            this.Text80.Page = this.Page1;
            this.Text80.Parent = this.PageHeader1;
            this.Text5.Page = this.Page1;
            this.Text5.Parent = this.PageHeader1;
            // Start and end point primitives are the anchors Stimulsoft uses for line primitives
            // that cross band boundaries. Because these anchors are children of the header, their
            // positions are measured inside PageHeader1.
            this.StartPointPrimitive27.Page = this.Page1;
            this.StartPointPrimitive27.Parent = this.PageHeader1;
            this.EndPointPrimitive17.Page = this.Page1;
            this.EndPointPrimitive17.Parent = this.PageHeader1;
            this.StartPointPrimitive47.Page = this.Page1;
            this.StartPointPrimitive47.Parent = this.PageHeader1;
            this.StartPointPrimitive49.Page = this.Page1;
            this.StartPointPrimitive49.Parent = this.PageHeader1;
            this.EndPointPrimitive25.Page = this.Page1;
            this.EndPointPrimitive25.Parent = this.PageHeader1;
            // HorizontalLine15 is a direct child of the header, interleaved with the point
            // primitives. The header's component list repeats this interleaving exactly.
            this.HorizontalLine15.Page = this.Page1;
            this.HorizontalLine15.Parent = this.PageHeader1;
            this.StartPointPrimitive1.Page = this.Page1;
            this.StartPointPrimitive1.Parent = this.PageHeader1;
            this.EndPointPrimitive1.Page = this.Page1;
            this.EndPointPrimitive1.Parent = this.PageHeader1;
            this.StartPointPrimitive2.Page = this.Page1;
            this.StartPointPrimitive2.Parent = this.PageHeader1;
            this.EndPointPrimitive2.Page = this.Page1;
            this.EndPointPrimitive2.Parent = this.PageHeader1;
            this.StartPointPrimitive18.Page = this.Page1;
            this.StartPointPrimitive18.Parent = this.PageHeader1;
            this.EndPointPrimitive16.Page = this.Page1;
            this.EndPointPrimitive16.Parent = this.PageHeader1;
            this.HorizontalLine8.Page = this.Page1;
            this.HorizontalLine8.Parent = this.PageHeader1;
            this.HorizontalLinePrimitive2.Page = this.Page1;
            this.HorizontalLinePrimitive2.Parent = this.PageHeader1;
            this.StartPointPrimitive4.Page = this.Page1;
            this.StartPointPrimitive4.Parent = this.PageHeader1;
            this.EndPointPrimitive4.Page = this.Page1;
            this.EndPointPrimitive4.Parent = this.PageHeader1;
            this.StartPointPrimitive6.Page = this.Page1;
            this.StartPointPrimitive6.Parent = this.PageHeader1;
            this.StartPointPrimitive13.Page = this.Page1;
            this.StartPointPrimitive13.Parent = this.PageHeader1;
            this.EndPointPrimitive13.Page = this.Page1;
            this.EndPointPrimitive13.Parent = this.PageHeader1;
            this.HorizontalLinePrimitive1.Page = this.Page1;
            this.HorizontalLinePrimitive1.Parent = this.PageHeader1;
            this.StartPointPrimitive3.Page = this.Page1;
            this.StartPointPrimitive3.Parent = this.PageHeader1;
            this.EndPointPrimitive3.Page = this.Page1;
            this.EndPointPrimitive3.Parent = this.PageHeader1;
            this.StartPointPrimitive31.Page = this.Page1;
            this.StartPointPrimitive31.Parent = this.PageHeader1;
            this.EndPointPrimitive22.Page = this.Page1;
            this.EndPointPrimitive22.Parent = this.PageHeader1;
            this.StartPointPrimitive8.Page = this.Page1;
            this.StartPointPrimitive8.Parent = this.PageHeader1;
            this.EndPointPrimitive8.Page = this.Page1;
            this.EndPointPrimitive8.Parent = this.PageHeader1;
            this.StartPointPrimitive11.Page = this.Page1;
            this.StartPointPrimitive11.Parent = this.PageHeader1;
            this.EndPointPrimitive11.Page = this.Page1;
            this.EndPointPrimitive11.Parent = this.PageHeader1;
            this.StartPointPrimitive7.Page = this.Page1;
            this.StartPointPrimitive7.Parent = this.PageHeader1;
            this.EndPointPrimitive7.Page = this.Page1;
            this.EndPointPrimitive7.Parent = this.PageHeader1;
            this.EndPointPrimitive23.Page = this.Page1;
            this.EndPointPrimitive23.Parent = this.PageHeader1;
            this.StartPointPrimitive5.Page = this.Page1;
            this.StartPointPrimitive5.Parent = this.PageHeader1;
            this.EndPointPrimitive5.Page = this.Page1;
            this.EndPointPrimitive5.Parent = this.PageHeader1;
            this.StartPointPrimitive12.Page = this.Page1;
            this.StartPointPrimitive12.Parent = this.PageHeader1;
            this.EndPointPrimitive12.Page = this.Page1;
            this.EndPointPrimitive12.Parent = this.PageHeader1;
            this.EndPointPrimitive6.Page = this.Page1;
            this.EndPointPrimitive6.Parent = this.PageHeader1;
            this.StartPointPrimitive35.Page = this.Page1;
            this.StartPointPrimitive35.Parent = this.PageHeader1;
            this.EndPointPrimitive30.Page = this.Page1;
            this.EndPointPrimitive30.Parent = this.PageHeader1;
            this.StartPointPrimitive37.Page = this.Page1;
            this.StartPointPrimitive37.Parent = this.PageHeader1;
            this.EndPointPrimitive31.Page = this.Page1;
            this.EndPointPrimitive31.Parent = this.PageHeader1;
            this.StartPointPrimitive38.Page = this.Page1;
            this.StartPointPrimitive38.Parent = this.PageHeader1;
            this.EndPointPrimitive32.Page = this.Page1;
            this.EndPointPrimitive32.Parent = this.PageHeader1;
            // GroupHeader1 sits directly on Page1 and has a single child, Text4. Its BeginRender,
            // Rendering and EndRender events are subscribed further down.
            this.GroupHeader1.Page = this.Page1;
            this.GroupHeader1.Parent = this.Page1;
            this.Text4.Page = this.Page1;
            this.Text4.Parent = this.GroupHeader1;
            // GroupHeaderBand1 holds only HorizontalLinePrimitive3. Both group header entries are
            // children of Page1, not of Data1; they relate to Data1 only through their place in
            // Page1's component list.
            this.GroupHeaderBand1.Page = this.Page1;
            this.GroupHeaderBand1.Parent = this.Page1;
            this.HorizontalLinePrimitive3.Page = this.Page1;
            this.HorizontalLinePrimitive3.Parent = this.GroupHeaderBand1;
            // Data1 holds 21 text components, the same count as PageHeader1, followed by the point
            // primitives anchored in the data band.
            this.Data1.Page = this.Page1;
            this.Data1.Parent = this.Page1;
            this.Text18.Page = this.Page1;
            this.Text18.Parent = this.Data1;
            this.Text12.Page = this.Page1;
            this.Text12.Parent = this.Data1;
            this.Text38.Page = this.Page1;
            this.Text38.Parent = this.Data1;
            this.Text40.Page = this.Page1;
            this.Text40.Parent = this.Data1;
            this.Text44.Page = this.Page1;
            this.Text44.Parent = this.Data1;
            this.Text45.Page = this.Page1;
            this.Text45.Parent = this.Data1;
            this.Text36.Page = this.Page1;
            this.Text36.Parent = this.Data1;
            this.Text53.Page = this.Page1;
            this.Text53.Parent = this.Data1;
            this.Text19.Page = this.Page1;
            this.Text19.Parent = this.Data1;
            this.Text21.Page = this.Page1;
            this.Text21.Parent = this.Data1;
            this.Text22.Page = this.Page1;
            this.Text22.Parent = this.Data1;
            this.Text25.Page = this.Page1;
            this.Text25.Parent = this.Data1;
            this.Text60.Page = this.Page1;
            this.Text60.Parent = this.Data1;
            this.Text64.Page = this.Page1;
            this.Text64.Parent = this.Data1;
            this.Text65.Page = this.Page1;
            this.Text65.Parent = this.Data1;
            this.Text71.Page = this.Page1;
            this.Text71.Parent = this.Data1;
            this.Text74.Page = this.Page1;
            this.Text74.Parent = this.Data1;
            this.Text75.Page = this.Page1;
            this.Text75.Parent = this.Data1;
            this.Text81.Page = this.Page1;
            this.Text81.Parent = this.Data1;
            this.Text82.Page = this.Page1;
            this.Text82.Parent = this.Data1;
            this.Text83.Page = this.Page1;
            this.Text83.Parent = this.Data1;
            // These point primitives are children of Data1, so their positions are measured inside
            // the data band rather than on the page.
            this.EndPointPrimitive27.Page = this.Page1;
            this.EndPointPrimitive27.Parent = this.Data1;
            this.EndPointPrimitive28.Page = this.Page1;
            this.EndPointPrimitive28.Parent = this.Data1;
            this.EndPointPrimitive36.Page = this.Page1;
            this.EndPointPrimitive36.Parent = this.Data1;
            this.EndPointPrimitive37.Page = this.Page1;
            this.EndPointPrimitive37.Parent = this.Data1;
            this.EndPointPrimitive45.Page = this.Page1;
            this.EndPointPrimitive45.Parent = this.Data1;
            this.EndPointPrimitive46.Page = this.Page1;
            this.EndPointPrimitive46.Parent = this.Data1;
            this.EndPointPrimitive47.Page = this.Page1;
            this.EndPointPrimitive47.Parent = this.Data1;
            this.EndPointPrimitive48.Page = this.Page1;
            this.EndPointPrimitive48.Parent = this.Data1;
            this.EndPointPrimitive49.Page = this.Page1;
            this.EndPointPrimitive49.Parent = this.Data1;
            this.EndPointPrimitive50.Page = this.Page1;
            this.EndPointPrimitive50.Parent = this.Data1;
            this.StartPointPrimitive28.Page = this.Page1;
            this.StartPointPrimitive28.Parent = this.Data1;
            this.StartPointPrimitive29.Page = this.Page1;
            this.StartPointPrimitive29.Parent = this.Data1;
            this.StartPointPrimitive32.Page = this.Page1;
            this.StartPointPrimitive32.Parent = this.Data1;
            this.StartPointPrimitive14.Page = this.Page1;
            this.StartPointPrimitive14.Parent = this.Data1;
            this.StartPointPrimitive33.Page = this.Page1;
            this.StartPointPrimitive33.Parent = this.Data1;
            this.StartPointPrimitive15.Page = this.Page1;
            this.StartPointPrimitive15.Parent = this.Data1;
            this.StartPointPrimitive30.Page = this.Page1;
            this.StartPointPrimitive30.Parent = this.Data1;
            this.StartPointPrimitive19.Page = this.Page1;
            this.StartPointPrimitive19.Parent = this.Data1;
            this.StartPointPrimitive10.Page = this.Page1;
            this.StartPointPrimitive10.Parent = this.Data1;
            this.StartPointPrimitive9.Page = this.Page1;
            this.StartPointPrimitive9.Parent = this.Data1;
            this.EndPointPrimitive14.Page = this.Page1;
            this.EndPointPrimitive14.Parent = this.Data1;
            this.EndPointPrimitive15.Page = this.Page1;
            this.EndPointPrimitive15.Parent = this.Data1;
            this.StartPointPrimitive34.Page = this.Page1;
            this.StartPointPrimitive34.Parent = this.Data1;
            this.EndPointPrimitive21.Page = this.Page1;
            this.EndPointPrimitive21.Parent = this.Data1;
            this.EndPointPrimitive18.Page = this.Page1;
            this.EndPointPrimitive18.Parent = this.Data1;
            this.EndPointPrimitive9.Page = this.Page1;
            this.EndPointPrimitive9.Parent = this.Data1;
            this.EndPointPrimitive10.Page = this.Page1;
            this.EndPointPrimitive10.Parent = this.Data1;
            this.EndPointPrimitive19.Page = this.Page1;
            this.EndPointPrimitive19.Parent = this.Data1;
            this.EndPointPrimitive20.Page = this.Page1;
            this.EndPointPrimitive20.Parent = this.Data1;
            this.EndPointPrimitive29.Page = this.Page1;
            this.EndPointPrimitive29.Parent = this.Data1;
            this.EndPointPrimitive24.Page = this.Page1;
            this.EndPointPrimitive24.Parent = this.Data1;
            this.EndPointPrimitive26.Page = this.Page1;
            this.EndPointPrimitive26.Parent = this.Data1;
            this.StartPointPrimitive39.Page = this.Page1;
            this.StartPointPrimitive39.Parent = this.Data1;
            this.EndPointPrimitive33.Page = this.Page1;
            this.EndPointPrimitive33.Parent = this.Data1;
            this.StartPointPrimitive40.Page = this.Page1;
            this.StartPointPrimitive40.Parent = this.Data1;
            this.EndPointPrimitive34.Page = this.Page1;
            this.EndPointPrimitive34.Parent = this.Data1;
            this.StartPointPrimitive41.Page = this.Page1;
            this.StartPointPrimitive41.Parent = this.Data1;
            this.EndPointPrimitive35.Page = this.Page1;
            this.EndPointPrimitive35.Parent = this.Data1;
            this.StartPointPrimitive42.Page = this.Page1;
            this.StartPointPrimitive42.Parent = this.Data1;
            this.EndPointPrimitive38.Page = this.Page1;
            this.EndPointPrimitive38.Parent = this.Data1;
            this.StartPointPrimitive44.Page = this.Page1;
            this.StartPointPrimitive44.Parent = this.Data1;
            this.EndPointPrimitive40.Page = this.Page1;
            this.EndPointPrimitive40.Parent = this.Data1;
            this.StartPointPrimitive43.Page = this.Page1;
            this.StartPointPrimitive43.Parent = this.Data1;
            this.EndPointPrimitive39.Page = this.Page1;
            this.EndPointPrimitive39.Parent = this.Data1;
            // GroupFooterBand1 receives its Page and Parent, but this method attaches no children
            // to it and does not rebuild its component list below.
            this.GroupFooterBand1.Page = this.Page1;
            this.GroupFooterBand1.Parent = this.Page1;
            // GroupFooter1 holds 18 text components and HorizontalLine2.
            this.GroupFooter1.Page = this.Page1;
            this.GroupFooter1.Parent = this.Page1;
            // Text1 and Text6 are the two footer texts with no same-named _Sum object in
            // AggregateFunctions. Each of the other 16 footer texts, from Text13 to Text30, has
            // one.
            this.Text1.Page = this.Page1;
            this.Text1.Parent = this.GroupFooter1;
            this.Text6.Page = this.Page1;
            this.Text6.Parent = this.GroupFooter1;
            this.Text13.Page = this.Page1;
            this.Text13.Parent = this.GroupFooter1;
            this.Text16.Page = this.Page1;
            this.Text16.Parent = this.GroupFooter1;
            this.Text27.Page = this.Page1;
            this.Text27.Parent = this.GroupFooter1;
            this.Text29.Page = this.Page1;
            this.Text29.Parent = this.GroupFooter1;
            this.Text37.Page = this.Page1;
            this.Text37.Parent = this.GroupFooter1;
            this.Text57.Page = this.Page1;
            this.Text57.Parent = this.GroupFooter1;
            this.Text33.Page = this.Page1;
            this.Text33.Parent = this.GroupFooter1;
            this.Text61.Page = this.Page1;
            this.Text61.Parent = this.GroupFooter1;
            this.Text67.Page = this.Page1;
            this.Text67.Parent = this.GroupFooter1;
            this.Text72.Page = this.Page1;
            this.Text72.Parent = this.GroupFooter1;
            this.Text76.Page = this.Page1;
            this.Text76.Parent = this.GroupFooter1;
            this.Text84.Page = this.Page1;
            this.Text84.Parent = this.GroupFooter1;
            this.Text86.Page = this.Page1;
            this.Text86.Parent = this.GroupFooter1;
            this.Text88.Page = this.Page1;
            this.Text88.Parent = this.GroupFooter1;
            this.Text9.Page = this.Page1;
            this.Text9.Parent = this.GroupFooter1;
            this.Text30.Page = this.Page1;
            this.Text30.Parent = this.GroupFooter1;
            this.HorizontalLine2.Page = this.Page1;
            this.HorizontalLine2.Parent = this.GroupFooter1;
            // ReportSummary1 follows the same pattern as the footer: 17 text components and
            // HorizontalLine1. Every text except Text3 is paired with a same-named _Sum object in
            // AggregateFunctions.
            this.ReportSummary1.Page = this.Page1;
            this.ReportSummary1.Parent = this.Page1;
            this.Text3.Page = this.Page1;
            this.Text3.Parent = this.ReportSummary1;
            this.Text24.Page = this.Page1;
            this.Text24.Parent = this.ReportSummary1;
            this.Text49.Page = this.Page1;
            this.Text49.Parent = this.ReportSummary1;
            this.Text55.Page = this.Page1;
            this.Text55.Parent = this.ReportSummary1;
            this.Text56.Page = this.Page1;
            this.Text56.Parent = this.ReportSummary1;
            this.Text39.Page = this.Page1;
            this.Text39.Parent = this.ReportSummary1;
            this.Text58.Page = this.Page1;
            this.Text58.Parent = this.ReportSummary1;
            this.Text43.Page = this.Page1;
            this.Text43.Parent = this.ReportSummary1;
            this.Text62.Page = this.Page1;
            this.Text62.Parent = this.ReportSummary1;
            this.Text66.Page = this.Page1;
            this.Text66.Parent = this.ReportSummary1;
            this.Text73.Page = this.Page1;
            this.Text73.Parent = this.ReportSummary1;
            this.Text77.Page = this.Page1;
            this.Text77.Parent = this.ReportSummary1;
            this.Text85.Page = this.Page1;
            this.Text85.Parent = this.ReportSummary1;
            this.Text87.Page = this.Page1;
            this.Text87.Parent = this.ReportSummary1;
            this.Text89.Page = this.Page1;
            this.Text89.Parent = this.ReportSummary1;
            this.Text17.Page = this.Page1;
            this.Text17.Parent = this.ReportSummary1;
            this.Text31.Page = this.Page1;
            this.Text31.Parent = this.ReportSummary1;
            this.HorizontalLine1.Page = this.Page1;
            this.HorizontalLine1.Parent = this.ReportSummary1;
            // These ten start point primitives are parented to Page1 itself rather than to a band.
            // Their coordinates are therefore page coordinates, like those of the vertical lines
            // that follow.
            this.StartPointPrimitive36.Page = this.Page1;
            this.StartPointPrimitive36.Parent = this.Page1;
            this.StartPointPrimitive16.Page = this.Page1;
            this.StartPointPrimitive16.Parent = this.Page1;
            this.StartPointPrimitive17.Page = this.Page1;
            this.StartPointPrimitive17.Parent = this.Page1;
            this.StartPointPrimitive20.Page = this.Page1;
            this.StartPointPrimitive20.Parent = this.Page1;
            this.StartPointPrimitive21.Page = this.Page1;
            this.StartPointPrimitive21.Parent = this.Page1;
            this.StartPointPrimitive22.Page = this.Page1;
            this.StartPointPrimitive22.Parent = this.Page1;
            this.StartPointPrimitive23.Page = this.Page1;
            this.StartPointPrimitive23.Parent = this.Page1;
            this.StartPointPrimitive24.Page = this.Page1;
            this.StartPointPrimitive24.Parent = this.Page1;
            this.StartPointPrimitive25.Page = this.Page1;
            this.StartPointPrimitive25.Parent = this.Page1;
            this.StartPointPrimitive26.Page = this.Page1;
            this.StartPointPrimitive26.Parent = this.Page1;
            // VerticalLine16, 17, 23 and 25 and the VerticalLinePrimitive fields are all children
            // of Page1. They are laid out against the page, not inside any one band.
            this.VerticalLine16.Page = this.Page1;
            this.VerticalLine16.Parent = this.Page1;
            this.VerticalLine17.Page = this.Page1;
            this.VerticalLine17.Parent = this.Page1;
            this.VerticalLine23.Page = this.Page1;
            this.VerticalLine23.Parent = this.Page1;
            this.VerticalLine25.Page = this.Page1;
            this.VerticalLine25.Parent = this.Page1;
            this.VerticalLinePrimitive2.Page = this.Page1;
            this.VerticalLinePrimitive2.Parent = this.Page1;
            this.VerticalLinePrimitive1.Page = this.Page1;
            this.VerticalLinePrimitive1.Parent = this.Page1;
            this.VerticalLinePrimitive9.Page = this.Page1;
            this.VerticalLinePrimitive9.Parent = this.Page1;
            this.VerticalLinePrimitive10.Page = this.Page1;
            this.VerticalLinePrimitive10.Parent = this.Page1;
            this.VerticalLinePrimitive3.Page = this.Page1;
            this.VerticalLinePrimitive3.Parent = this.Page1;
            this.VerticalLinePrimitive17.Page = this.Page1;
            this.VerticalLinePrimitive17.Parent = this.Page1;
            this.VerticalLinePrimitive18.Page = this.Page1;
            this.VerticalLinePrimitive18.Parent = this.Page1;
            this.VerticalLinePrimitive21.Page = this.Page1;
            this.VerticalLinePrimitive21.Parent = this.Page1;
            this.VerticalLinePrimitive4.Page = this.Page1;
            this.VerticalLinePrimitive4.Parent = this.Page1;
            this.VerticalLinePrimitive13.Page = this.Page1;
            this.VerticalLinePrimitive13.Parent = this.Page1;
            this.VerticalLinePrimitive14.Page = this.Page1;
            this.VerticalLinePrimitive14.Parent = this.Page1;
            this.VerticalLinePrimitive6.Page = this.Page1;
            this.VerticalLinePrimitive6.Parent = this.Page1;
            this.VerticalLinePrimitive19.Page = this.Page1;
            this.VerticalLinePrimitive19.Parent = this.Page1;
            this.VerticalLinePrimitive20.Page = this.Page1;
            this.VerticalLinePrimitive20.Parent = this.Page1;
            this.VerticalLinePrimitive22.Page = this.Page1;
            this.VerticalLinePrimitive22.Parent = this.Page1;
            this.VerticalLinePrimitive8.Page = this.Page1;
            this.VerticalLinePrimitive8.Parent = this.Page1;
            this.VerticalLinePrimitive11.Page = this.Page1;
            this.VerticalLinePrimitive11.Parent = this.Page1;
            this.VerticalLinePrimitive5.Page = this.Page1;
            this.VerticalLinePrimitive5.Parent = this.Page1;
            this.VerticalLinePrimitive15.Page = this.Page1;
            this.VerticalLinePrimitive15.Parent = this.Page1;
            this.VerticalLinePrimitive16.Page = this.Page1;
            this.VerticalLinePrimitive16.Parent = this.Page1;
            this.VerticalLinePrimitive7.Page = this.Page1;
            this.VerticalLinePrimitive7.Parent = this.Page1;
            this.VerticalLinePrimitive12.Page = this.Page1;
            this.VerticalLinePrimitive12.Parent = this.Page1;
            this.VerticalLinePrimitive23.Page = this.Page1;
            this.VerticalLinePrimitive23.Parent = this.Page1;
            this.VerticalLinePrimitive24.Page = this.Page1;
            this.VerticalLinePrimitive24.Parent = this.Page1;
            this.VerticalLinePrimitive25.Page = this.Page1;
            this.VerticalLinePrimitive25.Parent = this.Page1;
            // The seven line primitives configured at the start of the method join Page1 here.
            // Having Page1 as Parent is what makes their rectangles page coordinates.
            this.VerticalLinePrimitive26.Page = this.Page1;
            this.VerticalLinePrimitive26.Parent = this.Page1;
            this.VerticalLinePrimitive27.Page = this.Page1;
            this.VerticalLinePrimitive27.Parent = this.Page1;
            this.VerticalLinePrimitive28.Page = this.Page1;
            this.VerticalLinePrimitive28.Parent = this.Page1;
            this.VerticalLinePrimitive29.Page = this.Page1;
            this.VerticalLinePrimitive29.Parent = this.Page1;
            this.VerticalLinePrimitive30.Page = this.Page1;
            this.VerticalLinePrimitive30.Parent = this.Page1;
            this.VerticalLinePrimitive32.Page = this.Page1;
            this.VerticalLinePrimitive32.Parent = this.Page1;
            this.VerticalLinePrimitive31.Page = this.Page1;
            this.VerticalLinePrimitive31.Parent = this.Page1;
            // Each += adds a subscription without removing earlier ones, so running this method
            // twice on one instance would attach every handler twice. GroupHeader1 gets
            // BeginRender and EndRender, which bracket the band's output; its Rendering handler is
            // added two lines below.
            this.GroupHeader1.BeginRender += new System.EventHandler(this.GroupHeader1__BeginRender);
            this.GroupHeader1.EndRender += new System.EventHandler(this.GroupHeader1__EndRender);
            // Data1 gets the same BeginRender and EndRender pair as GroupHeader1.
            this.Data1.BeginRender += new System.EventHandler(this.Data1__BeginRender);
            this.Data1.EndRender += new System.EventHandler(this.Data1__EndRender);
            // Rendering handlers are subscribed only for GroupHeader1 and Data1. No other band
            // gets a render hook from this method.
            this.GroupHeader1.Rendering += new System.EventHandler(this.GroupHeader1__Rendering);
            this.Data1.Rendering += new System.EventHandler(this.Data1__Rendering);
            // This report-level EndRender subscription calls ReportWordsToEnd__EndRender once
            // rendering of the whole report has finished.
            this.EndRender += new System.EventHandler(this.ReportWordsToEnd__EndRender);
            // AggregateFunctions receives 32 objects. The first 16 follow the order of
            // GroupFooter1's texts from Text13 to Text30, and the last 16 follow ReportSummary1's
            // texts from Text24 to Text31. Holding them in this one array lets the report reach
            // each aggregate while it renders.
            this.AggregateFunctions = new object[] {
            this.Text13_Sum,
            this.Text16_Sum,
            this.Text27_Sum,
            this.Text29_Sum,
            this.Text37_Sum,
            this.Text57_Sum,
            this.Text33_Sum,
            this.Text61_Sum,
            this.Text67_Sum,
            this.Text72_Sum,
            this.Text76_Sum,
            this.Text84_Sum,
            this.Text86_Sum,
            this.Text88_Sum,
            this.Text9_Sum,
            this.Text30_Sum,
            this.Text24_Sum,
            this.Text49_Sum,
            this.Text55_Sum,
            this.Text56_Sum,
            this.Text39_Sum,
            this.Text58_Sum,
            this.Text43_Sum,
            this.Text62_Sum,
            this.Text66_Sum,
            this.Text73_Sum,
            this.Text77_Sum,
            this.Text85_Sum,
            this.Text87_Sum,
            this.Text89_Sum,
            this.Text17_Sum,
            this.Text31_Sum};
            // Each collection is cleared before AddRange, so it ends up holding exactly the listed
            // components in the listed order, even if something was added earlier. Without the
            // Clear, a second call would duplicate every child.
            this.ReportTitle1.Components.Clear();
            
            // These are the same five texts that were given ReportTitle1 as Parent above, in the
            // same order.
            this.ReportTitle1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text7,
                        this.Text46,
                        this.Text23,
                        this.Text59,
                        this.Text47});
            // PageFooter1 is rebuilt the same way, with just its two texts.
            this.PageFooter1.Components.Clear();
            
            // Text50 comes before Text51, matching the order of their Parent assignments.
            this.PageFooter1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text50,
                        this.Text51});
            // The header list is reset before being refilled, as with every other band in this
            // method.
            this.PageHeader1.Components.Clear();
            
            // The 21 texts come first, followed by the horizontal lines and point primitives
            // interleaved exactly as in the Parent assignments. A header child added or removed
            // has to be changed here as well as in its Page and Parent lines.
            this.PageHeader1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text20,
                        this.Text15,
                        this.Text2,
                        this.Text8,
                        this.Text34,
                        this.Text35,
                        this.Text28,
                        this.Text11,
                        this.Text26,
                        this.Text48,
                        this.Text10,
                        this.Text54,
                        this.Text63,
                        this.Text68,
                        this.Text14,
                        this.Text69,
                        this.Text70,
                        this.Text78,
                        this.Text79,
                        this.Text80,
                        this.Text5,
                        this.StartPointPrimitive27,
                        this.EndPointPrimitive17,
                        this.StartPointPrimitive47,
                        this.StartPointPrimitive49,
                        this.EndPointPrimitive25,
                        this.HorizontalLine15,
                        this.StartPointPrimitive1,
                        this.EndPointPrimitive1,
                        this.StartPointPrimitive2,
                        this.EndPointPrimitive2,
                        this.StartPointPrimitive18,
                        this.EndPointPrimitive16,
                        this.HorizontalLine8,
                        this.HorizontalLinePrimitive2,
                        this.StartPointPrimitive4,
                        this.EndPointPrimitive4,
                        this.StartPointPrimitive6,
                        this.StartPointPrimitive13,
                        this.EndPointPrimitive13,
                        this.HorizontalLinePrimitive1,
                        this.StartPointPrimitive3,
                        this.EndPointPrimitive3,
                        this.StartPointPrimitive31,
                        this.EndPointPrimitive22,
                        this.StartPointPrimitive8,
                        this.EndPointPrimitive8,
                        this.StartPointPrimitive11,
                        this.EndPointPrimitive11,
                        this.StartPointPrimitive7,
                        this.EndPointPrimitive7,
                        this.EndPointPrimitive23,
                        this.StartPointPrimitive5,
                        this.EndPointPrimitive5,
                        this.StartPointPrimitive12,
                        this.EndPointPrimitive12,
                        this.EndPointPrimitive6,
                        this.StartPointPrimitive35,
                        this.EndPointPrimitive30,
                        this.StartPointPrimitive37,
                        this.EndPointPrimitive31,
                        this.StartPointPrimitive38,
                        this.EndPointPrimitive32});
            // GroupHeader1's list is cleared so that it holds only the text added next.
            this.GroupHeader1.Components.Clear();
            
            // Text4 is the only child, matching its Parent assignment.
            this.GroupHeader1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text4});
            // GroupHeaderBand1's list is cleared in the same way.
            this.GroupHeaderBand1.Components.Clear();
            
            // HorizontalLinePrimitive3 is its only child.
            this.GroupHeaderBand1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.HorizontalLinePrimitive3});
            // Data1's list is cleared before the texts and anchors are added back.
            this.Data1.Components.Clear();
            
            // The list holds Data1's 21 texts followed by every point primitive given Data1 as
            // Parent. Together with those Parent lines, it names the same components in the same
            // order.
            this.Data1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text18,
                        this.Text12,
                        this.Text38,
                        this.Text40,
                        this.Text44,
                        this.Text45,
                        this.Text36,
                        this.Text53,
                        this.Text19,
                        this.Text21,
                        this.Text22,
                        this.Text25,
                        this.Text60,
                        this.Text64,
                        this.Text65,
                        this.Text71,
                        this.Text74,
                        this.Text75,
                        this.Text81,
                        this.Text82,
                        this.Text83,
                        this.EndPointPrimitive27,
                        this.EndPointPrimitive28,
                        this.EndPointPrimitive36,
                        this.EndPointPrimitive37,
                        this.EndPointPrimitive45,
                        this.EndPointPrimitive46,
                        this.EndPointPrimitive47,
                        this.EndPointPrimitive48,
                        this.EndPointPrimitive49,
                        this.EndPointPrimitive50,
                        this.StartPointPrimitive28,
                        this.StartPointPrimitive29,
                        this.StartPointPrimitive32,
                        this.StartPointPrimitive14,
                        this.StartPointPrimitive33,
                        this.StartPointPrimitive15,
                        this.StartPointPrimitive30,
                        this.StartPointPrimitive19,
                        this.StartPointPrimitive10,
                        this.StartPointPrimitive9,
                        this.EndPointPrimitive14,
                        this.EndPointPrimitive15,
                        this.StartPointPrimitive34,
                        this.EndPointPrimitive21,
                        this.EndPointPrimitive18,
                        this.EndPointPrimitive9,
                        this.EndPointPrimitive10,
                        this.EndPointPrimitive19,
                        this.EndPointPrimitive20,
                        this.EndPointPrimitive29,
                        this.EndPointPrimitive24,
                        this.EndPointPrimitive26,
                        this.StartPointPrimitive39,
                        this.EndPointPrimitive33,
                        this.StartPointPrimitive40,
                        this.EndPointPrimitive34,
                        this.StartPointPrimitive41,
                        this.EndPointPrimitive35,
                        this.StartPointPrimitive42,
                        this.EndPointPrimitive38,
                        this.StartPointPrimitive44,
                        this.EndPointPrimitive40,
                        this.StartPointPrimitive43,
                        this.EndPointPrimitive39});
            // GroupFooter1's list is cleared before refilling.
            this.GroupFooter1.Components.Clear();
            
            // Text1 and Text6 come first, then the 16 totalled texts in the same order as their
            // aggregates, then HorizontalLine2.
            this.GroupFooter1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text1,
                        this.Text6,
                        this.Text13,
                        this.Text16,
                        this.Text27,
                        this.Text29,
                        this.Text37,
                        this.Text57,
                        this.Text33,
                        this.Text61,
                        this.Text67,
                        this.Text72,
                        this.Text76,
                        this.Text84,
                        this.Text86,
                        this.Text88,
                        this.Text9,
                        this.Text30,
                        this.HorizontalLine2});
            // ReportSummary1's list is reset like the others.
            this.ReportSummary1.Components.Clear();
            
            // Text3 comes first, then the 16 texts whose aggregates close the AggregateFunctions
            // array, then HorizontalLine1.
            this.ReportSummary1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.Text3,
                        this.Text24,
                        this.Text49,
                        this.Text55,
                        this.Text56,
                        this.Text39,
                        this.Text58,
                        this.Text43,
                        this.Text62,
                        this.Text66,
                        this.Text73,
                        this.Text77,
                        this.Text85,
                        this.Text87,
                        this.Text89,
                        this.Text17,
                        this.Text31,
                        this.HorizontalLine1});
            // Page1's own list is rebuilt last, after every band has been filled.
            this.Page1.Components.Clear();
            
            // The bands come first, in page order: title, footer, header, the two group header
            // entries, Data1, the two footer entries, then the summary. Moving one of them changes
            // its place on the page relative to Data1. The page-level point primitives and
            // vertical lines follow the bands.
            this.Page1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
                        this.ReportTitle1,
                        this.PageFooter1,
                        this.PageHeader1,
                        this.GroupHeader1,
                        this.GroupHeaderBand1,
                        this.Data1,
                        this.GroupFooterBand1,
                        this.GroupFooter1,
                        this.ReportSummary1,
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
                        this.VerticalLine23,
                        this.VerticalLine25,
                        this.VerticalLinePrimitive2,
                        this.VerticalLinePrimitive1,
                        this.VerticalLinePrimitive9,
                        this.VerticalLinePrimitive10,
                        this.VerticalLinePrimitive3,
                        this.VerticalLinePrimitive17,
                        this.VerticalLinePrimitive18,
                        this.VerticalLinePrimitive21,
                        this.VerticalLinePrimitive4,
                        this.VerticalLinePrimitive13,
                        this.VerticalLinePrimitive14,
                        this.VerticalLinePrimitive6,
                        this.VerticalLinePrimitive19,
                        this.VerticalLinePrimitive20,
                        this.VerticalLinePrimitive22,
                        this.VerticalLinePrimitive8,
                        this.VerticalLinePrimitive11,
                        this.VerticalLinePrimitive5,
                        this.VerticalLinePrimitive15,
                        this.VerticalLinePrimitive16,
                        this.VerticalLinePrimitive7,
                        this.VerticalLinePrimitive12,
                        this.VerticalLinePrimitive23,
                        this.VerticalLinePrimitive24,
                        this.VerticalLinePrimitive25,
                        this.VerticalLinePrimitive26,
                        this.VerticalLinePrimitive27,
                        this.VerticalLinePrimitive28,
                        this.VerticalLinePrimitive29,
                        this.VerticalLinePrimitive30,
                        this.VerticalLinePrimitive32,
                        this.VerticalLinePrimitive31});
            // The report's page collection is cleared before Page1 is added.
            this.Pages.Clear();
            
            // After this step Pages holds only Page1, so the report has exactly one page template.
            this.Pages.AddRange(new Stimulsoft.Report.Components.StiPage[] {
                        this.Page1});
            // wtbl receives 25 typed columns: 20 int, 4 string (DENUMIRE, MD_ALTT, PZ_ALTT and
            // CI_ALTT) and one DateTime, DATA. Each column passes the same text for all three of
            // its names, so it is known by a single name everywhere. The type given here is the
            // type report expressions see for that column. Unlike the band lists, this collection
            // is not cleared first; the columns are appended to whatever wtbl already holds.
            this.wtbl.Columns.AddRange(new Stimulsoft.Report.Dictionary.StiDataColumn[] {
                        new Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", typeof(string)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("NR_REZERVA", "NR_REZERVA", "NR_REZERVA", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("MIC_DEJUN", "MIC_DEJUN", "MIC_DEJUN", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PRANZ", "PRANZ", "PRANZ", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("CINA", "CINA", "CINA", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PRANZ_PAINEP", "PRANZ_PAINEP", "PRANZ_PAINEP", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", typeof(System.DateTime)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("ID_CONSUM", "ID_CONSUM", "ID_CONSUM", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("CINA_SUPA", "CINA_SUPA", "CINA_SUPA", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PRANZ_POZ1", "PRANZ_POZ1", "PRANZ_POZ1", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PAINEP_MD", "PAINEP_MD", "PAINEP_MD", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("APART_PRANZ", "APART_PRANZ", "APART_PRANZ", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("APART_MICDEJ", "APART_MICDEJ", "APART_MICDEJ", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("APART_CINA", "APART_CINA", "APART_CINA", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PAINEP_CIN", "PAINEP_CIN", "PAINEP_CIN", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("SUP_MICDEJUN", "SUP_MICDEJUN", "SUP_MICDEJUN", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("MD_DIAZ", "MD_DIAZ", "MD_DIAZ", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("MD_ALN", "MD_ALN", "MD_ALN", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("MD_ALTT", "MD_ALTT", "MD_ALTT", typeof(string)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PZ_DIAZ", "PZ_DIAZ", "PZ_DIAZ", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PZ_ALTT", "PZ_ALTT", "PZ_ALTT", typeof(string)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("PZ_ALN", "PZ_ALN", "PZ_ALN", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("CI_DIAZ", "CI_DIAZ", "CI_DIAZ", typeof(int)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("CI_ALTT", "CI_ALTT", "CI_ALTT", typeof(string)),
                        new Stimulsoft.Report.Dictionary.StiDataColumn("CI_ALN", "CI_ALN", "CI_ALN", typeof(int))});
            // Adding wtbl to DataSources registers it in the report dictionary, where report
            // components look up data sources. It is added only after its columns are defined, so
            // it is complete when registered.
            this.DataSources.Add(this.wtbl);
        }
        #endregion
    }
    #endregion
}
