/*
 * Declares the ActiveReports section-report controls held by this part of the report class. These
 * are labels, text boxes and ruled lines for several tax-amount blocks, plus two group footers and
 * two group headers. Most members are plain references to controls. The two group headers are
 * instead reached through properties whose setters move the Format event subscription from the
 * previous section object to the new one. As a result, the Format handler is attached to whichever
 * header object is currently assigned, and to no other.
 */
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
	{
		/// <summary>
		/// Caption labels for the Henkan50 block; being Label controls, they hold static text
		/// rather than bound values.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan50Zeikomi1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan50Shohizei1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan501;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan502;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan503;
		/// <summary>
		/// Although prefixed "lbl", these three rate fields are declared as TextBox, so code that
		/// touches them must use the TextBox API, not the Label API.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan50Zeiritsu3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan50Zeiritsu2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan50Zeiritsu1;
		/// <summary>
		/// Amount text boxes for the taxable (Kazei) part of the Henkan50 block: excluding tax,
		/// including tax, consumption tax, and their totals.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiZeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiZeikomi;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiShohizei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiZeikomiGokei;
		/// <summary>
		/// Ruled lines are identified only by number and the numbering has gaps, so the name gives
		/// no clue to position; locate each line by its reference elsewhere in the class.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line126;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan50KazeiShohizeiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line127;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line128;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line129;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line130;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line131;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line132;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line133;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line134;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line135;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line136;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line137;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line138;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line139;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line143;
		/// <summary>
		/// A plain field with no event wiring, so nothing in this file subscribes to events on this
		/// footer.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2_4;
		/// <summary>
		/// Backing field for GroupHeader2_5. Assigning it directly skips the setter and so skips
		/// the Format subscription bookkeeping.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.GroupHeader _GroupHeader2_5;
		/// <summary>
		/// Virtual and internal, so derived classes in the assembly may override the accessor; an
		/// override that skips the setter logic also skips the handler wiring.
		/// </summary>
		internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_5
		{
			get
			{
				return _GroupHeader2_5;
			}
			// Synchronized locks on the instance for the whole setter, so two concurrent
			// assignments cannot interleave their detach and attach steps and leave a handler on
			// the wrong object.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Detaching from the outgoing header first keeps a replaced section from still
				// calling GroupHeader2_5_Format; on the first assignment the field is null and
				// this is skipped.
				if (_GroupHeader2_5 != null)
				{
					_GroupHeader2_5.Format -= GroupHeader2_5_Format;
				}
				_GroupHeader2_5 = value;
				// Assigning null leaves the field empty with no subscription, so a later non-null
				// assignment starts clean.
				if (_GroupHeader2_5 != null)
				{
					_GroupHeader2_5.Format += GroupHeader2_5_Format;
				}
			}
		}
		/// <summary>
		/// Text boxes for the non-taxable (Hikazei) rows of the Kojo70 block, covering per-row and
		/// total amounts.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiZeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiShohizeiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiZeikomiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiZeikomi;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70HikazeiShohizei;
		/// <summary>
		/// Per-row and total amounts for the Kojo70 block outside the Kazei and Hikazei splits.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70Zeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70ShohizeiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70ZeikomiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70Zeikomi;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70Shohizei;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo70Gokei1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo70Zeikomi1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo70Shohizei1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo701;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo702;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo703;
		/// <summary>
		/// Rate fields for Kojo70, again declared as TextBox despite the "lbl" prefix and numbered
		/// from 3 down to 1 in declaration order.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo70Zeiritsu3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo70Zeiritsu2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblKojo70Zeiritsu1;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiZeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiZeikomi;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiShohizei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiZeikomiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line144;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Kojo70KazeiShohizeiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line145;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line146;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line147;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line148;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line149;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line150;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line151;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line152;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line153;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line154;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line155;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line156;
		private GrapeCity.ActiveReports.SectionReportModel.Line Line157;
		/// <summary>
		/// Another plain footer field; unlike the headers, it has no property wrapper and no Format
		/// handler wiring.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter7;
		/// <summary>
		/// Backing field for GroupHeader2_6; set it only through the property so the Format handler
		/// follows the assigned object.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.GroupHeader _GroupHeader2_6;
		internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader2_6
		{
			get
			{
				return _GroupHeader2_6;
			}
			// Same locking as the other header setter: the instance lock makes the unsubscribe,
			// store and subscribe sequence atomic with respect to other assignments.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Removes GroupHeader2_6_Format from the old section before replacing it,
				// preventing one header from keeping a stale subscription.
				if (_GroupHeader2_6 != null)
				{
					_GroupHeader2_6.Format -= GroupHeader2_6_Format;
				}
				_GroupHeader2_6 = value;
				if (_GroupHeader2_6 != null)
				{
					_GroupHeader2_6.Format += GroupHeader2_6_Format;
				}
			}
		}
		/// <summary>
		/// Non-taxable (Hikazei) amount boxes for the Henkan70 block, mirroring the Kojo70 set
		/// field for field.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiZeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiShohizeiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiZeikomiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiZeikomi;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70HikazeiShohizei;
		/// <summary>
		/// Henkan70 amounts without the Kazei or Hikazei qualifier, in the same five-field pattern
		/// used for Kojo70.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70Zeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70ShohizeiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70ZeikomiGokei;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70Zeikomi;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70Shohizei;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan70Gokei1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan70Zeikomi1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan70Shohizei1;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan701;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan702;
		private GrapeCity.ActiveReports.SectionReportModel.Label lblHenkan703;
		/// <summary>
		/// Henkan70 rate fields, declared as TextBox, following the same 3-to-1 order as the other
		/// blocks.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan70Zeiritsu3;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan70Zeiritsu2;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox lblHenkan70Zeiritsu1;
		/// <summary>
		/// Taxable (Kazei) amount boxes for Henkan70, matching the Kazei fields of the Henkan50 and
		/// Kojo70 blocks.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiZeinuki;
		private GrapeCity.ActiveReports.SectionReportModel.TextBox Henkan70KazeiZeikomi;
	}
}
