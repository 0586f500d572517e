// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Reflection;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Dictionary;

namespace Stimulsoft.Report.Engine
{
    /// <summary>
    /// Prints the report's pages into RenderedPages: each printed component is a copy of the designed one,
    /// holding its own text. Pages break only where the report asks: Engine.NewPage at once,
    /// NewPageBefore when the page already holds bands, NewPageAfter before the next band printed.
    /// A page a break opened is dropped when nothing but its frame (page header, footer, page texts) printed on it.
    /// Header bands repeat on each page their data band's rows continue on.
    /// A group header with ResetPageNumber that starts a page numbers the pages from 1 again.
    /// </summary>
    public partial class StiEngine
    {
        private readonly StiReport report;
        private StiPage designedPage;
        private StiPage currentPage;
        private bool pageHasBody, breakPending, inPageFrame, pageFromBreak;
        /// <summary>The rendered pages before the last ResetPageNumber: PageNumber counts from there.</summary>
        private int numberedFrom;
        /// <summary>The page-level units whose rows are printing: their headers repeat on a new page.</summary>
        private readonly List<Unit> running = new List<Unit>();
        private List<StiComponent> pageHeaders, pageFooters, pageLevel;

        public StiEngine(StiReport report) { this.report = report; }

        /// <summary>Ends the current page (its footer) and starts the next (header, page texts).</summary>
        public void NewPage()
        {
            EndPage();
            StartPage(null);
        }

        /// <summary>One data band with the group headers and headers before it and the footers after it.</summary>
        private class Unit
        {
            public List<StiBand> Headers = new List<StiBand>();
            public List<StiGroupHeaderBand> Groups = new List<StiGroupHeaderBand>();
            public StiDataBand Data;
            public List<StiGroupFooterBand> GroupFooters = new List<StiGroupFooterBand>();
            public List<StiBand> Footers = new List<StiBand>();
            public List<Unit> Details = new List<Unit>();
        }

        internal void Run()
        {
            report.RenderedPages.Clear();
            report.PageNumber = 0;
            report.TotalPageCount = 0;
            report.Line = 0;
            report.LineThrough = 0;
            running.Clear();
            breakPending = false;
            numberedFrom = 0;
            foreach (StiPage page in report.Pages) ResetTexts(page);
            foreach (StiDataSource source in report.Dictionary.DataSources) source.Rewind();

            report.InvokeBeginRender();
            foreach (StiPage page in report.Pages) RenderPage(page);
            report.TotalPageCount = report.RenderedPages.Count - numberedFrom;
            report.InvokeEndRender();

            foreach (StiPage page in report.Pages) FillPlaceholders(page);
        }

        private static void ResetTexts(StiContainer container)
        {
            foreach (StiComponent c in container.Components)
            {
                var text = c as StiSimpleText;
                if (text != null) { text.Placeholders.Clear(); text.LastGetter = null; }
                var inner = c as StiContainer;
                if (inner != null) ResetTexts(inner);
            }
        }

        /// <summary>Copies still holding a placeholder get the last getter SetText was given.</summary>
        private void FillPlaceholders(StiContainer container)
        {
            foreach (StiComponent c in container.Components)
            {
                var text = c as StiSimpleText;
                if (text != null && text.LastGetter != null && text.Placeholders.Count > 0) text.SetText(text.LastGetter);
                var inner = c as StiContainer;
                if (inner != null) FillPlaceholders(inner);
            }
        }

        private void RenderPage(StiPage page)
        {
            designedPage = page;
            pageHeaders = new List<StiComponent>();
            pageFooters = new List<StiComponent>();
            pageLevel = new List<StiComponent>();
            var titles = new List<StiComponent>();
            var summaries = new List<StiComponent>();
            var body = new List<StiComponent>();
            foreach (StiComponent c in page.Components)
            {
                if (c is StiReportTitleBand) titles.Add(c);
                else if (c is StiReportSummaryBand) summaries.Add(c);
                else if (c is StiPageHeaderBand) pageHeaders.Add(c);
                else if (c is StiPageFooterBand) pageFooters.Add(c);
                else if (c is StiBand) body.Add(c);
                else if (!(c is StiPrimitive)) pageLevel.Add(c); // lines tied to points in the bands: not printed on the page
            }

            StartPage(titles);
            RenderBands(body, null);
            foreach (var s in summaries) Print(s, null);
            breakPending = false;
            EndPage();
        }

