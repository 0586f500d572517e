// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System.Collections.Generic;
using System.IO;
using System.Linq;
using Stimulsoft.Report.Components;

namespace Stimulsoft.Report.Export
{
    /// <summary>
    /// Writes the rendered pages as text: a "-- page N --" line per page, then one line per printed
    /// band, its name first, then its texts left to right, separated by " | ". Texts placed on the
    /// page itself make one line named after the page. Bands printed inside a band's panel follow
    /// its line.
    /// </summary>
    public partial class StiTxtExportService
    {
        public void ExportTxt(StiReport report, TextWriter writer)
        {
            int number = 0;
            foreach (StiPage page in report.RenderedPages)
            {
                writer.WriteLine("-- page " + (++number) + " --");
                WriteBands(page, page.Name, writer);
            }
        }

        private static void WriteBands(StiContainer page, string looseName, TextWriter writer)
        {
            var loose = new List<StiComponent>();
            foreach (StiComponent c in page.Components)
            {
                var band = c as StiBand;
                if (band == null) { loose.Add(c); continue; }
                WriteLoose(loose, looseName, writer);
                WriteBand(band, writer);
            }
            WriteLoose(loose, looseName, writer);
        }

        private static void WriteBand(StiBand band, TextWriter writer)
        {
            var texts = new List<StiComponent>();
            var nested = new List<StiBand>();
            CollectTexts(band, texts, nested);
            WriteLine(band.Name, texts, writer);
            foreach (var inner in nested) WriteBand(inner, writer);
        }

        private static void WriteLoose(List<StiComponent> loose, string name, TextWriter writer)
        {
            if (loose.Count == 0) return;
            var texts = new List<StiComponent>();
            var nested = new List<StiBand>();
            foreach (var c in loose)
            {
                texts.Add(c);
                var inner = c as StiContainer;
                if (inner != null) CollectTexts(inner, texts, nested);
            }
            if (texts.Any(t => Clean(t.PrintedText) != "")) WriteLine(name, texts, writer);
            foreach (var inner in nested) WriteBand(inner, writer);
            loose.Clear();
        }

        /// <summary>The components of a container and of the plain containers in it; bands inside are kept apart.</summary>
        private static void CollectTexts(StiContainer container, List<StiComponent> texts, List<StiBand> nested)
        {
            foreach (StiComponent c in container.Components)
            {
                if (c is StiBand) { nested.Add((StiBand)c); continue; }
                texts.Add(c);
                var inner = c as StiContainer;
                if (inner != null) CollectTexts(inner, texts, nested);
            }
        }

        private static void WriteLine(string name, List<StiComponent> components, TextWriter writer)
        {
            var texts = components.OrderBy(c => c.Left).Select(c => Clean(c.PrintedText)).Where(t => t != "");
            writer.WriteLine(string.Join(" | ", new[] { name }.Concat(texts).ToArray()));
        }

        private static string Clean(string text)
        {
            return (text ?? "").Replace("\r\n", " ").Replace('\n', ' ').Replace('\r', ' ').Trim();
        }
    }
}
