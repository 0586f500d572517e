/*
 * Computes running column sums for two report bands, GroupHeader1 and Data1, and writes them into
 * text components after each band finishes. For each band, BeginRender resets every paired
 * aggregate with Init and blanks its text. Rendering then feeds one value of the current wtbl row
 * into each aggregate through CalcItem, and EndRender hands each text component a delegate that
 * formats the finished total. The *_GetValue_End methods read the aggregate, convert it to
 * decimal, pass it through CheckExcelValue and apply the component's TextFormat. The order Init,
 * then CalcItem, then SetText matters: without Init a total would keep values from the previous
 * pass of the band.
 */
namespace Reports
{
    using System;
    using System.Windows.Forms;
    using Stimulsoft.Base;
    using Stimulsoft.Base.Drawing;
    using Stimulsoft.Base.Context;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Dialogs;
    using Stimulsoft.Report.Components;

    public partial class Report : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Builds the final text of Text39 from its aggregate. StiReport.ChangeType converts
        /// Text39_Sum.GetValue() to decimal, and the (decimal) cast then unboxes the result, so the
        /// conversion has to yield a boxed decimal for the cast to succeed. Every *_GetValue_End
        /// method here has this shape, each with its own component and aggregate.
        /// </summary>
        public string Text39_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            // The sender component is passed to CheckExcelValue together with the total. Whatever
            // CheckExcelValue returns is what Text39.TextFormat turns into the shown string, so
            // that component's format settings decide how the number appears.
            return Text39.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text39_Sum.GetValue(),typeof(decimal), true)));
        }
        
        /// <summary>
        /// Supplies Text58's value while Data1 renders. Instead of a number, it sets an expression
        /// string, and StoreToPrinted asks the engine to keep that value on the printed component.
        /// Data1__EndRender later gives Text58 a delegate that formats the real total from
        /// Text58_Sum.
        /// </summary>
        public void Text58__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            // The three-column sum in this expression matches the argument of the
            // Text58_Sum.CalcItem call in Data1__Rendering. For a row with PAINEP_MD 2,
            // PRANZ_PAINEP 1 and PAINEP_CIN 3, that call adds 6 to the total.
            e.Value = "#%#{Sum(wtbl.PAINEP_MD+wtbl.PRANZ_PAINEP+wtbl.PAINEP_CIN)}";
            e.StoreToPrinted = true;
        }
        
        public string Text58_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text58.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text58_Sum.GetValue(),typeof(decimal), true)));
        }
        
        /// <summary>
        /// The single-column __GetValue handlers each name the same wtbl column that
        /// Data1__Rendering feeds into the matching aggregate, for example SUP_MICDEJUN for Text43
        /// and Text43_Sum. If a column is changed in one place, it should be changed in the other.
        /// </summary>
        public void Text43__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.SUP_MICDEJUN)}";
            e.StoreToPrinted = true;
        }
        
        public string Text43_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text43.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text43_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text62__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.MD_DIAZ)}";
            e.StoreToPrinted = true;
        }
        
        public string Text62_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text62.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text62_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text66__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.MD_ALN)}";
            e.StoreToPrinted = true;
        }
        
        public string Text66_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text66.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text66_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text73__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.PZ_DIAZ)}";
            e.StoreToPrinted = true;
        }
        
        public string Text73_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text73.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text73_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text77__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.PZ_ALN)}";
            e.StoreToPrinted = true;
        }
        
        public string Text77_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text77.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text77_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text85__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.CI_DIAZ)}";
            e.StoreToPrinted = true;
        }
        
        public string Text85_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text85.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text85_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text87__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.CI_ALN)}";
            e.StoreToPrinted = true;
        }
        
        public string Text87_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text87.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text87_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text89__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.APART_MICDEJ)}";
            e.StoreToPrinted = true;
        }
        
        public string Text89_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text89.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text89_Sum.GetValue(),typeof(decimal), true)));
        }
        
        /// <summary>
        /// Text17 totals PRANZ within Data1. At the group level, GroupHeader1__Rendering feeds
        /// PRANZ to Text16_Sum instead.
        /// </summary>
        public void Text17__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.PRANZ)}";
            e.StoreToPrinted = true;
        }
        
        public string Text17_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text17.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text17_Sum.GetValue(),typeof(decimal), true)));
        }
        
        public void Text31__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
        {
            e.Value = "#%#{Sum(wtbl.APART_CINA)}";
            e.StoreToPrinted = true;
        }
        
        public string Text31_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
        {
            return Text31.TextFormat.Format(CheckExcelValue(sender, (decimal)StiReport.ChangeType(Text31_Sum.GetValue(),typeof(decimal), true)));
        }
        
        /// <summary>
        /// Runs when GroupHeader1 begins rendering. Init resets each of the sixteen group
        /// aggregates, so the totals count only rows seen in this pass. Setting TextValue to an
        /// empty string drops text left over from the previous group before EndRender installs a
        /// new delegate.
        /// </summary>
        public void GroupHeader1__BeginRender(object sender, System.EventArgs e)
        {
            Text13_Sum.Init();
            Text13.TextValue = "";
            Text16_Sum.Init();
            Text16.TextValue = "";
            Text27_Sum.Init();
            Text27.TextValue = "";
            Text29_Sum.Init();
            Text29.TextValue = "";
            Text37_Sum.Init();
            Text37.TextValue = "";
            Text57_Sum.Init();
            Text57.TextValue = "";
            Text33_Sum.Init();
            Text33.TextValue = "";
            Text61_Sum.Init();
            Text61.TextValue = "";
            Text67_Sum.Init();
            Text67.TextValue = "";
            Text72_Sum.Init();
            Text72.TextValue = "";
            Text76_Sum.Init();
            Text76.TextValue = "";
            Text84_Sum.Init();
            Text84.TextValue = "";
            Text86_Sum.Init();
            Text86.TextValue = "";
            Text88_Sum.Init();
            Text88.TextValue = "";
            Text9_Sum.Init();
            Text9.TextValue = "";
            Text30_Sum.Init();
            Text30.TextValue = "";
        }
        
        /// <summary>
        /// Registers the formatting delegates only after the band has rendered. Each text is
        /// therefore built from the finished aggregate rather than from whatever the aggregate held
        /// when the band began. SetText stores the delegate, and the corresponding *_GetValue_End
        /// method produces the string from it.
        /// </summary>
        public void GroupHeader1__EndRender(object sender, System.EventArgs e)
        {
            Text13.SetText(new Stimulsoft.Report.Components.StiGetValue(Text13_GetValue_End));
            Text16.SetText(new Stimulsoft.Report.Components.StiGetValue(Text16_GetValue_End));
            Text27.SetText(new Stimulsoft.Report.Components.StiGetValue(Text27_GetValue_End));
            Text29.SetText(new Stimulsoft.Report.Components.StiGetValue(Text29_GetValue_End));
            Text37.SetText(new Stimulsoft.Report.Components.StiGetValue(Text37_GetValue_End));
            Text57.SetText(new Stimulsoft.Report.Components.StiGetValue(Text57_GetValue_End));
            Text33.SetText(new Stimulsoft.Report.Components.StiGetValue(Text33_GetValue_End));
            Text61.SetText(new Stimulsoft.Report.Components.StiGetValue(Text61_GetValue_End));
            Text67.SetText(new Stimulsoft.Report.Components.StiGetValue(Text67_GetValue_End));
            Text72.SetText(new Stimulsoft.Report.Components.StiGetValue(Text72_GetValue_End));
            Text76.SetText(new Stimulsoft.Report.Components.StiGetValue(Text76_GetValue_End));
            Text84.SetText(new Stimulsoft.Report.Components.StiGetValue(Text84_GetValue_End));
            Text86.SetText(new Stimulsoft.Report.Components.StiGetValue(Text86_GetValue_End));
            Text88.SetText(new Stimulsoft.Report.Components.StiGetValue(Text88_GetValue_End));
            Text9.SetText(new Stimulsoft.Report.Components.StiGetValue(Text9_GetValue_End));
            Text30.SetText(new Stimulsoft.Report.Components.StiGetValue(Text30_GetValue_End));
        }
        
        /// <summary>
        /// Does for Data1 what GroupHeader1__BeginRender does for the group band. It resets the
        /// sixteen Data1 aggregates and clears their texts, so each Data1 pass starts its totals
        /// from an empty state.
        /// </summary>
        public void Data1__BeginRender(object sender, System.EventArgs e)
        {
            Text24_Sum.Init();
            Text24.TextValue = "";
            Text49_Sum.Init();
            Text49.TextValue = "";
            Text55_Sum.Init();
            Text55.TextValue = "";
            Text56_Sum.Init();
            Text56.TextValue = "";
            Text39_Sum.Init();
            Text39.TextValue = "";
            Text58_Sum.Init();
            Text58.TextValue = "";
            Text43_Sum.Init();
            Text43.TextValue = "";
            Text62_Sum.Init();
            Text62.TextValue = "";
            Text66_Sum.Init();
            Text66.TextValue = "";
            Text73_Sum.Init();
            Text73.TextValue = "";
            Text77_Sum.Init();
            Text77.TextValue = "";
            Text85_Sum.Init();
            Text85.TextValue = "";
            Text87_Sum.Init();
            Text87.TextValue = "";
            Text89_Sum.Init();
            Text89.TextValue = "";
            Text17_Sum.Init();
            Text17.TextValue = "";
            Text31_Sum.Init();
            Text31.TextValue = "";
        }
        
        /// <summary>
        /// Runs once Data1 has finished rendering and attaches each component's *_GetValue_End
        /// delegate. For Text58, this delegate formats the accumulated Text58_Sum, which replaces
        /// the expression string that Text58__GetValue placed on the component.
        /// </summary>
        public void Data1__EndRender(object sender, System.EventArgs e)
        {
            Text24.SetText(new Stimulsoft.Report.Components.StiGetValue(Text24_GetValue_End));
            Text49.SetText(new Stimulsoft.Report.Components.StiGetValue(Text49_GetValue_End));
            Text55.SetText(new Stimulsoft.Report.Components.StiGetValue(Text55_GetValue_End));
            Text56.SetText(new Stimulsoft.Report.Components.StiGetValue(Text56_GetValue_End));
            Text39.SetText(new Stimulsoft.Report.Components.StiGetValue(Text39_GetValue_End));
            Text58.SetText(new Stimulsoft.Report.Components.StiGetValue(Text58_GetValue_End));
            Text43.SetText(new Stimulsoft.Report.Components.StiGetValue(Text43_GetValue_End));
            Text62.SetText(new Stimulsoft.Report.Components.StiGetValue(Text62_GetValue_End));
            Text66.SetText(new Stimulsoft.Report.Components.StiGetValue(Text66_GetValue_End));
            Text73.SetText(new Stimulsoft.Report.Components.StiGetValue(Text73_GetValue_End));
            Text77.SetText(new Stimulsoft.Report.Components.StiGetValue(Text77_GetValue_End));
            Text85.SetText(new Stimulsoft.Report.Components.StiGetValue(Text85_GetValue_End));
            Text87.SetText(new Stimulsoft.Report.Components.StiGetValue(Text87_GetValue_End));
            Text89.SetText(new Stimulsoft.Report.Components.StiGetValue(Text89_GetValue_End));
            Text17.SetText(new Stimulsoft.Report.Components.StiGetValue(Text17_GetValue_End));
            Text31.SetText(new Stimulsoft.Report.Components.StiGetValue(Text31_GetValue_End));
        }
        
        /// <summary>
        /// Runs on each GroupHeader1 Rendering call and adds the current wtbl row's values to the
        /// group aggregates. These totals keep growing until the next GroupHeader1__BeginRender
        /// calls Init again.
        /// </summary>
        public void GroupHeader1__Rendering(object sender, System.EventArgs e)
        {
            Text13_Sum.CalcItem(wtbl.MIC_DEJUN);
            Text16_Sum.CalcItem(wtbl.PRANZ);
            Text27_Sum.CalcItem(wtbl.CINA);
            Text29_Sum.CalcItem(wtbl.CINA_SUPA);
            Text37_Sum.CalcItem(wtbl.PRANZ_POZ1);
            // The three columns are added before CalcItem is called, so the aggregate receives one
            // combined value per row rather than three separate items. For example, values 2, 1
            // and 3 arrive as a single 6.
            Text57_Sum.CalcItem(wtbl.PAINEP_MD + wtbl.PRANZ_PAINEP + wtbl.PAINEP_CIN);
            Text33_Sum.CalcItem(wtbl.SUP_MICDEJUN);
            Text61_Sum.CalcItem(wtbl.MD_DIAZ);
            Text67_Sum.CalcItem(wtbl.MD_ALN);
            Text72_Sum.CalcItem(wtbl.PZ_DIAZ);
            Text76_Sum.CalcItem(wtbl.PZ_ALN);
            Text84_Sum.CalcItem(wtbl.CI_DIAZ);
            Text86_Sum.CalcItem(wtbl.CI_ALN);
            Text88_Sum.CalcItem(wtbl.APART_MICDEJ);
            Text9_Sum.CalcItem(wtbl.APART_PRANZ);
            Text30_Sum.CalcItem(wtbl.APART_CINA);
        }
        
        /// <summary>
        /// Runs on each Data1 Rendering call and adds the current row's values to the Data1
        /// aggregates. These are the aggregates read by the *_GetValue_End methods at the top of
        /// the class. Changing the column passed here therefore changes the total shown by the
        /// matching component, for example PRANZ_POZ1 for Text39.
        /// </summary>
        public void Data1__Rendering(object sender, System.EventArgs e)
        {
            Text24_Sum.CalcItem(wtbl.MIC_DEJUN);
            // Text49_Sum takes APART_PRANZ, while PRANZ goes to Text17_Sum further down in this
            // same method.
            Text49_Sum.CalcItem(wtbl.APART_PRANZ);
            Text55_Sum.CalcItem(wtbl.CINA);
            Text56_Sum.CalcItem(wtbl.CINA_SUPA);
            Text39_Sum.CalcItem(wtbl.PRANZ_POZ1);
            Text58_Sum.CalcItem(wtbl.PAINEP_MD + wtbl.PRANZ_PAINEP + wtbl.PAINEP_CIN);
            Text43_Sum.CalcItem(wtbl.SUP_MICDEJUN);
            Text62_Sum.CalcItem(wtbl.MD_DIAZ);
            Text66_Sum.CalcItem(wtbl.MD_ALN);
            Text73_Sum.CalcItem(wtbl.PZ_DIAZ);
            Text77_Sum.CalcItem(wtbl.PZ_ALN);
            Text85_Sum.CalcItem(wtbl.CI_DIAZ);
            Text87_Sum.CalcItem(wtbl.CI_ALN);
            Text89_Sum.CalcItem(wtbl.APART_MICDEJ);
            Text17_Sum.CalcItem(wtbl.PRANZ);
            Text31_Sum.CalcItem(wtbl.APART_CINA);
        }
        
        /// <summary>
        /// Runs when the ReportWordsToEnd band finishes rendering and gives Text50 its deferred
        /// text delegate in the same way as the band handlers above. No aggregate is reset or fed
        /// for Text50 in this class, so its text comes entirely from Text50_GetValue_End.
        /// </summary>
        public void ReportWordsToEnd__EndRender(object sender, System.EventArgs e)
        {
            Text50.SetText(new Stimulsoft.Report.Components.StiGetValue(Text50_GetValue_End));
        }
    }
}