        private void StartPage(List<StiComponent> titles)
        {
            currentPage = (StiPage)designedPage.MakeCopy();
            currentPage.RenderedPage = currentPage;
            report.RenderedPages.Add(currentPage);
            report.PageNumber = report.RenderedPages.Count - numberedFrom;
            pageFromBreak = titles == null;
            designedPage.InvokeBeforePrint(currentPage);

            inPageFrame = true;
            bool titleFirst = titles != null && designedPage.TitleBeforeHeader;
            if (titleFirst) foreach (var t in titles) Print(t, null);
            foreach (var h in pageHeaders) Print(h, null);
            if (titles != null && !titleFirst) foreach (var t in titles) Print(t, null);
            foreach (var c in pageLevel) Print(c, null);
            foreach (var u in running) foreach (var h in u.Headers) Print(h, null);
            inPageFrame = false;
            pageHasBody = false;
        }

        private void EndPage()
        {
            inPageFrame = true;
            foreach (var f in pageFooters) Print(f, null);
            inPageFrame = false;
            if (pageFromBreak && !pageHasBody) report.RenderedPages.RemoveAt(report.RenderedPages.Count - 1);
        }

        /// <summary>Prints a list of components in order: bands grouped around their data bands, detail bands under their masters.</summary>
        private void RenderBands(IEnumerable components, StiContainer target)
        {
            var items = new List<object>();
            var units = new List<Unit>();
            var headers = new List<StiBand>();
            var groups = new List<StiGroupHeaderBand>();
            Unit last = null;
            foreach (StiComponent c in components)
            {
                if (c is StiHeaderBand) headers.Add((StiBand)c);
                else if (c is StiGroupHeaderBand) groups.Add((StiGroupHeaderBand)c);
                else if (c is StiDataBand)
                {
                    last = new Unit { Headers = headers, Groups = groups, Data = (StiDataBand)c };
                    headers = new List<StiBand>();
                    groups = new List<StiGroupHeaderBand>();
                    units.Add(last);
                    items.Add(last);
                }
                else if (c is StiGroupFooterBand && last != null) last.GroupFooters.Add((StiGroupFooterBand)c);
                else if (c is StiFooterBand && last != null) last.Footers.Add((StiBand)c);
                else items.Add(c);
            }
            items.AddRange(headers);
            items.AddRange(groups);

            foreach (var u in units)
            {
                var master = units.Find(m => m.Data == u.Data.MasterComponent);
                if (master != null && master != u) { master.Details.Add(u); items.Remove(u); }
            }

            foreach (var item in items)
            {
                var unit = item as Unit;
                if (unit != null) RenderUnit(unit, target, null);
                else Print((StiComponent)item, target);
            }
        }

