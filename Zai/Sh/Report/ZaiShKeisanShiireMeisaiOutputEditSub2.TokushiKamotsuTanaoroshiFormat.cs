/*
 * Fills the group headers of an ActiveReports section report with tax-rate labels and amount
 * totals when the report engine raises each header's Format event. Every handler reads from the
 * same shared state: the dr field supplies the amounts, outputFormat gives the display format for
 * amounts, and zeiritsuFormat gives the text for the rate labels. All three must be set before the
 * engine starts formatting, because the handlers only read them. The ReportEnd handler releases
 * customInfo once the run finishes.
 */
using System;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using GrapeCity.ActiveReports;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : ZaiFwAREditBase
	{
		/// <summary>
		/// Runs each time GroupHeader2_8 is formatted. It writes zeiritsuFormat into the first two
		/// rate labels, shows NationalTexRate in the third, and copies the Henkan30 amounts into
		/// their controls: taxable, non-taxable and combined values for the tax-excluded,
		/// tax-included and consumption-tax columns, followed by their totals.
		/// </summary>
		private void GroupHeader2_8_Format(object sender, EventArgs e)
		{
			lblHenkan30Zeiritsu1.Value = this.zeiritsuFormat;
			lblHenkan30Zeiritsu2.Value = this.zeiritsuFormat;
			// The rate label gets a percent pattern built by GetOutputFormat. The amount controls
			// use the shared outputFormat instead, so changing outputFormat does not affect how
			// the rate is shown.
			lblHenkan30Zeiritsu3.OutputFormat = GetOutputFormat("0.0#％");
			// When NationalTexRate is null, Value is not assigned, so the label keeps whatever
			// value it already had, either from the designer or from an earlier formatting of this
			// header.
			if (!dr.IsNationalTexRateNull())
			{
				lblHenkan30Zeiritsu3.Value = dr.NationalTexRate;
			}
			// Each amount control gets its format and then its value from the matching dr column;
			// these columns are read without a null check.
			this.Henkan30KazeiZeinuki.OutputFormat = this.outputFormat;
			this.Henkan30KazeiZeinuki.Value = this.dr.ZeinukiTorihikiKazeiHenkan30;
			this.Henkan30KazeiZeikomi.OutputFormat = this.outputFormat;
			this.Henkan30KazeiZeikomi.Value = this.dr.ZeikomiTorihikiKazeiHenkan30;
			this.Henkan30KazeiShohizei.OutputFormat = this.outputFormat;
			this.Henkan30KazeiShohizei.Value = this.dr.ShohizeiKazeiHenkan30;
			this.Henkan30HikazeiZeinuki.OutputFormat = this.outputFormat;
			this.Henkan30HikazeiZeinuki.Value = this.dr.ZeinukiTorihikiHiKaazeiHenkan30;
			this.Henkan30HikazeiZeikomi.OutputFormat = this.outputFormat;
			this.Henkan30HikazeiZeikomi.Value = this.dr.ZeikomiTorihikiHiKazeiHenkan30;
			this.Henkan30HikazeiShohizei.OutputFormat = this.outputFormat;
			this.Henkan30HikazeiShohizei.Value = this.dr.ShohizeiHiKazeiHenkan30;
			this.Henkan30Zeinuki.OutputFormat = this.outputFormat;
			this.Henkan30Zeinuki.Value = this.dr.ZeinukiTorihikiKazeiHiKaazeiHenkan30;
			this.Henkan30Zeikomi.OutputFormat = this.outputFormat;
			this.Henkan30Zeikomi.Value = this.dr.ZeikomiTorihikiKazeiHiKazeiHenkan30;
			this.Henkan30Shohizei.OutputFormat = this.outputFormat;
			this.Henkan30Shohizei.Value = this.dr.ShohizeiKazeiHiKazeiHenkan30;
			this.Henkan30KazeiZeikomiGokei.OutputFormat = this.outputFormat;
			this.Henkan30KazeiZeikomiGokei.Value = this.dr.ZeikomiKingakuKazeiHenkan30;
			this.Henkan30HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
			this.Henkan30HikazeiZeikomiGokei.Value = this.dr.ZeikomiKingakuHiKazeiHenkan30;
			this.Henkan30ZeikomiGokei.OutputFormat = this.outputFormat;
			this.Henkan30ZeikomiGokei.Value = this.dr.ZeikomiKingakuKazeiHiKazeiHenkan30;
			this.Henkan30KazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.Henkan30KazeiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiHenkan30;
			this.Henkan30HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.Henkan30HikazeiShohizeiGokei.Value = this.dr.ShohizeigakuHiKazeiHenkan30;
			this.Henkan30ShohizeiGokei.OutputFormat = this.outputFormat;
			this.Henkan30ShohizeiGokei.Value = this.dr.ShohizeigakuKazeiHiKazeiHenkan30;
		}

		/// <summary>
		/// Fills GroupHeader3 with the Tokushi rate and totals. It has only one zeiritsuFormat
		/// label and shows payment amounts and consumption-tax amounts as taxable, non-taxable and
		/// combined pairs, with no separate tax-excluded or tax-included breakdown.
		/// </summary>
		private void GroupHeader3_Format(object sender, EventArgs e)
		{
			this.TokushiZeiritsu1.Value = this.zeiritsuFormat;
			this.TokushiZeiritsu2.OutputFormat = GetOutputFormat("0.0#％");
			// The rate label is filled with the same null guard as the other headers; on a null
			// rate it keeps its earlier value.
			if (!dr.IsNationalTexRateNull())
			{
				TokushiZeiritsu2.Value = dr.NationalTexRate;
			}
			this.TokushiKazeiGokei.OutputFormat = this.outputFormat;
			this.TokushiKazeiGokei.Value = this.dr.ShiharaiTaikagakuKazeiTokushi;
			this.TokushiKazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TokushiKazeiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiTokushi;
			this.TokushiHikazeiGokei.OutputFormat = this.outputFormat;
			this.TokushiHikazeiGokei.Value = this.dr.ShiharaiTaikagakuHiKazeiTokushi;
			this.TokushiHikazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TokushiHikazeiShohizeiGokei.Value = this.dr.ShohizeigakuHiKazeiTokushi;
			this.TokushiGokei.OutputFormat = this.outputFormat;
			this.TokushiGokei.Value = this.dr.ShiharaiTaikagakuKazeiHiKazeiTokushi;
			this.TokushiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TokushiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiHiKazeiTokushi;
		}

		/// <summary>
		/// Fills GroupHeader4 with the Tokuhen rate and totals, using the same layout as
		/// GroupHeader3.
		/// </summary>
		private void GroupHeader4_Format(object sender, EventArgs e)
		{
			this.TokuhenZeiritsu1.Value = this.zeiritsuFormat;
			this.TokuhenZeiritsu2.OutputFormat = GetOutputFormat("0.0#％");
			if (!dr.IsNationalTexRateNull())
			{
				TokuhenZeiritsu2.Value = dr.NationalTexRate;
			}
			this.TokuhenKazeiGokei.OutputFormat = this.outputFormat;
			// Only the taxable payment amount is guarded here. On a null value TokuhenKazeiGokei
			// keeps its format but keeps its previous Value, while the other Tokuhen columns below
			// are read directly.
			if (!dr.IsShiharaiTaikagakuKazeiTokuhenNull())
			{
				TokuhenKazeiGokei.Value = dr.ShiharaiTaikagakuKazeiTokuhen;
			}
			this.TokuhenKazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TokuhenKazeiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiTokuhen;
			this.TokuhenHikazeiGokei.OutputFormat = this.outputFormat;
			this.TokuhenHikazeiGokei.Value = this.dr.ShiharaiTaikagakuHiKazeiTokuhen;
			this.TokuhenHikazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TokuhenHikazeiShohizeiGokei.Value = this.dr.ShohizeigakuHiKazeiTokuhen;
			this.TokuhenGokei.OutputFormat = this.outputFormat;
			this.TokuhenGokei.Value = this.dr.ShiharaiTaikagakuKazeiHiKazeiTokuhen;
			this.TokuhenShohizeiGokei.OutputFormat = this.outputFormat;
			this.TokuhenShohizeiGokei.Value = this.dr.ShohizeigakuKazeiHiKazeiTokuhen;
		}

		/// <summary>
		/// Fills GroupHeader5 with the Kamotsu figures. It has three zeiritsuFormat labels and one
		/// NationalTexRate label. Besides the taxable, non-taxable and combined breakdowns and
		/// their totals, it also shows the three Kokuzei amounts that only this header has.
		/// </summary>
		private void GroupHeader5_Format(object sender, EventArgs e)
		{
			this.KamotsuZeiritsu1.Value = this.zeiritsuFormat;
			// KamotsuZeiritsu4 is assigned between labels 1 and 2; all three receive the same
			// zeiritsuFormat text, so the order of these assignments does not change the output.
			this.KamotsuZeiritsu4.Value = this.zeiritsuFormat;
			this.KamotsuZeiritsu2.Value = this.zeiritsuFormat;
			this.KamotsuZeiritsu3.OutputFormat = GetOutputFormat("0.0#％");
			if (!dr.IsNationalTexRateNull())
			{
				KamotsuZeiritsu3.Value = dr.NationalTexRate;
			}
			this.KamotsuKazeiZeinuki.OutputFormat = this.outputFormat;
			this.KamotsuKazeiZeinuki.Value = this.dr.ZeinukiTorihikiKazeiKamotsu;
			this.KamotsuKazeiZeikomi.OutputFormat = this.outputFormat;
			this.KamotsuKazeiZeikomi.Value = this.dr.ZeikomiTorihikiKazeiKamotsu;
			this.KamotsuKazeiShohizei.OutputFormat = this.outputFormat;
			this.KamotsuKazeiShohizei.Value = this.dr.ShohizeiKazeiKamotsu;
			this.KamotsuHikazeiZeinuki.OutputFormat = this.outputFormat;
			this.KamotsuHikazeiZeinuki.Value = this.dr.ZeinukiTorihikiHiKaazeiKamotsu;
			this.KamotsuHikazeiZeikomi.OutputFormat = this.outputFormat;
			this.KamotsuHikazeiZeikomi.Value = this.dr.ZeikomiTorihikiHiKazeiKamotsu;
			this.KamotsuHikazeiShohizei.OutputFormat = this.outputFormat;
			this.KamotsuHikazeiShohizei.Value = this.dr.ShohizeiHiKazeiKamotsu;
			this.KamotsuZeinuki.OutputFormat = this.outputFormat;
			this.KamotsuZeinuki.Value = this.dr.ZeinukiTorihikiKazeiHiKaazeiKamotsu;
			this.KamotsuZeikomi.OutputFormat = this.outputFormat;
			this.KamotsuZeikomi.Value = this.dr.ZeikomiTorihikiKazeiHiKazeiKamotsu;
			this.KamotsuShohizei.OutputFormat = this.outputFormat;
			this.KamotsuShohizei.Value = this.dr.ShohizeiKazeiHiKazeiKamotsu;
			// The Kokuzei controls follow the same pattern as the other amounts: each uses the
			// shared outputFormat and takes the dr column of the same name.
			this.KamotsuKokuzeiKazeiKamotsu.OutputFormat = this.outputFormat;
			this.KamotsuKokuzeiKazeiKamotsu.Value = this.dr.KokuzeiKazeiKamotsu;
			this.KamotsuKokuzeiHiKazeiKamotsu.OutputFormat = this.outputFormat;
			this.KamotsuKokuzeiHiKazeiKamotsu.Value = this.dr.KokuzeiHiKazeiKamotsu;
			this.KamotsuKokuzeiKazeiHiKazeiKamotsu.OutputFormat = this.outputFormat;
			this.KamotsuKokuzeiKazeiHiKazeiKamotsu.Value = this.dr.KokuzeiKazeiHiKazeiKamotsu;
			// Unlike the Henkan30 and Tanaoroshi headers, the totals here use the tax-excluded
			// (Zeinuki) columns rather than the tax-included ones.
			this.KamotsuKazeiZeinukiGokei.OutputFormat = this.outputFormat;
			this.KamotsuKazeiZeinukiGokei.Value = this.dr.ZeinukiKingakuKazeiKamotsu;
			this.KamotsuHikazeiZeinukiGokei.OutputFormat = this.outputFormat;
			this.KamotsuHikazeiZeinukiGokei.Value = this.dr.ZeinukiKingakuHiKazeiKamotsu;
			this.KamotsuZeinukiGokei.OutputFormat = this.outputFormat;
			this.KamotsuZeinukiGokei.Value = this.dr.ZeinukiKingakuKazeiHiKazeiKamotsu;
			this.KamotsuKazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.KamotsuKazeiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiKamotsu;
			this.KamotsuHikazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.KamotsuHikazeiShohizeiGokei.Value = this.dr.ShohizeigakuHiKazeiKamotsu;
			this.KamotsuShohizeiGokei.OutputFormat = this.outputFormat;
			this.KamotsuShohizeiGokei.Value = this.dr.ShohizeigakuKazeiHiKazeiKamotsu;
		}

		/// <summary>
		/// Fills GroupHeader6 with the Tanaoroshi figures. It has two zeiritsuFormat labels and one
		/// NationalTexRate label, followed by the same breakdown and tax-included totals as
		/// GroupHeader2_8.
		/// </summary>
		private void GroupHeader6_Format(object sender, EventArgs e)
		{
			this.TanaoroshiZeiritsu1.Value = this.zeiritsuFormat;
			this.TanaoroshiZeiritsu2.Value = this.zeiritsuFormat;
			// The percent pattern is set on every format pass, even when the rate is null and the
			// value below is not updated.
			this.TanaoroshiZeiritsu3.OutputFormat = GetOutputFormat("0.0#％");
			if (!dr.IsNationalTexRateNull())
			{
				TanaoroshiZeiritsu3.Value = dr.NationalTexRate;
			}
			this.TanaoroshiKazeiZeinuki.OutputFormat = this.outputFormat;
			this.TanaoroshiKazeiZeinuki.Value = this.dr.ZeinukiTorihikiKazeiTanaoroshi;
			this.TanaoroshiKazeiZeikomi.OutputFormat = this.outputFormat;
			this.TanaoroshiKazeiZeikomi.Value = this.dr.ZeikomiTorihikiKazeiTanaoroshi;
			this.TanaoroshiKazeiShohizei.OutputFormat = this.outputFormat;
			this.TanaoroshiKazeiShohizei.Value = this.dr.ShohizeiKazeiTanaoroshi;
			this.TanaoroshiHikazeiZeinuki.OutputFormat = this.outputFormat;
			this.TanaoroshiHikazeiZeinuki.Value = this.dr.ZeinukiTorihikiHiKaazeiTanaoroshi;
			this.TanaoroshiHikazeiZeikomi.OutputFormat = this.outputFormat;
			this.TanaoroshiHikazeiZeikomi.Value = this.dr.ZeikomiTorihikiHiKazeiTanaoroshi;
			this.TanaoroshiHikazeiShohizei.OutputFormat = this.outputFormat;
			this.TanaoroshiHikazeiShohizei.Value = this.dr.ShohizeiHiKazeiTanaoroshi;
			this.TanaoroshiZeinuki.OutputFormat = this.outputFormat;
			this.TanaoroshiZeinuki.Value = this.dr.ZeinukiTorihikiKazeiHiKaazeiTanaoroshi;
			this.TanaoroshiZeikomi.OutputFormat = this.outputFormat;
			this.TanaoroshiZeikomi.Value = this.dr.ZeikomiTorihikiKazeiHiKazeiTanaoroshi;
			this.TanaoroshiShohizei.OutputFormat = this.outputFormat;
			this.TanaoroshiShohizei.Value = this.dr.ShohizeiKazeiHiKazeiTanaoroshi;
			this.TanaoroshiKazeiZeikomiGokei.OutputFormat = this.outputFormat;
			this.TanaoroshiKazeiZeikomiGokei.Value = this.dr.ZeikomiKingakuKazeiTanaoroshi;
			this.TanaoroshiHikazeiZeikomiGokei.OutputFormat = this.outputFormat;
			this.TanaoroshiHikazeiZeikomiGokei.Value = this.dr.ZeikomiKingakuHiKazeiTanaoroshi;
			this.TanaoroshiZeikomiGokei.OutputFormat = this.outputFormat;
			this.TanaoroshiZeikomiGokei.Value = this.dr.ZeikomiKingakuKazeiHiKazeiTanaoroshi;
			this.TanaoroshiKazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TanaoroshiKazeiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiTanaoroshi;
			this.TanaoroshiHikazeiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TanaoroshiHikazeiShohizeiGokei.Value = this.dr.ShohizeigakuHiKazeiTanaoroshi;
			this.TanaoroshiShohizeiGokei.OutputFormat = this.outputFormat;
			this.TanaoroshiShohizeiGokei.Value = this.dr.ShohizeigakuKazeiHiKazeiTanaoroshi;
		}

		/// <summary>
		/// Handles the report's ReportEnd event after all sections have been formatted.
		/// </summary>
		private void ZaiShKeisanShiireMeisaiOutputEditSub2_ReportEnd(object sender, EventArgs e)
		{
			// Dropping the reference leaves customInfo null, so any code that reads it after the
			// run ends must handle null or set it again before the next run.
			this.customInfo = null;
		}
	}
}
