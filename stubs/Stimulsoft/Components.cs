// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Collections;
using System.Collections.Generic;

namespace Stimulsoft.Report.Components
{
    /// <summary>Any object placed on a page. The engine prints copies of it (see StiEngine).</summary>
    public partial class StiComponent
    {
        private StiReport report;

        public StiComponent() { Enabled = true; }

        public string Name { get; set; }
        /// <summary>False keeps the printed copy off the page.</summary>
        public bool Enabled { get; set; }
        public StiPage Page { get; set; }
        public StiContainer Parent { get; set; }
        public StiReport Report
        {
            get { return report ?? (Page != null && Page != this ? Page.Report : null); }
            set { report = value; }
        }

        public event EventHandler BeforePrint;
        public event EventHandler AfterPrint;
        public event EventHandler BeginRender;
        public event EventHandler Rendering;
        public event EventHandler EndRender;

        internal void InvokeBeforePrint(object sender) { if (BeforePrint != null) BeforePrint(sender, EventArgs.Empty); }
        internal void InvokeAfterPrint(object sender) { if (AfterPrint != null) AfterPrint(sender, EventArgs.Empty); }
        internal void InvokeBeginRender() { if (BeginRender != null) BeginRender(this, EventArgs.Empty); }
        internal void InvokeRendering() { if (Rendering != null) Rendering(this, EventArgs.Empty); }
        internal void InvokeEndRender() { if (EndRender != null) EndRender(this, EventArgs.Empty); }

        /// <summary>The designed component a printed copy was made from (null on the designed one).</summary>
        internal StiComponent Template;
        /// <summary>The rendered page a printed copy landed on.</summary>
        internal StiPage RenderedPage;

        /// <summary>What the text export prints for a printed copy (null: nothing).</summary>
        internal virtual string PrintedText { get { return null; } }

        /// <summary>A printed copy: same settings, its own Enabled and text.</summary>
        internal virtual StiComponent MakeCopy()
        {
            var copy = (StiComponent)MemberwiseClone();
            copy.Template = this;
            return copy;
        }
    }

    /// <summary>A component that holds others.</summary>
    public partial class StiContainer : StiComponent
    {
        private StiComponentsCollection components;

        public StiContainer() { components = new StiComponentsCollection(); }

        public StiComponentsCollection Components { get { return components; } }

        /// <summary>Every component inside, nested ones included.</summary>
        public StiComponentsCollection GetComponents()
        {
            var all = new StiComponentsCollection();
            Collect(this, all);
            return all;
        }

        private static void Collect(StiContainer container, StiComponentsCollection all)
        {
            foreach (StiComponent c in container.Components)
            {
                all.Add(c);
                var inner = c as StiContainer;
                if (inner != null) Collect(inner, all);
            }
        }

        internal override StiComponent MakeCopy()
        {
            var copy = (StiContainer)base.MakeCopy();
            copy.components = new StiComponentsCollection();
            return copy;
        }
    }

    public partial class StiComponentsCollection : CollectionBase
    {
        public int Add(StiComponent component) { return List.Add(component); }
        public void AddRange(StiComponent[] components) { foreach (var c in components) Add(c); }
    }

    /// <summary>A page of the report; the rendered pages are StiPage copies too.</summary>
    public partial class StiPage : StiContainer
    {
        /// <summary>On a rendered page: a ResetPageNumber band started it, so its numbers count from 1.</summary>
        internal bool ResetsPageNumber;
    }

    public partial class StiPagesCollection : CollectionBase
    {
        public StiPage this[int index] { get { return (StiPage)List[index]; } }
        /// <summary>The pages, indexed as the reports read them (RenderedPages.Items(i)).</summary>
        public StiPagesCollection Items { get { return this; } }
        public int Add(StiPage page) { return List.Add(page); }
        public void AddRange(StiPage[] pages) { foreach (var p in pages) Add(p); }
        public int IndexOf(StiPage page) { return List.IndexOf(page); }
    }

    /// <summary>A container inside a band or page; its bands print for each copy of it.</summary>
    public partial class StiPanel : StiContainer
    {
    }

    /// <summary>A horizontal strip of the page.</summary>
    public abstract partial class StiBand : StiContainer
    {
        /// <summary>Breaks the page before / after each printed copy.</summary>
        public bool NewPageBefore { get; set; }
        public bool NewPageAfter { get; set; }
    }

    public partial class StiReportTitleBand : StiBand { }
    public partial class StiReportSummaryBand : StiBand { }
    public partial class StiPageHeaderBand : StiBand { }
    public partial class StiPageFooterBand : StiBand { }
    /// <summary>Prints once before the rows of the data band that follows it.</summary>
    public partial class StiHeaderBand : StiBand { }
    /// <summary>Prints once after the rows of the data band before it.</summary>
    public partial class StiFooterBand : StiBand { }

    /// <summary>Starts a group each time its GetValue key changes between the rows of the next data band.</summary>
    public partial class StiGroupHeaderBand : StiBand
    {
        public StiGroupHeaderBand() { SortDirection = StiGroupSortDirection.Ascending; }

        public StiGroupSortDirection SortDirection { get; set; }
        /// <summary>Where it starts a page, PageNumber starts again at 1 and TotalPageCount counts to the next reset.</summary>
        public bool ResetPageNumber { get; set; }
        public event Stimulsoft.Report.Events.StiValueEventHandler GetValue;

        internal object InvokeGetValue()
        {
            var e = new Stimulsoft.Report.Events.StiValueEventArgs();
            if (GetValue != null) GetValue(this, e);
            return e.Value;
        }
    }

    /// <summary>Closes the group header it pairs with (the innermost first).</summary>
    public partial class StiGroupFooterBand : StiBand { }

    /// <summary>Prints once per row of its data source.</summary>
    public partial class StiDataBand : StiBand
    {
        public StiDataBand() { FilterOn = true; Sort = new string[0]; }

        public string DataSourceName { get; set; }
        /// <summary>The master band and the relation that pick this band's rows from the master's current row.</summary>
        public string DataRelationName { get; set; }
        public StiComponent MasterComponent { get; set; }
        /// <summary>Pairs of "ASC"/"DESC" and a column name or "{ReportMethod}".</summary>
        public string[] Sort { get; set; }
        public bool FilterOn { get; set; }
        public event Stimulsoft.Report.Events.StiFilterEventHandler GetFilter;

        /// <summary>True when the row prints: no filter hooked, FilterOn off, or the filter says so.</summary>
        internal bool InvokeGetFilter()
        {
            if (GetFilter == null || !FilterOn) return true;
            var e = new Stimulsoft.Report.Events.StiFilterEventArgs { Value = true };
            GetFilter(this, e);
            return e.Value;
        }
    }
}