        private void RenderUnit(Unit u, StiContainer target, StiDataBand master)
        {
            var band = u.Data;
            var source = report.Dictionary.DataSources[band.DataSourceName ?? ""];
            var rows = new List<DataRow>();
            if (source != null)
            {
                StiDataRelation relation = band.MasterComponent != null && band.DataRelationName != null ? report.Dictionary.Relations[band.DataRelationName] : null;
                DataRow parent = relation != null && relation.ParentSource != null ? relation.ParentSource.CurrentRow : null;
                foreach (var row in source.AllRows)
                {
                    if (relation != null && (parent == null || !relation.Joins(parent, row))) continue;
                    source.SetCurrent(row);
                    if (band.InvokeGetFilter()) rows.Add(row);
                }
            }

            int groupCount = u.Groups.Count;
            var keys = new Dictionary<DataRow, object[]>();
            var sortValues = new Dictionary<DataRow, object[]>();
            var sort = band.Sort ?? new string[0];
            foreach (var row in rows)
            {
                source.SetCurrent(row);
                var k = new object[groupCount];
                for (int g = 0; g < groupCount; g++) k[g] = u.Groups[g].InvokeGetValue();
                keys[row] = k;
                var s = new object[sort.Length / 2];
                for (int i = 0; i + 1 < sort.Length; i += 2) s[i / 2] = SortValue(source, sort[i + 1]);
                sortValues[row] = s;
            }
            var order = new List<int>();
            for (int i = 0; i < rows.Count; i++) order.Add(i);
            order.Sort((a, b) =>
            {
                var ka = keys[rows[a]]; var kb = keys[rows[b]];
                for (int g = 0; g < groupCount; g++)
                {
                    var dir = u.Groups[g].SortDirection;
                    if (dir == StiGroupSortDirection.None) continue;
                    int r = Compare(ka[g], kb[g]);
                    if (r != 0) return dir == StiGroupSortDirection.Descending ? -r : r;
                }
                var sa = sortValues[rows[a]]; var sb = sortValues[rows[b]];
                for (int i = 0; i < sa.Length; i++)
                {
                    int r = Compare(sa[i], sb[i]);
                    if (r != 0) return string.Equals(sort[2 * i], "DESC", StringComparison.OrdinalIgnoreCase) ? -r : r;
                }
                return a.CompareTo(b);
            });
            var sorted = order.ConvertAll(i => rows[i]);

            bool nested = master != null || target != null;
            int line = report.Line, lineThrough = report.LineThrough;
            band.InvokeBeginRender();
            report.Line = 0;
            report.LineThrough = 0;
            if (sorted.Count > 0) foreach (var h in u.Headers) Print(h, target);
            if (target == null) running.Add(u);
            object[] previous = null;
            for (int i = 0; i < sorted.Count; i++)
            {
                var row = sorted[i];
                var k = keys[row];
                int level = groupCount;
                for (int g = 0; g < groupCount; g++)
                    if (previous == null || !Equals(previous[g], k[g])) { level = g; break; }
                if (previous != null && level < groupCount)
                {
                    source.SetCurrent(sorted[i - 1]);
                    CloseGroups(u, level, target);
                }
                source.SetCurrent(row);
                if (level < groupCount) report.Line = 0;
                for (int g = level; g < groupCount; g++)
                {
                    u.Groups[g].InvokeBeginRender();
                    Print(u.Groups[g], target);
                }
                report.Line++;
                report.LineThrough++;
                Print(band, target);
                // Rendering after the row's texts: the reports' row counters start at 1 and step on here.
                foreach (var g in u.Groups) g.InvokeRendering();
                band.InvokeRendering();
                foreach (var detail in u.Details) RenderUnit(detail, target, band);
                source.SetCurrent(row);
                previous = k;
            }
            if (sorted.Count > 0)
            {
                source.SetCurrent(sorted[sorted.Count - 1]);
                CloseGroups(u, 0, target);
            }
            running.Remove(u);
            if (sorted.Count > 0) foreach (var f in u.Footers) Print(f, target);
            band.InvokeEndRender();
            if (nested) { report.Line = line; report.LineThrough = lineThrough; }
        }

        /// <summary>Closes the groups from the innermost down to level: its footer, then its EndRender.</summary>
        private void CloseGroups(Unit u, int level, StiContainer target)
        {
            for (int g = u.Groups.Count - 1; g >= level; g--)
            {
                int f = u.Groups.Count - 1 - g;
                if (f < u.GroupFooters.Count) Print(u.GroupFooters[f], target);
                u.Groups[g].InvokeEndRender();
            }
        }

        /// <summary>A sort key of the current row: a column (as its declared type) or "{Method}" of the report.</summary>
        private object SortValue(StiDataSource source, string key)
        {
            if (key.StartsWith("{") && key.EndsWith("}"))
            {
                var method = report.GetType().GetMethod(key.Substring(1, key.Length - 2),
                    BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, Type.EmptyTypes, null);
                return method == null ? null : method.Invoke(report, null);
            }
            var value = source[key];
            var column = source.Columns[key];
            if (column != null && column.Type != null) value = StiReport.ChangeType(value, column.Type, true);
            return value;
        }

