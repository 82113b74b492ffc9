/*
 * Fills the ZaiShKeisanHohoBetsuOutputEdit form from one row of calculation results, shown in four
 * groups named Zengaku, Kobetsu, Ikkatsu and Kani. OutputEdit stores the result data and reads the
 * sign setting into fields. PrintReport then opens the form and applies the base class's colour,
 * drawing, position and bold setup. SetReportData writes the values before the form closes. Each
 * group has 19 amount cells and a 20th cell for a rate, and a final note can state when Zengaku
 * cannot be chosen.
 */
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using System;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public class ZaiShKeisanHohoBetsuOutputEdit : ZaiFwEditBase
	{
		/// <summary>
		/// Set on every OutputEdit call and read by SetReportData, so an instance works on one
		/// result at a time.
		/// </summary>
		private ZaiShKeisanHohoBetsuOutputResultData resultData;

		/// <summary>
		/// Passed to every amount formatting call and chosen from ShosaiFugoKbn on the first output
		/// style row. For any code other than "0" or "1", it keeps its previous value, which is
		/// false on a new instance.
		/// </summary>
		private bool minusReplacement;

		public ZaiShKeisanHohoBetsuOutputEdit()
		{
		}

		/// <summary>
		/// info.Customize must hold a ZaiShKeisanHohoBetsuOutputResultData, or the cast throws
		/// InvalidCastException. OutputStyleDs must also have at least one M_ZaiOutputStyle row.
		/// </summary>
		public override void OutputEdit(EngineBase Report, OutputInfoItem info)
		{
			resultData = (ZaiShKeisanHohoBetsuOutputResultData)info.Customize;
			if (resultData.OutputStyleDs.M_ZaiOutputStyle[0].ShosaiFugoKbn.Equals("0"))
			{
				minusReplacement = false;
			}
			else if (resultData.OutputStyleDs.M_ZaiOutputStyle[0].ShosaiFugoKbn.Equals("1"))
			{
				minusReplacement = true;
			}
			PrintReport(Report, info);
		}

		/// <summary>
		/// The isOpen flag makes FormClose run exactly once. On normal completion, the try body
		/// closes the form and clears the flag. If any step after a successful FormOpen throws, the
		/// finally block closes the form before the exception propagates. If FormOpen itself
		/// throws, nothing is closed.
		/// </summary>
		private void PrintReport(EngineBase report, OutputInfoItem info)
		{
			bool isOpen = false;
			try
			{
				report.FormOpen("ZaiShKeisanHohoBetsuOutputEdit", true);
				isOpen = true;
				report.LayerSet("A,B");
				ColorSetting(report, info, ZaiFwConst.Category.GeneralAccounting);
				DrawInfo(report, info, info.ClassName);
				PositionSetting(report, info, info.ClassName);
				SetBoldAll(report);
				SetReportData(report);
				report.FormClose();
				isOpen = false;
			}
			finally
			{
				if (isOpen)
				{
					report.FormClose();
				}
			}
		}

		/// <summary>
		/// With no calculation dataset, the method returns before writing anything, so every field
		/// stays blank, including the client ID and name. Otherwise only the first
		/// C_ZaiShKeisanHohoBetsuOutput row is read, and an empty table makes the indexer throw.
		/// </summary>
		private void SetReportData(EngineBase report)
		{
			if (resultData.ShKeisanHohoBetsuOutputDs == null)
			{
				return;
			}
			CZaiShKeisanHohoBetsuOutputData.C_ZaiShKeisanHohoBetsuOutputRow row = resultData.ShKeisanHohoBetsuOutputDs.C_ZaiShKeisanHohoBetsuOutput[0];
			report.Text("KazeiKbn", row.KazeiKbnName);
			report.Text("AnbunKbn", row.KoujoZeigakuCalcName);
			// The client ID and name come from UserContext.Komonsaki, not from the result row.
			report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID);
			report.Text("KomonsakiName", UserContext.Komonsaki.Name);
			report.Text("FromKazeiKikanEra", row.FromKazeiKikanEra);
			report.Text("FromKazeiKikanYY", ReplaceGannen(row.FromKazeiKikanYY));
			// The "##" pattern turns a zero into an empty string, and RSet pads on the left to
			// width 2. So month 4 prints as " 4" and 0 prints as two spaces; the day and To fields
			// follow the same rule.
			report.Text("FromKazeiKikanMM", Microsoft.VisualBasic.Strings.RSet(row.FromKazeiKikanMM.ToString("##"), 2));
			report.Text("FromKazeiKikanDD", Microsoft.VisualBasic.Strings.RSet(row.FromKazeiKikanDD.ToString("##"), 2));
			report.Text("ToKazeiKikanEra", row.ToKazeiKikanEra);
			report.Text("ToKazeiKikanYY", ReplaceGannen(row.ToKazeiKikanYY));
			report.Text("ToKazeiKikanMM", Microsoft.VisualBasic.Strings.RSet(row.ToKazeiKikanMM.ToString("##"), 2));
			report.Text("ToKazeiKikanDD", Microsoft.VisualBasic.Strings.RSet(row.ToKazeiKikanDD.ToString("##"), 2));
			// Amounts are formatted to a 20-character width with digit grouping and the sign flag.
			// The numbered field names must match the form's cells: Zengaku(n) receives
			// HonsokuZengakuKingaku n, for n from 1 to 19.
			report.Text("Zengaku(1)", Strings.RSetFormat(row.HonsokuZengakuKingaku1, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(2)", Strings.RSetFormat(row.HonsokuZengakuKingaku2, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(3)", Strings.RSetFormat(row.HonsokuZengakuKingaku3, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(4)", Strings.RSetFormat(row.HonsokuZengakuKingaku4, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(5)", Strings.RSetFormat(row.HonsokuZengakuKingaku5, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(6)", Strings.RSetFormat(row.HonsokuZengakuKingaku6, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(7)", Strings.RSetFormat(row.HonsokuZengakuKingaku7, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(8)", Strings.RSetFormat(row.HonsokuZengakuKingaku8, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(9)", Strings.RSetFormat(row.HonsokuZengakuKingaku9, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(10)", Strings.RSetFormat(row.HonsokuZengakuKingaku10, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(11)", Strings.RSetFormat(row.HonsokuZengakuKingaku11, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(12)", Strings.RSetFormat(row.HonsokuZengakuKingaku12, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(13)", Strings.RSetFormat(row.HonsokuZengakuKingaku13, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(14)", Strings.RSetFormat(row.HonsokuZengakuKingaku14, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(15)", Strings.RSetFormat(row.HonsokuZengakuKingaku15, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(16)", Strings.RSetFormat(row.HonsokuZengakuKingaku16, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(17)", Strings.RSetFormat(row.HonsokuZengakuKingaku17, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(18)", Strings.RSetFormat(row.HonsokuZengakuKingaku18, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Zengaku(19)", Strings.RSetFormat(row.HonsokuZengakuKingaku19, "##,###,###,###,###", 20, minusReplacement));
			// The 20th cell holds a rate rather than an amount and is written only when the rate
			// is nonzero, so a zero leaves the cell empty. The rate uses the ##0.00 pattern in
			// width 6, with a % sign appended.
			if (row.HonsokuZengakuUriageRate20 != 0m)
			{
				report.Text("Zengaku(20)", string.Format("{0}%", Strings.RSetFormat(row.HonsokuZengakuUriageRate20, "##0.00", 6)));
			}
			// The Kobetsu cells use the same layout of 19 amounts plus a rate, taken from the
			// HonsokuKobetsu columns.
			report.Text("Kobetsu(1)", Strings.RSetFormat(row.HonsokuKobetsuKingaku1, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(2)", Strings.RSetFormat(row.HonsokuKobetsuKingaku2, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(3)", Strings.RSetFormat(row.HonsokuKobetsuKingaku3, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(4)", Strings.RSetFormat(row.HonsokuKobetsuKingaku4, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(5)", Strings.RSetFormat(row.HonsokuKobetsuKingaku5, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(6)", Strings.RSetFormat(row.HonsokuKobetsuKingaku6, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(7)", Strings.RSetFormat(row.HonsokuKobetsuKingaku7, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(8)", Strings.RSetFormat(row.HonsokuKobetsuKingaku8, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(9)", Strings.RSetFormat(row.HonsokuKobetsuKingaku9, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(10)", Strings.RSetFormat(row.HonsokuKobetsuKingaku10, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(11)", Strings.RSetFormat(row.HonsokuKobetsuKingaku11, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(12)", Strings.RSetFormat(row.HonsokuKobetsuKingaku12, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(13)", Strings.RSetFormat(row.HonsokuKobetsuKingaku13, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(14)", Strings.RSetFormat(row.HonsokuKobetsuKingaku14, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(15)", Strings.RSetFormat(row.HonsokuKobetsuKingaku15, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(16)", Strings.RSetFormat(row.HonsokuKobetsuKingaku16, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(17)", Strings.RSetFormat(row.HonsokuKobetsuKingaku17, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(18)", Strings.RSetFormat(row.HonsokuKobetsuKingaku18, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kobetsu(19)", Strings.RSetFormat(row.HonsokuKobetsuKingaku19, "##,###,###,###,###", 20, minusReplacement));
			if (row.HonsokuKobetsuUriageRate20 != 0m)
			{
				report.Text("Kobetsu(20)", string.Format("{0}%", Strings.RSetFormat(row.HonsokuKobetsuUriageRate20, "##0.00", 6)));
			}
			// The Ikkatsu cells repeat that layout from the HonsokuIkkatsu columns.
			report.Text("Ikkatsu(1)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku1, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(2)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku2, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(3)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku3, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(4)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku4, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(5)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku5, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(6)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku6, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(7)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku7, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(8)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku8, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(9)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku9, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(10)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku10, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(11)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku11, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(12)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku12, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(13)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku13, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(14)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku14, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(15)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku15, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(16)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku16, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(17)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku17, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(18)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku18, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Ikkatsu(19)", Strings.RSetFormat(row.HonsokuIkkatsuKingaku19, "##,###,###,###,###", 20, minusReplacement));
			if (row.HonsokuIkkatsuUriageRate20 != 0m)
			{
				report.Text("Ikkatsu(20)", string.Format("{0}%", Strings.RSetFormat(row.HonsokuIkkatsuUriageRate20, "##0.00", 6)));
			}
			// The Kani amounts and rate come from columns without the Honsoku prefix but follow
			// the same layout.
			report.Text("Kani(1)", Strings.RSetFormat(row.KaniKingaku1, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(2)", Strings.RSetFormat(row.KaniKingaku2, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(3)", Strings.RSetFormat(row.KaniKingaku3, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(4)", Strings.RSetFormat(row.KaniKingaku4, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(5)", Strings.RSetFormat(row.KaniKingaku5, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(6)", Strings.RSetFormat(row.KaniKingaku6, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(7)", Strings.RSetFormat(row.KaniKingaku7, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(8)", Strings.RSetFormat(row.KaniKingaku8, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(9)", Strings.RSetFormat(row.KaniKingaku9, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(10)", Strings.RSetFormat(row.KaniKingaku10, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(11)", Strings.RSetFormat(row.KaniKingaku11, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(12)", Strings.RSetFormat(row.KaniKingaku12, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(13)", Strings.RSetFormat(row.KaniKingaku13, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(14)", Strings.RSetFormat(row.KaniKingaku14, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(15)", Strings.RSetFormat(row.KaniKingaku15, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(16)", Strings.RSetFormat(row.KaniKingaku16, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(17)", Strings.RSetFormat(row.KaniKingaku17, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(18)", Strings.RSetFormat(row.KaniKingaku18, "##,###,###,###,###", 20, minusReplacement));
			report.Text("Kani(19)", Strings.RSetFormat(row.KaniKingaku19, "##,###,###,###,###", 20, minusReplacement));
			if (row.KaniUriageRate20 != 0m)
			{
				report.Text("Kani(20)", string.Format("{0}%", Strings.RSetFormat(row.KaniUriageRate20, "##0.00", 6)));
			}
			// NiwariZeigaku is written only when NiwaritokureiHyojiKbn is true; otherwise the cell
			// is left untouched.
			if (row.NiwaritokureiHyojiKbn)
			{
				report.Text("NiwariZeigaku", Strings.RSetFormat(row.NiwaritokureiKingaku, "##,###,###,###,###", 20, minusReplacement));
			}
			// The KobetsuWariai note is built only when the Zengaku rate is nonzero. In that case
			// the field is always written, and it is an empty string if neither condition below
			// holds.
			if (row.HonsokuZengakuUriageRate20 != 0m)
			{
				string message = string.Empty;
				bool hasMessage = false;
				// Example: Zengaku amounts 16 and 17 of 300,000,000 and 250,000,000 sum to
				// 550,000,000, which is above 500,000,000, so the note appears even at a rate of
				// 98. A sum of 400,000,000 with a rate of 94.5 also triggers it. The text says
				// full deduction cannot be chosen because taxable sales exceed 500 million yen or
				// the taxable sales ratio is below 95%.
				if (row.HonsokuZengakuKingaku16 + row.HonsokuZengakuKingaku17 > 500000000m || row.HonsokuZengakuUriageRate20 < 95m)
				{
					message = "※課税売上高が5億円超、または、課税売上割合が95%未満のため、全額控除は選択できません。";
					hasMessage = true;
				}
				// A nonzero JunzuruWariai adds a sentence showing that ratio with two decimals,
				// stating that the Kobetsu calculation uses it in place of the taxable sales
				// ratio. A CRLF separates it from the first sentence only when that sentence is
				// present.
				if (row.JunzuruWariai != 0m)
				{
					if (hasMessage)
					{
						message += "\r\n";
					}
					message += $"※個別対応方式の計算は課税売上割合に準ずる割合（{Strings.RSetFormat(row.JunzuruWariai, "#0.00", 5)}%）を使用しています。";
				}
				report.Text("KobetsuWariai", message);
			}
		}
	}
}
