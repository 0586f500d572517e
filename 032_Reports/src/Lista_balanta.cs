/*
 * Assembles a one-page report layout and its data source. The method sets page and parent links
 * for many components, subscribes render event handlers, registers the aggregate sum objects,
 * fills each container's child list and declares the columns of the wtbl source. The nested source
 * class exposes those columns as typed properties that convert the current row's raw values. The
 * Parent links and the Components lists describe the same tree, so a component moved to another
 * container must be changed in both places. Column names and types declared on wtbl must match the
 * keys and return types the properties use.
 */
namespace Reports
{
    using System;
    using Stimulsoft.Base;
    using Stimulsoft.Base.Localization;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Dictionary;
    using Stimulsoft.Report.Components;
    
    public partial class Lista_balanta : StiReport
    {
        /// <summary>
        /// Works only by assignment and collection calls, with no data access. The order is
        /// Page/Parent links, then event subscriptions, then AggregateFunctions, then container
        /// children, then pages, then data columns. Every Components and Pages step clears its list
        /// before refilling it, so it leaves exactly the listed items no matter what was there. The
        /// column and data source steps append without clearing, so they expect wtbl to have no
        /// columns yet and the source not yet to be in DataSources.
        /// </summary>
        public void InitializeComponent3()
        {
            // These line primitives are placed in PageHeader1 but still point to Page1 as their
            // page. They also appear in PageHeader1's Components list further down, so the two
            // links agree.
            this.EndPointPrimitive10.Page = this.Page1;
            this.EndPointPrimitive10.Parent = this.PageHeader1;
            this.EndPointPrimitive9.Page = this.Page1;
            this.EndPointPrimitive9.Parent = this.PageHeader1;
            this.EndPointPrimitive7.Page = this.Page1;
            this.EndPointPrimitive7.Parent = this.PageHeader1;
            this.StartPointPrimitive5.Page = this.Page1;
            this.StartPointPrimitive5.Parent = this.PageHeader1;
            this.EndPointPrimitive5.Page = this.Page1;
            this.EndPointPrimitive5.Parent = this.PageHeader1;
            this.StartPointPrimitive14.Page = this.Page1;
            this.StartPointPrimitive14.Parent = this.PageHeader1;
            this.EndPointPrimitive14.Page = this.Page1;
            this.EndPointPrimitive14.Parent = this.PageHeader1;
            // GroupHeader1, Data1, GroupFooter1 and ReportSummary1 are bands that hang directly
            // off Page1. Their Parent must be the page itself rather than another band.
            this.GroupHeader1.Page = this.Page1;
            this.GroupHeader1.Parent = this.Page1;
            this.Data1.Page = this.Page1;
            this.Data1.Parent = this.Page1;
            // The text components from here through Text1 belong to Data1. They match the thirteen
            // items later added to Data1.Components.
            this.Text61.Page = this.Page1;
            this.Text61.Parent = this.Data1;
            this.txtCont.Page = this.Page1;
            this.txtCont.Parent = this.Data1;
            this.txtDencont.Page = this.Page1;
            this.txtDencont.Parent = this.Data1;
            this.Text13.Page = this.Page1;
            this.Text13.Parent = this.Data1;
            this.Text14.Page = this.Page1;
            this.Text14.Parent = this.Data1;
            this.Text15.Page = this.Page1;
            this.Text15.Parent = this.Data1;
            this.Text16.Page = this.Page1;
            this.Text16.Parent = this.Data1;
            this.Text18.Page = this.Page1;
            this.Text18.Parent = this.Data1;
            this.Text19.Page = this.Page1;
            this.Text19.Parent = this.Data1;
            this.Text31.Page = this.Page1;
            this.Text31.Parent = this.Data1;
            this.txtCont2.Page = this.Page1;
            this.txtCont2.Parent = this.Data1;
            this.Text32.Page = this.Page1;
            this.Text32.Parent = this.Data1;
            this.Text1.Page = this.Page1;
            this.Text1.Parent = this.Data1;
            // GroupFooter1 is a band on Page1, and Panel1 nests inside it. The next group of texts
            // therefore has Panel1, not the footer, as its parent.
            this.GroupFooter1.Page = this.Page1;
            this.GroupFooter1.Parent = this.Page1;
            this.Panel1.Page = this.Page1;
            this.Panel1.Parent = this.GroupFooter1;
            // Text21 through Text12 sit in Panel1. Except Text21, each has an entry with a _Sum
            // suffix in the AggregateFunctions array below.
            this.Text21.Page = this.Page1;
            this.Text21.Parent = this.Panel1;
            this.Text36.Page = this.Page1;
            this.Text36.Parent = this.Panel1;
            this.Text37.Page = this.Page1;
            this.Text37.Parent = this.Panel1;
            this.Text38.Page = this.Page1;
            this.Text38.Parent = this.Panel1;
            this.Text39.Page = this.Page1;
            this.Text39.Parent = this.Panel1;
            this.Text49.Page = this.Page1;
            this.Text49.Parent = this.Panel1;
            this.Text48.Page = this.Page1;
            this.Text48.Parent = this.Panel1;
            this.Text63.Page = this.Page1;
            this.Text63.Parent = this.Panel1;
            this.Text64.Page = this.Page1;
            this.Text64.Parent = this.Panel1;
            this.Text12.Page = this.Page1;
            this.Text12.Parent = this.Panel1;
            // Text35 is a direct child of GroupFooter1, outside Panel1. This matches the footer's
            // two-item Components list of Panel1 and Text35.
            this.Text35.Page = this.Page1;
            this.Text35.Parent = this.GroupFooter1;
            // ReportSummary1 holds Panel2 plus three loose texts. Text33 through Text53 go into
            // Panel2, while Text154, Text155 and Text54 attach straight to the summary band.
            this.ReportSummary1.Page = this.Page1;
            this.ReportSummary1.Parent = this.Page1;
            this.Panel2.Page = this.Page1;
            this.Panel2.Parent = this.ReportSummary1;
            this.Text33.Page = this.Page1;
            this.Text33.Parent = this.Panel2;
            this.Text34.Page = this.Page1;
            this.Text34.Parent = this.Panel2;
            this.Text41.Page = this.Page1;
            this.Text41.Parent = this.Panel2;
            this.Text42.Page = this.Page1;
            this.Text42.Parent = this.Panel2;
            this.Text43.Page = this.Page1;
            this.Text43.Parent = this.Panel2;
            this.Text44.Page = this.Page1;
            this.Text44.Parent = this.Panel2;
            this.Text45.Page = this.Page1;
            this.Text45.Parent = this.Panel2;
            this.Text65.Page = this.Page1;
            this.Text65.Parent = this.Panel2;
            this.Text66.Page = this.Page1;
            this.Text66.Parent = this.Panel2;
            this.Text52.Page = this.Page1;
            this.Text52.Parent = this.Panel2;
            this.Text53.Page = this.Page1;
            this.Text53.Parent = this.Panel2;
            this.Text154.Page = this.Page1;
            this.Text154.Parent = this.ReportSummary1;
            this.Text155.Page = this.Page1;
            this.Text155.Parent = this.ReportSummary1;
            this.Text54.Page = this.Page1;
            this.Text54.Parent = this.ReportSummary1;
            // The vertical lines and the two vertical line primitives use Page1 as both page and
            // parent. They are drawn at page level across bands instead of inside any one band.
            this.VerticalLine1.Page = this.Page1;
            this.VerticalLine1.Parent = this.Page1;
            this.VerticalLine2.Page = this.Page1;
            this.VerticalLine2.Parent = this.Page1;
            this.VerticalLine6.Page = this.Page1;
            this.VerticalLine6.Parent = this.Page1;
            this.VerticalLine8.Page = this.Page1;
            this.VerticalLine8.Parent = this.Page1;
            this.VerticalLine11.Page = this.Page1;
            this.VerticalLine11.Parent = this.Page1;
            this.VerticalLine13.Page = this.Page1;
            this.VerticalLine13.Parent = this.Page1;
            this.VerticalLine3.Page = this.Page1;
            this.VerticalLine3.Parent = this.Page1;
            this.VerticalLine4.Page = this.Page1;
            this.VerticalLine4.Parent = this.Page1;
            this.VerticalLine7.Page = this.Page1;
            this.VerticalLine7.Parent = this.Page1;
            this.VerticalLine9.Page = this.Page1;
            this.VerticalLine9.Parent = this.Page1;
            this.VerticalLine10.Page = this.Page1;
            this.VerticalLine10.Parent = this.Page1;
            this.VerticalLine12.Page = this.Page1;
            this.VerticalLine12.Parent = this.Page1;
            this.VerticalLinePrimitive1.Page = this.Page1;
            this.VerticalLinePrimitive1.Parent = this.Page1;
            this.VerticalLinePrimitive2.Page = this.Page1;
            this.VerticalLinePrimitive2.Parent = this.Page1;
            // Subscribing here means GroupHeader1's and Data1's begin and end handlers only fire
            // for a report on which this method has run. If the method is called twice, each
            // handler is attached twice and runs twice per event.
            this.GroupHeader1.BeginRender += new System.EventHandler(this.GroupHeader1__BeginRender);
            this.GroupHeader1.EndRender += new System.EventHandler(this.GroupHeader1__EndRender);
            this.Data1.BeginRender += new System.EventHandler(this.Data1__BeginRender);
            this.Data1.EndRender += new System.EventHandler(this.Data1__EndRender);
            // Besides its begin and end handlers, Data1 also gets a Rendering handler. It is the
            // only band in this method with that third subscription.
            this.Data1.Rendering += new System.EventHandler(this.Data1__Rendering);
            // This handler is attached to the report's own EndRender event, not to a band, so it
            // runs when the whole report finishes rendering.
            this.EndRender += new System.EventHandler(this.Lista_balantaWordsToEnd__EndRender);
            // Lists twenty aggregate objects. The first ten are named after Text36 through Text35,
            // which sit in GroupFooter1 and Panel1. The last ten are named after Text34 through
            // Text53 in Panel2. Text21 and Text33 have no entry. Adding a summed text box means
            // adding its object here too.
            AggregateFunctions = new object[] {
                    Text36_Sum,
                    Text37_Sum,
                    Text38_Sum,
                    Text39_Sum,
                    Text49_Sum,
                    Text48_Sum,
                    Text63_Sum,
                    Text64_Sum,
                    Text12_Sum,
                    Text35_Sum,
                    Text34_Sum,
                    Text41_Sum,
                    Text42_Sum,
                    Text43_Sum,
                    Text44_Sum,
                    Text45_Sum,
                    Text65_Sum,
                    Text66_Sum,
                    Text52_Sum,
                    Text53_Sum};
            // The title band gets seven text components. Unlike the bands above, their Page and
            // Parent are not assigned in this method.
            this.ReportTitle1.Components.Clear();
            this.ReportTitle1.Components.AddRange(new StiComponent[] {
                    this.Text2,
                    this.Text46,
                    this.Text27,
                    this.Text47,
                    this.Text55,
                    this.Text17,
                    this.Text40});
            this.PageFooter1.Components.Clear();
            this.PageFooter1.Components.AddRange(new StiComponent[] {
                    this.Text50,
                    this.Text51,
                    this.Text56});
            // PageHeader1 receives its texts, its horizontal lines and the start and end point
            // primitives. The primitives whose Parent was set to PageHeader1 above are among them.
            this.PageHeader1.Components.Clear();
            this.PageHeader1.Components.AddRange(new StiComponent[] {
                    this.Text3,
                    this.Text4,
                    this.Text6,
                    this.Text8,
                    this.Text9,
                    this.Text11,
                    this.Text22,
                    this.Text5,
                    this.Text10,
                    this.Text7,
                    this.Text23,
                    this.Text24,
                    this.Text25,
                    this.Text26,
                    this.Text28,
                    this.Text29,
                    this.Text30,
                    this.Text58,
                    this.Text59,
                    this.Text60,
                    this.Text20,
                    this.HorizontalLine5,
                    this.HorizontalLine1,
                    this.StartPointPrimitive1,
                    this.EndPointPrimitive1,
                    this.StartPointPrimitive2,
                    this.EndPointPrimitive2,
                    this.StartPointPrimitive6,
                    this.EndPointPrimitive6,
                    this.StartPointPrimitive8,
                    this.EndPointPrimitive8,
                    this.StartPointPrimitive11,
                    this.EndPointPrimitive11,
                    this.StartPointPrimitive13,
                    this.EndPointPrimitive13,
                    this.HorizontalLine2,
                    this.StartPointPrimitive3,
                    this.EndPointPrimitive3,
                    this.StartPointPrimitive4,
                    this.EndPointPrimitive4,
                    this.StartPointPrimitive7,
                    this.StartPointPrimitive9,
                    this.StartPointPrimitive10,
                    this.StartPointPrimitive12,
                    this.EndPointPrimitive12,
                    this.EndPointPrimitive10,
                    this.EndPointPrimitive9,
                    this.EndPointPrimitive7,
                    this.StartPointPrimitive5,
                    this.EndPointPrimitive5,
                    this.StartPointPrimitive14,
                    this.EndPointPrimitive14});
            // Data1's children are listed in the same order as their Parent assignments above.
            this.Data1.Components.Clear();
            this.Data1.Components.AddRange(new StiComponent[] {
                    this.Text61,
                    this.txtCont,
                    this.txtDencont,
                    this.Text13,
                    this.Text14,
                    this.Text15,
                    this.Text16,
                    this.Text18,
                    this.Text19,
                    this.Text31,
                    this.txtCont2,
                    this.Text32,
                    this.Text1});
            // Panel1 takes Text21 and the nine texts that carry group sums.
            this.Panel1.Components.Clear();
            this.Panel1.Components.AddRange(new StiComponent[] {
                    this.Text21,
                    this.Text36,
                    this.Text37,
                    this.Text38,
                    this.Text39,
                    this.Text49,
                    this.Text48,
                    this.Text63,
                    this.Text64,
                    this.Text12});
            // GroupFooter1 holds only Panel1 and Text35, so the texts inside Panel1 reach the
            // footer through the panel.
            this.GroupFooter1.Components.Clear();
            this.GroupFooter1.Components.AddRange(new StiComponent[] {
                    this.Panel1,
                    this.Text35});
            this.Panel2.Components.Clear();
            this.Panel2.Components.AddRange(new StiComponent[] {
                    this.Text33,
                    this.Text34,
                    this.Text41,
                    this.Text42,
                    this.Text43,
                    this.Text44,
                    this.Text45,
                    this.Text65,
                    this.Text66,
                    this.Text52,
                    this.Text53});
            // ReportSummary1 contains Panel2 and three direct texts. This mirrors the Parent links
            // set for Text154, Text155 and Text54.
            this.ReportSummary1.Components.Clear();
            this.ReportSummary1.Components.AddRange(new StiComponent[] {
                    this.Panel2,
                    this.Text154,
                    this.Text155,
                    this.Text54});
            // Page1 gets every band plus the page-level vertical lines. The bands here have no
            // parent other than the page.
            this.Page1.Components.Clear();
            this.Page1.Components.AddRange(new StiComponent[] {
                    this.ReportTitle1,
                    this.PageFooter1,
                    this.PageHeader1,
                    this.GroupHeader1,
                    this.Data1,
                    this.GroupFooter1,
                    this.ReportSummary1,
                    this.VerticalLine1,
                    this.VerticalLine2,
                    this.VerticalLine6,
                    this.VerticalLine8,
                    this.VerticalLine11,
                    this.VerticalLine13,
                    this.VerticalLine3,
                    this.VerticalLine4,
                    this.VerticalLine7,
                    this.VerticalLine9,
                    this.VerticalLine10,
                    this.VerticalLine12,
                    this.VerticalLinePrimitive1,
                    this.VerticalLinePrimitive2});
            // The report ends up with Page1 as its only page, whatever Pages held before.
            this.Pages.Clear();
            this.Pages.AddRange(new StiPage[] {
                    this.Page1});
            // Declares nine columns. CONT and DENUMIRE are strings, TOT is int and the other six
            // are decimal. Each name and type must match the key string and return type of the
            // property of the same name in wtblDataSource.
            this.wtbl.Columns.AddRange(new StiDataColumn[] {
                    new StiDataColumn("CONT", "CONT", "CONT", typeof(string)),
                    new StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", typeof(string)),
                    new StiDataColumn("DB_I", "DB_I", "DB_I", typeof(decimal)),
                    new StiDataColumn("CR_I", "CR_I", "CR_I", typeof(decimal)),
                    new StiDataColumn("DB_R", "DB_R", "DB_R", typeof(decimal)),
                    new StiDataColumn("CR_R", "CR_R", "CR_R", typeof(decimal)),
                    new StiDataColumn("TOT", "TOT", "TOT", typeof(int)),
                    new StiDataColumn("DEB_0", "DEB_0", "DEB_0", typeof(decimal)),
                    new StiDataColumn("CRE_0", "CRE_0", "CRE_0", typeof(decimal))});
            // Registers wtbl with the report only after its columns are defined, so the source is
            // complete when it is added.
            this.DataSources.Add(this.wtbl);
        }
        
