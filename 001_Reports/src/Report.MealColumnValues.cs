/*
 * Fills a report's table cells with per-row and total values, and restyles any row cell whose
 * value is zero. Each row cell's __GetValue handler reads one field, or a sum of three, from the
 * current wtbl row, passes it through CheckExcelValue with the sender, and formats it with that
 * component's TextFormat. Its paired _Conditions handler tests the same expression and, on zero,
 * gives the sender red text, a transparent fill, 8-point Arial and no border, and disables it.
 * Total cells work in two steps: __GetValue stores a "#%#{Sum(...)}" placeholder with
 * StoreToPrinted set, and the matching _GetValue_End formats the value of that component's _Sum
 * aggregate. The handlers share only the report's components and the current wtbl row, so a value
 * handler and its condition agree only while they test the same expression.
 */
using System;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Windows.Forms;
using Stimulsoft.Controls;
using Stimulsoft.Base;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Components;
using Stimulsoft.Report;
using Stimulsoft.Report.Events;
using Stimulsoft.Controls.Win.DotNetBar;
using Stimulsoft.Report.Design;
using Stimulsoft.Report.Export;
using Stimulsoft.Report.Dialogs;
using Stimulsoft.Report.Chart;

namespace Reports
{
	public partial class Report : Stimulsoft.Report.StiReport
	{
		/// <summary>
		/// The CINA value goes through CheckExcelValue with the sender first, and Text44's own
		/// TextFormat then turns the result into text, so the display format is changed on the
		/// component, not here.
		/// </summary>
		public void Text44__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text44.TextFormat.Format(CheckExcelValue(sender, wtbl.CINA));
		}
		/// <summary>
		/// Zero styling for Text44 must test exactly the expression Text44__GetValue prints. If
		/// they drift apart, a nonzero cell could be hidden or a zero shown: CINA = 0 takes the
		/// branch, while CINA = 5 keeps the designer's style.
		/// </summary>
		private void Text44_Conditions(object sender, System.EventArgs e)
		{
			// Only an exact zero matches; any other value, negative included, is left alone.
			// Inside the branch the sender is cast to IStiTextBrush, IStiBrush, IStiBorder and
			// StiComponent in turn, so the handler must only be attached to a component that
			// implements all four. The text brush is opaque red (alpha 255, red 255), and the fill
			// brush has alpha 0, so it paints nothing.
			if ((wtbl.CINA == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))))); 
				// The font is replaced with 8-point Arial whatever the designer set. Then the
				// border sides are cleared and Enabled is switched off as the last step, which in
				// Stimulsoft keeps the component out of the rendered output.
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All); 
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false; 
			}
		}

		/// <summary>
		/// CINA_SUPA cell, built on the same CheckExcelValue-then-TextFormat path as Text44.
		/// </summary>
		public void Text45__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text45.TextFormat.Format(CheckExcelValue(sender, wtbl.CINA_SUPA));
		}
		/// <summary>
		/// Same zero rule for CINA_SUPA. The styling block is copied in every condition handler, so
		/// a change to the zero look has to be repeated in each one.
		/// </summary>
		private void Text45_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.CINA_SUPA == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))))); 
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All); 
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false; 
			}
		}

		/// <summary>
		/// PRANZ_POZ1 cell, whose zero case is handled by Text36_Conditions just below.
		/// </summary>
		public void Text36__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text36.TextFormat.Format(CheckExcelValue(sender, wtbl.PRANZ_POZ1));
		}
		/// <summary>
		/// Hides the PRANZ_POZ1 cell when the current row holds zero for it.
		/// </summary>
		private void Text36_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.PRANZ_POZ1 == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// Prints the sum of three fields from the current row, added before CheckExcelValue sees
		/// it. Example: PAINEP_MD = 2, PRANZ_PAINEP = 0 and PAINEP_CIN = 1 give 3, which is then
		/// formatted by Text53.TextFormat.
		/// </summary>
		public void Text53__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text53.TextFormat.Format(CheckExcelValue(sender, wtbl.PAINEP_MD + wtbl.PRANZ_PAINEP + wtbl.PAINEP_CIN));
		}
		/// <summary>
		/// Tests the same three-field sum as Text53__GetValue rather than each field, so the cell
		/// is hidden only when the total is zero. Values of 2, -2 and 0 cancel to 0 and hide it as
		/// well.
		/// </summary>
		private void Text53_Conditions(object sender, System.EventArgs e)
		{
			// Any change to the fields summed here must also be made in Text53__GetValue and in
			// Text57's Sum expression, which totals the same three fields.
			if ((wtbl.PAINEP_MD + wtbl.PRANZ_PAINEP + wtbl.PAINEP_CIN == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// APART_MICDEJ cell; its zero case is styled by Text19_Conditions.
		/// </summary>
		public void Text19__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.APART_MICDEJ));
		}
		/// <summary>
		/// Hides the APART_MICDEJ cell when that field is zero in the current row.
		/// </summary>
		private void Text19_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.APART_MICDEJ == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))))); 
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All); 
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false; 
			}
		}

		/// <summary>
		/// APART_PRANZ cell, formatted by Text21's TextFormat after CheckExcelValue.
		/// </summary>
		public void Text21__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text21.TextFormat.Format(CheckExcelValue(sender, wtbl.APART_PRANZ));
		}
		/// <summary>
		/// Zero rule for APART_PRANZ, with the same style block as the other condition handlers.
		/// </summary>
		private void Text21_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.APART_PRANZ == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// APART_CINA cell, paired with Text22_Conditions below.
		/// </summary>
		public void Text22__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text22.TextFormat.Format(CheckExcelValue(sender, wtbl.APART_CINA));
		}
		/// <summary>
		/// Hides the APART_CINA cell on an exact zero.
		/// </summary>
		private void Text22_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.APART_CINA == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// SUP_MICDEJUN cell. Its total appears through Text33, which sums the same field.
		/// </summary>
		public void Text25__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text25.TextFormat.Format(CheckExcelValue(sender, wtbl.SUP_MICDEJUN));
		}
		/// <summary>
		/// Zero rule for SUP_MICDEJUN.
		/// </summary>
		private void Text25_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.SUP_MICDEJUN == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))))); 
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All); 
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false; 
			}
		}

		/// <summary>
		/// MD_DIAZ cell; its total is Text61.
		/// </summary>
		public void Text60__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wtbl.MD_DIAZ));
		}
		/// <summary>
		/// Hides the MD_DIAZ cell when the field is zero.
		/// </summary>
		private void Text60_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.MD_DIAZ == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// MD_ALTT is turned into text by ToString(sender, value, true) rather than by
		/// Text64.TextFormat after CheckExcelValue. No zero condition is paired with it here, so a
		/// zero prints with the normal style.
		/// </summary>
		public void Text64__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = ToString(sender, wtbl.MD_ALTT, true);
		}
		/// <summary>
		/// MD_ALN cell, paired with Text65_Conditions; its total is Text67.
		/// </summary>
		public void Text65__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text65.TextFormat.Format(CheckExcelValue(sender, wtbl.MD_ALN));
		}
		/// <summary>
		/// Zero rule for MD_ALN.
		/// </summary>
		private void Text65_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.MD_ALN == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// PZ_DIAZ cell; its total is Text72.
		/// </summary>
		public void Text71__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text71.TextFormat.Format(CheckExcelValue(sender, wtbl.PZ_DIAZ));
		}
		/// <summary>
		/// Hides the PZ_DIAZ cell on zero.
		/// </summary>
		private void Text71_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.PZ_DIAZ == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// Like Text64, PZ_ALTT goes through ToString(sender, value, true) and has no zero styling
		/// in this file.
		/// </summary>
		public void Text74__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = ToString(sender, wtbl.PZ_ALTT, true);
		}
		/// <summary>
		/// PZ_ALN cell; its total is Text76.
		/// </summary>
		public void Text75__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text75.TextFormat.Format(CheckExcelValue(sender, wtbl.PZ_ALN));
		}
		/// <summary>
		/// Zero rule for PZ_ALN.
		/// </summary>
		private void Text75_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.PZ_ALN == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255))))));
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All);
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false;
			}
		}

		/// <summary>
		/// CI_DIAZ cell; its total is Text84.
		/// </summary>
		public void Text81__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text81.TextFormat.Format(CheckExcelValue(sender, wtbl.CI_DIAZ));
		}
		/// <summary>
		/// Hides the CI_DIAZ cell on zero.
		/// </summary>
		private void Text81_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.CI_DIAZ == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))))); 
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All); 
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false; 
			}
		}

		/// <summary>
		/// CI_ALTT follows the same ToString path as Text64 and Text74, again without a zero
		/// condition.
		/// </summary>
		public void Text82__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = ToString(sender, wtbl.CI_ALTT, true);
		}
		/// <summary>
		/// CI_ALN cell; its total is Text86.
		/// </summary>
		public void Text83__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text83.TextFormat.Format(CheckExcelValue(sender, wtbl.CI_ALN));
		}
		/// <summary>
		/// Zero rule for CI_ALN, the last of the row condition handlers.
		/// </summary>
		private void Text83_Conditions(object sender, System.EventArgs e)
		{
			if ((wtbl.CI_ALN == 0))
			{
				((IStiTextBrush)(sender)).TextBrush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(0)))), ((int)(((byte)(0))))));
				((IStiBrush)(sender)).Brush = new StiSolidBrush(System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(255)))))); 
				StiConditionHelper.ApplyFont(sender, new System.Drawing.Font("Arial", 8), StiConditionPermissions.All); 
				((IStiBorder)(sender)).Border.Side = StiBorderSides.None;
				((StiComponent)sender).Enabled = false; 
			}
		}

		/// <summary>
		/// Fixed label; the spacing before the colon is part of the printed text.
		/// </summary>
		public void Text1__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "TOTAL  : ";
		}

		/// <summary>
		/// DATA is formatted by Text6's TextFormat after CheckExcelValue, with no zero rule
		/// attached.
		/// </summary>
		public void Text6__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = Text6.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA));
		}
		/// <summary>
		/// The handler does not compute the total itself: it stores a Sum placeholder. Because
		/// StoreToPrinted is true, the printed component is kept so its text can later be replaced
		/// by the result of Text13_GetValue_End.
		/// </summary>
		public void Text13__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.MIC_DEJUN)}";
			e.StoreToPrinted = true;
		}

		/// <summary>
		/// Reads the accumulated total from Text13_Sum, converts it with ChangeType to decimal and
		/// unboxes it, then runs it through CheckExcelValue and Text13.TextFormat. The cast
		/// succeeds only if ChangeType returns a boxed decimal. Example: MIC_DEJUN values 3, 0 and
		/// 4 yield 7 before formatting.
		/// </summary>
		public string Text13_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text13.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text13_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// Same placeholder pattern for the PRANZ total, resolved by Text16_GetValue_End.
		/// </summary>
		public void Text16__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.PRANZ)}";
			e.StoreToPrinted = true;
		}

		/// <summary>
		/// Formats the Text16_Sum aggregate the same way as Text13_GetValue_End.
		/// </summary>
		public string Text16_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text16.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text16_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// CINA total. Text55 below sums the same field through its own aggregate.
		/// </summary>
		public void Text27__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.CINA)}";
			e.StoreToPrinted = true;
		}

		/// <summary>
		/// Each _GetValue_End reads only its own _Sum object, so Text27 and Text55 can differ if
		/// their aggregates cover different rows.
		/// </summary>
		public string Text27_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text27.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text27_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// CINA_SUPA total, also summed separately by Text56.
		/// </summary>
		public void Text29__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.CINA_SUPA)}";
			e.StoreToPrinted = true;
		}

		public string Text29_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text29.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text29_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// PRANZ_POZ1 total, also summed separately by Text39.
		/// </summary>
		public void Text37__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.PRANZ_POZ1)}";
			e.StoreToPrinted = true;
		}

		public string Text37_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text37.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text37_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// The Sum expression adds the three fields row by row, matching what Text53 prints. Rows
		/// of (2,0,1) and (1,1,1) total 6.
		/// </summary>
		public void Text57__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.PAINEP_MD+wtbl.PRANZ_PAINEP+wtbl.PAINEP_CIN)}";
			e.StoreToPrinted = true;
		}

		/// <summary>
		/// Formats the Text57_Sum aggregate of that three-field expression.
		/// </summary>
		public string Text57_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text57.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text57_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// SUP_MICDEJUN total for the values Text25 prints per row.
		/// </summary>
		public void Text33__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.SUP_MICDEJUN)}";
			e.StoreToPrinted = true;
		}

		public string Text33_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text33.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text33_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// MD_DIAZ total for the column filled by Text60.
		/// </summary>
		public void Text61__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.MD_DIAZ)}";
			e.StoreToPrinted = true;
		}

		public string Text61_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text61.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text61_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// MD_ALN total for Text65's column. MD_ALTT, printed through ToString, has no Sum
		/// placeholder in this file.
		/// </summary>
		public void Text67__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.MD_ALN)}";
			e.StoreToPrinted = true;
		}

		public string Text67_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text67.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text67_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// PZ_DIAZ total for Text71's column.
		/// </summary>
		public void Text72__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.PZ_DIAZ)}";
			e.StoreToPrinted = true;
		}

		public string Text72_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text72.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text72_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// PZ_ALN total for Text75's column.
		/// </summary>
		public void Text76__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.PZ_ALN)}";
			e.StoreToPrinted = true;
		}

		public string Text76_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text76.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text76_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// CI_DIAZ total for Text81's column.
		/// </summary>
		public void Text84__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.CI_DIAZ)}";
			e.StoreToPrinted = true;
		}

		public string Text84_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text84.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text84_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// CI_ALN total for Text83's column.
		/// </summary>
		public void Text86__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.CI_ALN)}";
			e.StoreToPrinted = true;
		}

		public string Text86_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text86.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text86_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// APART_MICDEJ total for Text19's column.
		/// </summary>
		public void Text88__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.APART_MICDEJ)}";
			e.StoreToPrinted = true;
		}

		public string Text88_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text88.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text88_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// APART_PRANZ total. Text49 below uses the same expression with its own aggregate.
		/// </summary>
		public void Text9__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.APART_PRANZ)}";
			e.StoreToPrinted = true;
		}

		public string Text9_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text9.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text9_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// APART_CINA total for Text22's column.
		/// </summary>
		public void Text30__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.APART_CINA)}";
			e.StoreToPrinted = true;
		}

		public string Text30_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text30.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text30_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// Second fixed label. The totals after it reuse expressions already used above, each
		/// through a separate aggregate object.
		/// </summary>
		public void Text3__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "TOTAL GENERAL  : ";
		}

		/// <summary>
		/// Same MIC_DEJUN expression as Text13, but resolved from Text24_Sum, so the two values
		/// depend on how each aggregate is scoped.
		/// </summary>
		public void Text24__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.MIC_DEJUN)}";
			e.StoreToPrinted = true;
		}

		/// <summary>
		/// Formats Text24_Sum through CheckExcelValue and Text24.TextFormat.
		/// </summary>
		public string Text24_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text24.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text24_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// APART_PRANZ again, resolved from Text49_Sum rather than Text9_Sum.
		/// </summary>
		public void Text49__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.APART_PRANZ)}";
			e.StoreToPrinted = true;
		}

		public string Text49_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text49.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text49_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// CINA again, resolved from Text55_Sum.
		/// </summary>
		public void Text55__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.CINA)}";
			e.StoreToPrinted = true;
		}

		public string Text55_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text55.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text55_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// CINA_SUPA again, resolved from Text56_Sum.
		/// </summary>
		public void Text56__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.CINA_SUPA)}";
			e.StoreToPrinted = true;
		}

		public string Text56_GetValue_End(Stimulsoft.Report.Components.StiComponent sender)
		{
			return Text56.TextFormat.Format(CheckExcelValue(sender, ((decimal)(ChangeType((Text56_Sum).GetValue(), typeof(decimal), true)))));
		}
		/// <summary>
		/// PRANZ_POZ1 placeholder, a separate counterpart of Text37 with its own stored printed
		/// component.
		/// </summary>
		public void Text39__GetValue(object sender, Stimulsoft.Report.Events.StiGetValueEventArgs e)
		{
			e.Value = "#%#{Sum(wtbl.PRANZ_POZ1)}";
			e.StoreToPrinted = true;
		}

	}
}
