/*
 * Builds the parent-child layout tree of the report's single page and declares its two data
 * sources. Each component is first pointed at Page1 and at the band or page that holds it. Then
 * each container's Components list is cleared and refilled with its children, so the Parent
 * references and the container lists describe the same tree. Containers are filled inner-first:
 * the title band, footer, Data1 and summary, then Page1 with those bands and the page-level lines,
 * and last the report's Pages collection. After the layout, the columns of wBC and wDE are
 * declared, both are added to DataSources, and a handler is attached to EndRender.
 */
#region Using directives
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Chart;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Components.Table;
using Stimulsoft.Report.CrossTab;
using Stimulsoft.Report.Dialogs;
using Stimulsoft.Report.Export;
using Microsoft.VisualBasic;
using Stimulsoft.Base;
using System;
using System.Drawing.Printing;
#endregion

namespace Reports
{
	public partial class Anexa : Stimulsoft.Report.StiReport
	{
		/// <summary>
		/// Works only on fields of this partial class, and every component named here must already
		/// be constructed: each statement dereferences its field directly, so a field still null
		/// would throw NullReferenceException at that line and stop the rest of the wiring.
		/// </summary>
		public void InitializeComponent3()
		{
			//
			// HorizontalLine3
			//
			this.HorizontalLine3.Page = this.Page1;
			// Every component in this method gets Page1 as its Page, while Parent names its direct
			// container; this line belongs to ReportTitle1, so it is laid out and rendered as part
			// of that band rather than loose on the page.
			this.HorizontalLine3.Parent = this.ReportTitle1;
			//
			// HorizontalLine8
			//
			this.HorizontalLine8.Page = this.Page1;
			// Same pairing as HorizontalLine3: Page1 as owning page, ReportTitle1 as container,
			// matching the band's Components list filled below.
			this.HorizontalLine8.Parent = this.ReportTitle1;
			//
			// StartPointPrimitive4
			//
			this.StartPointPrimitive4.Page = this.Page1;
			// In Stimulsoft, start and end point components anchor the ends of cross-band
			// primitives such as vertical lines. Putting them in a band makes that end follow the
			// band's rendered position.
			this.StartPointPrimitive4.Parent = this.ReportTitle1;
			//
			// EndPointPrimitive4
			//
			this.EndPointPrimitive4.Page = this.Page1;
			this.EndPointPrimitive4.Parent = this.ReportTitle1;
			//
			// StartPointPrimitive8
			//
			this.StartPointPrimitive8.Page = this.Page1;
			// The 8-numbered point pair also sits in ReportTitle1, so both ends of whatever it
			// anchors are tied to the title band.
			this.StartPointPrimitive8.Parent = this.ReportTitle1;
			//
			// EndPointPrimitive8
			//
			this.EndPointPrimitive8.Page = this.Page1;
			this.EndPointPrimitive8.Parent = this.ReportTitle1;
			//
			// ReportTitle1
			//
			this.ReportTitle1.Components.Clear();
			// Clear followed by AddRange replaces the list outright, so running this block again
			// leaves the same children instead of duplicates. The array holds 44 text components
			// followed by 18 point and line components, 62 entries in all. The array order is the
			// order the collection keeps, and the six components wired just above appear as its
			// last six entries.
			this.ReportTitle1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
																									   this.Text46,
																									   this.Text10,
																									   this.Text19,
																									   this.Text14,
																									   this.Text5,
																									   this.Text7,
																									   this.Text8,
																									   this.Text9,
																									   this.Text21,
																									   this.Text22,
																									   this.Text69,
																									   this.Text70,
																									   this.Text89,
																									   this.Text4,
																									   this.Text77,
																									   this.Text78,
																									   this.Text79,
																									   this.Text11,
																									   this.Text20,
																									   this.Text26,
																									   this.Text15,
																									   this.Text2,
																									   this.Text6,
																									   this.Text17,
																									   this.Text25,
																									   this.Text27,
																									   this.Text29,
																									   this.Text30,
																									   this.Text23,
																									   this.Text90,
																									   this.Text31,
																									   this.Text32,
																									   this.Text33,
																									   this.Text34,
																									   this.Text28,
																									   this.Text35,
																									   this.Text36,
																									   this.Text37,
																									   this.Text39,
																									   this.Text41,
																									   this.Text42,
																									   this.Text43,
																									   this.Text44,
																									   this.Text45,
																									   this.StartPointPrimitive27,
																									   this.EndPointPrimitive17,
																									   this.StartPointPrimitive45,
																									   this.StartPointPrimitive47,
																									   this.EndPointPrimitive23,
																									   this.StartPointPrimitive49,
																									   this.EndPointPrimitive21,
																									   this.StartPointPrimitive2,
																									   this.StartPointPrimitive18,
																									   this.EndPointPrimitive25,
																									   this.EndPointPrimitive2,
																									   this.EndPointPrimitive16,
																									   this.HorizontalLine3,
																									   this.HorizontalLine8,
																									   this.StartPointPrimitive4,
																									   this.EndPointPrimitive4,
																									   this.StartPointPrimitive8,
																									   this.EndPointPrimitive8});
			//
			// PageFooter1
			//
			this.PageFooter1.Page = this.Page1;
			// PageFooter1 hangs directly off Page1, like the other bands and the page-level lines,
			// rather than off another band.
			this.PageFooter1.Parent = this.Page1;
			//
			// Text50
			//
			this.Text50.Page = this.Page1;
			// Text50 and Text51 both name PageFooter1 as Parent, matching the footer's two-entry
			// Components list set a few lines below.
			this.Text50.Parent = this.PageFooter1;
			//
			// Text51
			//
			this.Text51.Page = this.Page1;
			this.Text51.Parent = this.PageFooter1;
			//
			// PageFooter1
			//
			this.PageFooter1.Components.Clear();
			// Cleared first for the same reason as the title band: the footer ends up with exactly
			// these two text components.
			this.PageFooter1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
																									  this.Text50,
																									  this.Text51});
			//
			// Text55
			//
			this.Text55.Page = this.Page1;
			// Text55 is placed on Page1 itself rather than inside any band, and it appears in
			// Page1's Components list alongside the bands.
			this.Text55.Parent = this.Page1;
			//
			// Data1
			//
			this.Data1.Page = this.Page1;
			// Data1 is a direct child of Page1; the components that follow all name it as Parent,
			// and its list below receives 7 text components and 26 primitives.
			this.Data1.Parent = this.Page1;
			//
			// Text18
			//
			this.Text18.Page = this.Page1;
			// The seven text components from here through Text24 are the only text children of
			// Data1, and they are the first seven entries of its Components list.
			this.Text18.Parent = this.Data1;
			//
			// Text12
			//
			this.Text12.Page = this.Page1;
			this.Text12.Parent = this.Data1;
			//
			// Text61
			//
			this.Text61.Page = this.Page1;
			this.Text61.Parent = this.Data1;
			//
			// Text38
			//
			this.Text38.Page = this.Page1;
			this.Text38.Parent = this.Data1;
			//
			// Text40
			//
			this.Text40.Page = this.Page1;
			this.Text40.Parent = this.Data1;
			//
			// Text3
			//
			this.Text3.Page = this.Page1;
			this.Text3.Parent = this.Data1;
			//
			// Text24
			//
			this.Text24.Page = this.Page1;
			this.Text24.Parent = this.Data1;
			//
			// EndPointPrimitive27
			//
			this.EndPointPrimitive27.Page = this.Page1;
			// From here on, the Data1 children are point components: 17 end points, 8 start points
			// and one horizontal line, each given Page1 and Data1 in the same two steps as the
			// texts.
			this.EndPointPrimitive27.Parent = this.Data1;
			//
			// EndPointPrimitive36
			//
			this.EndPointPrimitive36.Page = this.Page1;
			this.EndPointPrimitive36.Parent = this.Data1;
			//
			// EndPointPrimitive37
			//
			this.EndPointPrimitive37.Page = this.Page1;
			this.EndPointPrimitive37.Parent = this.Data1;
			//
			// EndPointPrimitive45
			//
			this.EndPointPrimitive45.Page = this.Page1;
			this.EndPointPrimitive45.Parent = this.Data1;
			//
			// EndPointPrimitive46
			//
			this.EndPointPrimitive46.Page = this.Page1;
			this.EndPointPrimitive46.Parent = this.Data1;
			//
			// EndPointPrimitive47
			//
			this.EndPointPrimitive47.Page = this.Page1;
			this.EndPointPrimitive47.Parent = this.Data1;
			//
			// EndPointPrimitive48
			//
			this.EndPointPrimitive48.Page = this.Page1;
			this.EndPointPrimitive48.Parent = this.Data1;
			//
			// EndPointPrimitive49
			//
			this.EndPointPrimitive49.Page = this.Page1;
			this.EndPointPrimitive49.Parent = this.Data1;
			//
			// EndPointPrimitive50
			//
			this.EndPointPrimitive50.Page = this.Page1;
			this.EndPointPrimitive50.Parent = this.Data1;
			//
			// EndPointPrimitive3
			//
			this.EndPointPrimitive3.Page = this.Page1;
			this.EndPointPrimitive3.Parent = this.Data1;
			//
			// EndPointPrimitive9
			//
			this.EndPointPrimitive9.Page = this.Page1;
			this.EndPointPrimitive9.Parent = this.Data1;
			//
			// EndPointPrimitive10
			//
			this.EndPointPrimitive10.Page = this.Page1;
			this.EndPointPrimitive10.Parent = this.Data1;
			//
			// EndPointPrimitive19
			//
			this.EndPointPrimitive19.Page = this.Page1;
			this.EndPointPrimitive19.Parent = this.Data1;
			//
			// EndPointPrimitive6
			//
			this.EndPointPrimitive6.Page = this.Page1;
			this.EndPointPrimitive6.Parent = this.Data1;
			//
			// EndPointPrimitive5
			//
			this.EndPointPrimitive5.Page = this.Page1;
			this.EndPointPrimitive5.Parent = this.Data1;
			//
			// StartPointPrimitive3
			//
			this.StartPointPrimitive3.Page = this.Page1;
			// Start points are mixed in among the end points; what matters for the tree is that
			// each one names Data1 as Parent and also appears in Data1's list below.
			this.StartPointPrimitive3.Parent = this.Data1;
			//
			// StartPointPrimitive9
			//
			this.StartPointPrimitive9.Page = this.Page1;
			this.StartPointPrimitive9.Parent = this.Data1;
			//
			// EndPointPrimitive1
			//
			this.EndPointPrimitive1.Page = this.Page1;
			this.EndPointPrimitive1.Parent = this.Data1;
			//
			// EndPointPrimitive7
			//
			this.EndPointPrimitive7.Page = this.Page1;
			this.EndPointPrimitive7.Parent = this.Data1;
			//
			// StartPointPrimitive5
			//
			this.StartPointPrimitive5.Page = this.Page1;
			this.StartPointPrimitive5.Parent = this.Data1;
			//
			// StartPointPrimitive10
			//
			this.StartPointPrimitive10.Page = this.Page1;
			this.StartPointPrimitive10.Parent = this.Data1;
			//
			// StartPointPrimitive28
			//
			this.StartPointPrimitive28.Page = this.Page1;
			this.StartPointPrimitive28.Parent = this.Data1;
			//
			// StartPointPrimitive6
			//
			this.StartPointPrimitive6.Page = this.Page1;
			this.StartPointPrimitive6.Parent = this.Data1;
			//
			// HorizontalLinePrimitive1
			//
			this.HorizontalLinePrimitive1.Page = this.Page1;
			// HorizontalLinePrimitive1 is the only line component placed inside Data1; the
			// remaining Data1 children are text or point components.
			this.HorizontalLinePrimitive1.Parent = this.Data1;
			//
			// StartPointPrimitive1
			//
			this.StartPointPrimitive1.Page = this.Page1;
			this.StartPointPrimitive1.Parent = this.Data1;
			//
			// StartPointPrimitive7
			//
			this.StartPointPrimitive7.Page = this.Page1;
			this.StartPointPrimitive7.Parent = this.Data1;
			//
			// Data1
			//
			this.Data1.Components.Clear();
			// Replaces Data1's children with 33 entries: the seven texts, then the point and line
			// components in the same order they were wired above. Every entry here names Data1 as
			// its Parent, so the two views of the tree agree.
			this.Data1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
																								this.Text18,
																								this.Text12,
																								this.Text61,
																								this.Text38,
																								this.Text40,
																								this.Text3,
																								this.Text24,
																								this.EndPointPrimitive27,
																								this.EndPointPrimitive36,
																								this.EndPointPrimitive37,
																								this.EndPointPrimitive45,
																								this.EndPointPrimitive46,
																								this.EndPointPrimitive47,
																								this.EndPointPrimitive48,
																								this.EndPointPrimitive49,
																								this.EndPointPrimitive50,
																								this.EndPointPrimitive3,
																								this.EndPointPrimitive9,
																								this.EndPointPrimitive10,
																								this.EndPointPrimitive19,
																								this.EndPointPrimitive6,
																								this.EndPointPrimitive5,
																								this.StartPointPrimitive3,
																								this.StartPointPrimitive9,
																								this.EndPointPrimitive1,
																								this.EndPointPrimitive7,
																								this.StartPointPrimitive5,
																								this.StartPointPrimitive10,
																								this.StartPointPrimitive28,
																								this.StartPointPrimitive6,
																								this.HorizontalLinePrimitive1,
																								this.StartPointPrimitive1,
																								this.StartPointPrimitive7});
			//
			// ReportSummary1
			//
			this.ReportSummary1.Page = this.Page1;
			// ReportSummary1 is the last band attached to Page1 before the page-level lines; its
			// children follow the same Page1-plus-container pattern.
			this.ReportSummary1.Parent = this.Page1;
			//
			// Text49
			//
			this.Text49.Page = this.Page1;
			// The eleven text components from Text49 through Text57 all belong to ReportSummary1.
			this.Text49.Parent = this.ReportSummary1;
			//
			// Text1
			//
			this.Text1.Page = this.Page1;
			this.Text1.Parent = this.ReportSummary1;
			//
			// Text16
			//
			this.Text16.Page = this.Page1;
			this.Text16.Parent = this.ReportSummary1;
			//
			// Text13
			//
			this.Text13.Page = this.Page1;
			this.Text13.Parent = this.ReportSummary1;
			//
			// Text47
			//
			this.Text47.Page = this.Page1;
			this.Text47.Parent = this.ReportSummary1;
			//
			// Text48
			//
			this.Text48.Page = this.Page1;
			this.Text48.Parent = this.ReportSummary1;
			//
			// Text52
			//
			this.Text52.Page = this.Page1;
			this.Text52.Parent = this.ReportSummary1;
			//
			// Text53
			//
			this.Text53.Page = this.Page1;
			this.Text53.Parent = this.ReportSummary1;
			//
			// Text56
			//
			this.Text56.Page = this.Page1;
			this.Text56.Parent = this.ReportSummary1;
			//
			// Text54
			//
			this.Text54.Page = this.Page1;
			this.Text54.Parent = this.ReportSummary1;
			//
			// Text57
			//
			this.Text57.Page = this.Page1;
			this.Text57.Parent = this.ReportSummary1;
			//
			// HorizontalLinePrimitive2
			//
			this.HorizontalLinePrimitive2.Page = this.Page1;
			// HorizontalLinePrimitive2 is the only line inside ReportSummary1, parallel to
			// HorizontalLinePrimitive1 in Data1.
			this.HorizontalLinePrimitive2.Parent = this.ReportSummary1;
			//
			// ReportSummary1
			//
			this.ReportSummary1.Components.Clear();
			// Replaces the summary band's children with 12 entries: eleven texts and one
			// horizontal line, in the order wired above.
			this.ReportSummary1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
																										this.Text49,
																										this.Text1,
																										this.Text16,
																										this.Text13,
																										this.Text47,
																										this.Text48,
																										this.Text52,
																										this.Text53,
																										this.Text56,
																										this.Text54,
																										this.Text57,
																										this.HorizontalLinePrimitive2});
			//
			// StartPointPrimitive36
			//
			this.StartPointPrimitive36.Page = this.Page1;
			// The ten start points from here through StartPointPrimitive26 sit on Page1 directly
			// rather than in a band, so they are positioned against the page, unlike the point
			// components placed in ReportTitle1 and Data1.
			this.StartPointPrimitive36.Parent = this.Page1;
			//
			// StartPointPrimitive16
			//
			this.StartPointPrimitive16.Page = this.Page1;
			this.StartPointPrimitive16.Parent = this.Page1;
			//
			// StartPointPrimitive17
			//
			this.StartPointPrimitive17.Page = this.Page1;
			this.StartPointPrimitive17.Parent = this.Page1;
			//
			// StartPointPrimitive20
			//
			this.StartPointPrimitive20.Page = this.Page1;
			this.StartPointPrimitive20.Parent = this.Page1;
			//
			// StartPointPrimitive21
			//
			this.StartPointPrimitive21.Page = this.Page1;
			this.StartPointPrimitive21.Parent = this.Page1;
			//
			// StartPointPrimitive22
			//
			this.StartPointPrimitive22.Page = this.Page1;
			this.StartPointPrimitive22.Parent = this.Page1;
			//
			// StartPointPrimitive23
			//
			this.StartPointPrimitive23.Page = this.Page1;
			this.StartPointPrimitive23.Parent = this.Page1;
			//
			// StartPointPrimitive24
			//
			this.StartPointPrimitive24.Page = this.Page1;
			this.StartPointPrimitive24.Parent = this.Page1;
			//
			// StartPointPrimitive25
			//
			this.StartPointPrimitive25.Page = this.Page1;
			this.StartPointPrimitive25.Parent = this.Page1;
			//
			// StartPointPrimitive26
			//
			this.StartPointPrimitive26.Page = this.Page1;
			this.StartPointPrimitive26.Parent = this.Page1;
			//
			// VerticalLine16
			//
			this.VerticalLine16.Page = this.Page1;
			// Every vertical line component is a child of Page1, never of a band: five
			// VerticalLine components and eleven VerticalLinePrimitive components. Keeping them at
			// page level lets their anchoring point components live in different bands.
			this.VerticalLine16.Parent = this.Page1;
			//
			// VerticalLine17
			//
			this.VerticalLine17.Page = this.Page1;
			this.VerticalLine17.Parent = this.Page1;
			//
			// VerticalLine21
			//
			this.VerticalLine21.Page = this.Page1;
			this.VerticalLine21.Parent = this.Page1;
			//
			// VerticalLine23
			//
			this.VerticalLine23.Page = this.Page1;
			this.VerticalLine23.Parent = this.Page1;
			//
			// VerticalLine25
			//
			this.VerticalLine25.Page = this.Page1;
			this.VerticalLine25.Parent = this.Page1;
			//
			// VerticalLinePrimitive1
			//
			this.VerticalLinePrimitive1.Page = this.Page1;
			this.VerticalLinePrimitive1.Parent = this.Page1;
			//
			// VerticalLinePrimitive6
			//
			this.VerticalLinePrimitive6.Page = this.Page1;
			this.VerticalLinePrimitive6.Parent = this.Page1;
			//
			// VerticalLinePrimitive9
			//
			this.VerticalLinePrimitive9.Page = this.Page1;
			this.VerticalLinePrimitive9.Parent = this.Page1;
			//
			// VerticalLinePrimitive10
			//
			this.VerticalLinePrimitive10.Page = this.Page1;
			this.VerticalLinePrimitive10.Parent = this.Page1;
			//
			// VerticalLinePrimitive17
			//
			this.VerticalLinePrimitive17.Page = this.Page1;
			this.VerticalLinePrimitive17.Parent = this.Page1;
			//
			// VerticalLinePrimitive2
			//
			this.VerticalLinePrimitive2.Page = this.Page1;
			this.VerticalLinePrimitive2.Parent = this.Page1;
			//
			// VerticalLinePrimitive3
			//
			this.VerticalLinePrimitive3.Page = this.Page1;
			this.VerticalLinePrimitive3.Parent = this.Page1;
			//
			// VerticalLinePrimitive4
			//
			this.VerticalLinePrimitive4.Page = this.Page1;
			this.VerticalLinePrimitive4.Parent = this.Page1;
			//
			// VerticalLinePrimitive5
			//
			this.VerticalLinePrimitive5.Page = this.Page1;
			this.VerticalLinePrimitive5.Parent = this.Page1;
			//
			// VerticalLinePrimitive7
			//
			this.VerticalLinePrimitive7.Page = this.Page1;
			this.VerticalLinePrimitive7.Parent = this.Page1;
			//
			// VerticalLinePrimitive8
			//
			this.VerticalLinePrimitive8.Page = this.Page1;
			this.VerticalLinePrimitive8.Parent = this.Page1;
			//
			// EndPointPrimitive28
			//
			this.EndPointPrimitive28.Page = this.Page1;
			// EndPointPrimitive28 is the only end point placed directly on Page1; the page's other
			// point components are all start points.
			this.EndPointPrimitive28.Parent = this.Page1;
			//
			// Page1
			//
			this.Page1.Components.Clear();
			// Sets Page1's top-level children to 32 entries: ReportTitle1, PageFooter1, Text55,
			// Data1 and ReportSummary1, then the ten page-level start points, sixteen vertical
			// lines and one end point. Components already listed inside a band are not repeated
			// here; only direct children of the page appear.
			this.Page1.Components.AddRange(new Stimulsoft.Report.Components.StiComponent[] {
																								this.ReportTitle1,
																								this.PageFooter1,
																								this.Text55,
																								this.Data1,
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
																								this.VerticalLine21,
																								this.VerticalLine23,
																								this.VerticalLine25,
																								this.VerticalLinePrimitive1,
																								this.VerticalLinePrimitive6,
																								this.VerticalLinePrimitive9,
																								this.VerticalLinePrimitive10,
																								this.VerticalLinePrimitive17,
																								this.VerticalLinePrimitive2,
																								this.VerticalLinePrimitive3,
																								this.VerticalLinePrimitive4,
																								this.VerticalLinePrimitive5,
																								this.VerticalLinePrimitive7,
																								this.VerticalLinePrimitive8,
																								this.EndPointPrimitive28});
			//
			// Pages
			//
			this.Pages.Clear();
			// Clearing Pages and adding only Page1 leaves the report with exactly one template
			// page, the one whose tree was built above. The column declarations that follow append
			// to wBC and wDE without clearing them first.
			this.Pages.AddRange(new Stimulsoft.Report.Components.StiPage[] {
																			   this.Page1});

			//
			// wBC
			//
			this.wBC.Columns.AddRange(new Stimulsoft.Report.Dictionary.StiDataColumn[] {
																							new Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", typeof(string)),
																							new Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", typeof(decimal)),
																							new Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", typeof(decimal)),
																							new Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", typeof(long)),
																							new Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", typeof(decimal)),
																							new Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", typeof(string)),
																							new Stimulsoft.Report.Dictionary.StiDataColumn("P_TVA_I", "P_TVA_I", "P_TVA_I", typeof(decimal))});
			//
			// wDE
			//
			this.wDE.Columns.AddRange(new Stimulsoft.Report.Dictionary.StiDataColumn[] {
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "NUMAR", typeof(long)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("BANCA", "BANCA", "BANCA", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("CONT", "CONT", "CONT", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("ADRESA", "ADRESA", "ADRESA", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("NR_FACT", "NR_FACT", "NR_FACT", typeof(long)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("DATA_FACT", "DATA_FACT", "DATA_FACT", typeof(System.DateTime)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("NR_REGCM", "NR_REGCM", "NR_REGCM", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("LOCALITATE", "LOCALITATE", "LOCALITATE", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("JUDET", "JUDET", "JUDET", typeof(string)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("TOTF", "TOTF", "TOTF", typeof(decimal)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("TOTFFT", "TOTFFT", "TOTFFT", typeof(decimal)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("TMATFT", "TMATFT", "TMATFT", typeof(decimal)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("TMATTVA", "TMATTVA", "TMATTVA", typeof(decimal)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("TMANFT", "TMANFT", "TMANFT", typeof(decimal)),
																						   new Stimulsoft.Report.Dictionary.StiDataColumn("TMANTVA", "TMANTVA", "TMANTVA", typeof(decimal))});
			//
			// Data sources
			//
			this.DataSources.Add((Stimulsoft.Report.Dictionary.StiDataSource)this.wBC);
			// wBC gets 7 columns and wDE 17. Each StiDataColumn passes the same text as name in
			// source, name and alias, so data and expressions refer to a column by one spelling.
			// Amount-like columns use decimal for exact base-ten values, the NUMAR, NR_FACT and
			// ID_PROD columns use long, DATA_FACT is a DateTime and the rest are strings. The
			// casts to StiDataSource only widen the reference type. Both sources are added after
			// their columns are declared, so the dictionary receives them fully shaped.
			this.DataSources.Add((Stimulsoft.Report.Dictionary.StiDataSource)this.wDE);

			// Subscribed as the final step, after the page tree and data sources are in place.
			// StiReport raises EndRender once rendering finishes, and += adds this handler next to
			// any already attached rather than replacing them.
			this.EndRender += new System.EventHandler(this.AnexaWordsToEnd__EndRender);
		}
	}
}