        /// <summary>
        /// Typed view over the wtbl table. Each property reads its column from the current row by
        /// name and converts it to the declared type.
        /// </summary>
        public class wtblDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Passes the same string "wtbl" for both base constructor arguments.
            /// </summary>
            public wtblDataSource() : 
                    base("wtbl", "wtbl")
            {
            }
            
            /// <summary>
            /// The getters that follow share one pattern. The indexer fetches the column's raw
            /// value, StiReport.ChangeType converts it to the target type with its third argument
            /// set to true, and a Visual Basic Conversions call produces the final typed result.
            /// All are virtual, so a derived source can replace any column's conversion.
            /// </summary>
            public virtual string CONT
            {
                get
                {
                    // String columns go through Conversions.ToString after ChangeType, so the
                    // value comes back as string whatever type the table actually stores.
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(StiReport.ChangeType(this["CONT"], typeof(string), true));
                }
            }
            
            public virtual string DENUMIRE
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(StiReport.ChangeType(this["DENUMIRE"], typeof(string), true));
                }
            }
            
            /// <summary>
            /// Decimal getters like this one call Conversions.ToDecimal. For example, a DB_I cell
            /// holding 1250.5 is returned as the decimal 1250.5.
            /// </summary>
            public virtual decimal DB_I
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(StiReport.ChangeType(this["DB_I"], typeof(decimal), true));
                }
            }
            
            public virtual decimal CR_I
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(StiReport.ChangeType(this["CR_I"], typeof(decimal), true));
                }
            }
            
            public virtual decimal DB_R
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(StiReport.ChangeType(this["DB_R"], typeof(decimal), true));
                }
            }
            
            public virtual decimal CR_R
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(StiReport.ChangeType(this["CR_R"], typeof(decimal), true));
                }
            }
            
            /// <summary>
            /// TOT is the only integer column, so its getter targets int in both ChangeType and the
            /// final conversion.
            /// </summary>
            public virtual int TOT
            {
                get
                {
                    // Uses Conversions.ToInteger instead of ToDecimal. Any change to TOT's column
                    // type in the declaration above must be mirrored here.
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToInteger(StiReport.ChangeType(this["TOT"], typeof(int), true));
                }
            }
            
            /// <summary>
            /// DEB_0 and CRE_0 follow the same decimal pattern as DB_I through CR_R.
            /// </summary>
            public virtual decimal DEB_0
            {
                get
                {
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(StiReport.ChangeType(this["DEB_0"], typeof(decimal), true));
                }
            }
            
            public virtual decimal CRE_0
            {
                get
                {
                    // The key "CRE_0" must match the column name declared in InitializeComponent3
                    // exactly, or the indexer reads the wrong column or none.
                    return Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(StiReport.ChangeType(this["CRE_0"], typeof(decimal), true));
                }
            }
        }
    }
}