        private static int Compare(object a, object b)
        {
            bool na = a == null || a == DBNull.Value, nb = b == null || b == DBNull.Value;
            if (na || nb) return na == nb ? 0 : (na ? -1 : 1);
            if (a is string || b is string)
                return string.Compare(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture), StringComparison.InvariantCulture);
            if (a.GetType() == b.GetType() && a is IComparable) return ((IComparable)a).CompareTo(b);
            if (a is IConvertible && b is IConvertible)
            {
                try { return Convert.ToDecimal(a, CultureInfo.InvariantCulture).CompareTo(Convert.ToDecimal(b, CultureInfo.InvariantCulture)); }
                catch (InvalidCastException) { }
            }
            return string.Compare(a.ToString(), b.ToString(), StringComparison.InvariantCulture);
        }

        /// <summary>
        /// Prints a copy of the component into the target (the current page when null): BeforePrint
        /// (Enabled = False drops the copy), then its value, its contents, then AfterPrint.
        /// </summary>
        private void Print(StiComponent component, StiContainer target)
        {
            var band = component as StiBand;
            // Band heights are never measured here, so a page never fills up. Stimulsoft starts a
            // new page when the next band no longer fits, but this stub keeps printing on the same
            // page until it meets a break flag.
            if (target == null && !inPageFrame && (breakPending || (band != null && band.NewPageBefore && pageHasBody)))
            {
                breakPending = false;
                NewPage();
            }

            var copy = component.MakeCopy();
            copy.RenderedPage = currentPage;
            component.InvokeBeforePrint(copy);
            if (!copy.Enabled) return;
            (target ?? currentPage).Components.Add(copy);
            copy.Parent = target ?? currentPage;
            var group = component as StiGroupHeaderBand;
            if (group != null && group.ResetPageNumber && target == null && !inPageFrame && !pageHasBody)
            {
                currentPage.ResetsPageNumber = true;
                numberedFrom = report.RenderedPages.Count - 1;
                report.PageNumber = 1;
            }
            if (target == null && !inPageFrame) pageHasBody = true;

            var text = copy as StiSimpleText;
            if (text != null)
            {
                var designed = (StiSimpleText)component;
                var e = designed.InvokeGetValue(copy);
                if (e != null) text.TextValue = e.Value;
                if (e != null && e.StoreToPrinted) designed.Placeholders.Add(text);
            }
            var image = component as StiImage;
            if (image != null) image.InvokeGetImageData(copy);
            var barCode = copy as Stimulsoft.Report.BarCodes.StiBarCode;
            if (barCode != null) barCode.CodeValue = ((Stimulsoft.Report.BarCodes.StiBarCode)component).InvokeGetBarCode(copy);
            var chart = copy as Stimulsoft.Report.Chart.StiChart;
            if (chart != null) chart.ValuesText = ChartValues(chart);

            var container = component as StiContainer;
            if (container != null) RenderBands(container.Components, (StiContainer)copy);

            component.InvokeAfterPrint(copy);
            if (band != null && band.NewPageAfter && target == null) breakPending = true;
        }

        /// <summary>Each series' "argument: value" pairs over the rows of its source.</summary>
        private string ChartValues(Stimulsoft.Report.Chart.StiChart chart)
        {
            var parts = new List<string>();
            foreach (Stimulsoft.Report.Chart.StiSeries series in chart.Series)
            {
                var argument = SplitColumn(series.ArgumentDataColumn);
                var value = SplitColumn(series.ValueDataColumn);
                var source = value == null ? null : report.Dictionary.DataSources[value[0]];
                if (source == null) continue;
                var current = source.CurrentRow;
                foreach (var row in source.AllRows)
                {
                    var a = argument == null ? "" : StiReport.ToString(chart, StiDataSource.ValueOf(row, argument[1]), true);
                    parts.Add(a + ": " + StiReport.ToString(chart, StiDataSource.ValueOf(row, value[1]), true));
                }
                source.SetCurrent(current);
            }
            return string.Join("; ", parts.ToArray());
        }

        private static string[] SplitColumn(string dataColumn)
        {
            if (string.IsNullOrEmpty(dataColumn)) return null;
            int dot = dataColumn.IndexOf('.');
            return dot < 0 ? null : new[] { dataColumn.Substring(0, dot), dataColumn.Substring(dot + 1) };
        }
    }
}
