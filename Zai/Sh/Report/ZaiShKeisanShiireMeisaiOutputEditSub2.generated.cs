/*
 * Declares the ActiveReports section-report controls that this partial report class, derived from
 * ZaiFwAREditBase, works with: drawn lines, labels, text boxes, group headers and group footers.
 * The controls fall into three blocks, named with the Tokushi, Tokuhen and Kamotsu prefixes, and
 * each block has its own group header and group footer. Most controls are private auto-properties
 * that only hold references; nothing in this file assigns them. The three group headers are
 * internal virtual properties instead, and their setters move the matching Format handler onto
 * whatever header is assigned. Assigning a header is therefore also what connects its formatting
 * logic.
 */
#pragma warning disable CS1591

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
    {
        /// <summary>
        /// These are private, so only code inside this partial class can read or replace these
        /// control references.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Line Line59 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line60 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line12 { get; set; }
		/// <summary>
		/// Unlike the group headers, the group footers are plain auto-properties, so assigning one
		/// wires no event handler.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter2 { get; set; }
		/// <summary>
		/// The setter keeps one rule: only the header currently held in _GroupHeader3 has
		/// GroupHeader3_Format subscribed to Format. For example, assigning header A and then
		/// header B leaves A with no handler and B with one. Assigning null leaves no header
		/// subscribed.
		/// </summary>
		internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader3
        {
            get { return _GroupHeader3; }
            // For an instance member, Synchronized locks on the report object for the whole
            // setter. Two threads setting the header at once cannot interleave the unhook and hook
            // steps, which could leave the handler on the wrong header.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate is built on each set, and removal still works. Delegate equality
                // compares target and method, so this instance matches the one added on the
                // earlier set.
                System.EventHandler e = new System.EventHandler(GroupHeader3_Format);
                if ((_GroupHeader3 != null))
                {
                    // Without this removal, the replaced header would keep calling
                    // GroupHeader3_Format during its own Format events. Reassigning the same
                    // header would stack a second subscription, so the handler would run twice for
                    // each format pass.
                    _GroupHeader3.Format -= e;
                }
                _GroupHeader3 = value;
                // This check lets null be assigned to clear the header without raising a
                // NullReferenceException on the subscription.
                if ((_GroupHeader3 != null))
                {
                    _GroupHeader3.Format += e;
                }
            }
        }
        /// <summary>
        /// These are the text boxes, labels and lines of the Tokushi block, which sits between
        /// GroupHeader3 and GroupFooter3. There are two Zeiritsu boxes, and separate Kazei and
        /// Hikazei amount and Shohizei totals.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiZeiritsu2 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiKazeiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiHikazeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushiShohizei1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushi2 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiZeiritsu1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushi1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiHikazeiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblTokushiShiharaitaika1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokushiKazeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line38 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line2 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line34 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line61 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line62 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line63 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line64 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line65 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter3 { get; set; }
		/// <summary>
		/// This property follows the same unhook, assign and hook sequence as GroupHeader3, with
		/// the same Synchronized lock. Here the handler is GroupHeader4_Format, and it follows
		/// whichever header is currently assigned.
		/// </summary>
		internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader4
        {
            get { return _GroupHeader4; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Because delegate equality matches this fresh instance to the one added earlier,
                // the removal below takes effect.
                System.EventHandler e = new System.EventHandler(GroupHeader4_Format);
                if ((_GroupHeader4 != null))
                {
                    _GroupHeader4.Format -= e;
                }
                // The field is updated only after the old header is unhooked and before the new
                // one is hooked, so at no point are both headers subscribed.
                _GroupHeader4 = value;
                if ((_GroupHeader4 != null))
                {
                    _GroupHeader4.Format += e;
                }
            }
        }
        /// <summary>
        /// These are the controls of the Tokuhen block, tied to GroupHeader4 and GroupFooter4. Its
        /// layout mirrors the Tokushi block, with two Zeiritsu boxes plus Kazei, Hikazei and
        /// overall totals.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenHikazeiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenZeiritsu2 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblTokuhenShohizei1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblTokuhenShiharaitaika1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label Label20 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label Label21 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenZeiritsu1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenKazeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenKazeiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenHikazeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox TokuhenShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line13 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line66 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line67 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line68 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line69 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line70 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line71 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line37 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.GroupFooter GroupFooter4 { get; set; }
		/// <summary>
		/// This is the third header using the rewiring pattern, here with GroupHeader5_Format.
		/// Setting it to null detaches the handler from the previous header and attaches it to
		/// nothing.
		/// </summary>
		internal virtual GrapeCity.ActiveReports.SectionReportModel.GroupHeader GroupHeader5
        {
            get { return _GroupHeader5; }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate instance is created per set. Removal still matches it against the
                // earlier subscription by target and method.
                System.EventHandler e = new System.EventHandler(GroupHeader5_Format);
                if ((_GroupHeader5 != null))
                {
                    _GroupHeader5.Format -= e;
                }
                _GroupHeader5 = value;
                if ((_GroupHeader5 != null))
                {
                    _GroupHeader5.Format += e;
                }
            }
        }
        /// <summary>
        /// These are the Kamotsu block controls shown under GroupHeader5. It is the largest block,
        /// with four Zeiritsu boxes and separate Zeinuki, Zeikomi and Shohizei boxes at the Kazei,
        /// Hikazei and overall level.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiZeinuki { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeinukiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKokuzeiKazeiHiKazeiKamotsu { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuShohizei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeikomi { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeinuki { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiZeinukiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKokuzeiHiKazeiKamotsu { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiZeikomi { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiZeinuki { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuHikazeiShohizei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiShohizei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiZeikomi { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu3 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu2 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu4 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuZeiritsu1 { get; set; }
		/// <summary>
		/// The labels here carry the Kamotsu captions, and Label1 is named only by number.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Label Label1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsu3 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsu2 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsu1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuShohizei1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuZeinuki1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuKokuzei1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Label lblKamotsuGokei1 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line8 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line9 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line5 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line6 { get; set; }
		/// <summary>
		/// These declarations are not grouped in layout order: Kazei totals, Kokuzei boxes and
		/// lines are interleaved. Their order here says nothing about position on the page.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiShohizeiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line29 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line4 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line7 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKazeiZeinukiGokei { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.TextBox KamotsuKokuzeiKazeiKamotsu { get; set; }
		/// <summary>
		/// Line72 through Line76 close the Kamotsu block's declarations. Like the other lines, they
		/// are reference holders with no behaviour of their own in this class.
		/// </summary>
		private GrapeCity.ActiveReports.SectionReportModel.Line Line72 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line73 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line74 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line75 { get; set; }
		private GrapeCity.ActiveReports.SectionReportModel.Line Line76 { get; set; }
	}
}

#pragma warning restore CS1591
