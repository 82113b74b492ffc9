/*
 * Fills a sub-report's detail band with the totals rows that belong to the parent report's current
 * detail record. ReportStart reads that record's RenBan from the parent, copies the matching rows
 * of the first table in JigyokubunbetsuOutputGokei1Ds into an empty clone and binds the clone as
 * the data source. Each Detail_Format call reads the clone row at m_currentDetailSourceRowIndex,
 * moves its numbered columns into controls of the same name and toggles labels, brackets and
 * texts. It then advances the index, so that field must match the engine's record order. ReportEnd
 * drops the clone, and the next ReportStart builds a new one.
 */
using System;
using System.Data;
using System.Data.OleDb;
using Microsoft.VisualBasic;
using GrapeCity.ActiveReports.Data;
using GrapeCity.ActiveReports.SectionReportModel;
using ExcelCreator2;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Sh.Data;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public partial class ZaiShJigyokubunbetsuOutputEditSub : ZaiFwAREditBase
	{
		/// <summary>
		/// Gives the height of the Detail section so that callers can read the band size without
		/// reaching into the section.
		/// </summary>
		public float DetailHeight
		{
			get
			{
				return Detail.Height;
			}
		}

		#region ZaiShJigyokubunbetsuOutputEditSub_ReportStart メソッド

		private void ZaiShJigyokubunbetsuOutputEditSub_ReportStart(object sender, EventArgs e)
		{
			// Turns off the base class's IsKougoColorPrint setting before any data is bound.
			this.IsKougoColorPrint = false;

			ZaiShJigyokubunbetsuOutputResultData jigyokubunbetsuOutputResultData;
			// This cast throws InvalidCastException if the sub-report is hosted by any parent
			// other than ZaiShJigyokubunbetsuOutputEdit.
			global::Jalnorex.Ixvorio.Zai.Sh.Report.ZaiShJigyokubunbetsuOutputEdit jigyokubunbetsuOutput = (global::Jalnorex.Ixvorio.Zai.Sh.Report.ZaiShJigyokubunbetsuOutputEdit)this.ParentReport;
			jigyokubunbetsuOutputResultData = jigyokubunbetsuOutput.OutputResultData;

			// The parent has already moved its index past the row it is formatting, so subtracting
			// 1 selects that row: an index of 3 reads row 2. An index of 0 would give -1 and
			// throw.
			int renBanNo = Convert.ToInt32(jigyokubunbetsuOutputResultData.JigyokubunbetsuOutputMeisaiDs.Tables[0].Rows[jigyokubunbetsuOutput.CurrentMeisaiSourceRowIndex - 1]["RenBan"]);
			DataRow[] gokei2Rows;

			// Clone copies only the schema, so the source starts empty and receives just the rows
			// whose RenBan matches. The number is put straight into the Select filter text, for
			// example "RenBan = 7".
			reportDataSource = jigyokubunbetsuOutputResultData.JigyokubunbetsuOutputGokei1Ds.Tables[0].Clone();
			gokei2Rows = jigyokubunbetsuOutputResultData.JigyokubunbetsuOutputGokei1Ds.Tables[0].Select(string.Format("RenBan = {0}", renBanNo));
			foreach (DataRow row in gokei2Rows)
			{
				reportDataSource.ImportRow(row);
			}

			this.DataSource = reportDataSource;

			// Resets the shared row index so that every run of the sub-report begins formatting at
			// the first imported row.
			m_currentDetailSourceRowIndex = 0;
			
		}
		#endregion

		#region ZaiShJigyokubunbetsuOutputEditSub_DataInitialize メソッド

		private void ZaiShJigyokubunbetsuOutputEditSub_DataInitialize(object sender, EventArgs e)
		{

		}
		#endregion

		#region Detail_Format メソッド

		private void Detail_Format(object sender, EventArgs e)
		{
			decimal uriagewariaivalue;
			// 現在の詳細行ソース
			DataRow dr = reportDataSource.Rows[m_currentDetailSourceRowIndex];

			//適用税率（期間）
			ZeiritsuKikan.Value = NullReplace.NStr(dr["UchiwakeTitle"]);

			// 税抜額、税込額
			TextBox kazeituriagenuki, kazeituriagekomi, hencurnuki, hencurkomi, curnuki, curkomi, hencurzeinuki, hencurzeikomi, curtext;
			TextBox curzeigakunuki, shohizei, shohizeitext;
			TextBox uriagewariai, uriagewariaitext;
			Label lblkojoshiire;

			// Columns 1 to 5 map one-to-one to controls with the same name and suffix. Values go
			// through NullReplace.NDec before display.
			for (int i = 1; i <= 5; i++)
			{
				//　左から　課税売上
				kazeituriagenuki = (TextBox)Detail.Controls["KazeiUriageNuki" + i];
				kazeituriagenuki.OutputFormat = GetOutputFormat("#,###");
				kazeituriagenuki.Value = NullReplace.NDec(dr["KazeiUriageNuki" + i]);

				kazeituriagekomi = (TextBox)Detail.Controls["KazeiUriageKomi" + i];
				kazeituriagekomi.OutputFormat = GetOutputFormat("#,###");
				kazeituriagekomi.Value = NullReplace.NDec(dr["KazeiUriageKomi" + i]);
			}

			// 税率 例）10.0％
			var strZeiritsuNN = string.Empty;
			Label lblKei;

			// Seven rate slots are filled, unlike the five of the amount groups.
			for (int i = 1; i <= 7; i++)
			{
				var txbZeiritsu = (TextBox)Detail.Controls["Zeiritsu" + i];
				strZeiritsuNN = NullReplace.NStr(dr["Zeiritsu" + i]);
				lblKei = (global::GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lblKei" + i];
				// An empty rate shows the lblKei label for that slot in place of a rate. Any text
				// hides it.
				if (string.Empty.Equals(strZeiritsuNN))
				{
					lblKei.Visible = true;
				}
				else
				{
					lblKei.Visible = false;
				}
				txbZeiritsu.Value = strZeiritsuNN;
			}

			// 返還等対価
			for (int i = 1; i <= 5; i++)
			{
				//　左から　税抜、税込
				hencurnuki = (TextBox)Detail.Controls["HenkanTaikaNuki" + i];
				hencurnuki.OutputFormat = GetOutputFormat("#,###");
				hencurnuki.Value = NullReplace.NDec(dr["HenkanTaikaNuki" + i]);

				hencurkomi = (TextBox)Detail.Controls["HenkanTaikaKomi" + i];
				hencurkomi.OutputFormat = GetOutputFormat("#,###");
				hencurkomi.Value = NullReplace.NDec(dr["HenkanTaikaKomi" + i]);

				hencurzeinuki = (TextBox)Detail.Controls["KazeiUriageZeinuki" + i];
				hencurzeinuki.OutputFormat = GetOutputFormat("#,###");
				hencurzeinuki.Value = NullReplace.NDec(dr["KazeiUriageZeinuki" + i]);

				hencurzeikomi = (TextBox)Detail.Controls["HenkanTaikaZeinuki" + i];
				hencurzeikomi.OutputFormat = GetOutputFormat("#,###");
				hencurzeikomi.Value = NullReplace.NDec(dr["HenkanTaikaZeinuki" + i]);
			}

			// 売上税額
			for (int i = 1; i <= 5; i++)
			{
				//　左から　税抜、税込
				curnuki = (TextBox)Detail.Controls["UriageZeigakuNuki" + i];
				curnuki.OutputFormat = GetOutputFormat("#,###");
				curnuki.Value = NullReplace.NDec(dr["UriageZeigakuNuki" + i]);

				curkomi = (TextBox)Detail.Controls["UriageZeigakuKomi" + i];
				curkomi.OutputFormat = GetOutputFormat("#,###");
				curkomi.Value = NullReplace.NDec(dr["UriageZeigakuKomi" + i]);

				//順次カッコの表示/非表示切替え
				var basename = "UriageZeigakuKakko" + i;
				TextBox kakko1 = (TextBox)this.Detail.Controls[basename + "1"];
				TextBox kakko2 = (TextBox)this.Detail.Controls[basename + "2"];

				// The pair of bracket boxes around a tax-included amount appears only when that
				// amount is nonzero. For example, 0 hides both, and 1200 shows both.
				if (NullReplace.NDec(dr["UriageZeigakuKomi" + i]) == 0)    //非表示
				{
					kakko1.Visible = false;
					kakko2.Visible = false;
				}
				else       //表示
				{
					kakko1.Visible = true;
					kakko2.Visible = true;
				}
			}

			// 返還等対価に係る税額
			for (int i = 1; i <= 5; i++)
			{
				//　左から　税抜、税込
				hencurzeinuki = (TextBox)Detail.Controls["HenkanZeigakuNuki" + i];
				hencurzeinuki.OutputFormat = GetOutputFormat("#,###");
				hencurzeinuki.Value = NullReplace.NDec(dr["HenkanZeigakuNuki" + i]);

				hencurzeikomi = (TextBox)Detail.Controls["HenkanZeigakuKomi" + i];
				hencurzeikomi.OutputFormat = GetOutputFormat("#,###");
				hencurzeikomi.Value = NullReplace.NDec(dr["HenkanZeigakuKomi" + i]);


				//順次カッコの表示/非表示切替え
				var basename = "HenkanZeigakuKakko" + i;
				TextBox kakko1 = (TextBox)this.Detail.Controls[basename + "1"];
				TextBox kakko2 = (TextBox)this.Detail.Controls[basename + "2"];

				// This uses the same bracket rule as above, keyed on HenkanZeigakuKomi.
				if (NullReplace.NDec(dr["HenkanZeigakuKomi" + i]) == 0)    //非表示
				{
					kakko1.Visible = false;
					kakko2.Visible = false;
				}
				else       //表示
				{
					kakko1.Visible = true;
					kakko2.Visible = true;
				}
			}

			// 課税売上高
			for (int i = 1; i <= 5; i++)
			{
				curzeigakunuki = (TextBox)this.Detail.Controls["KazeiUriage" + i];
				curzeigakunuki.OutputFormat = GetOutputFormat("#,###");
				curzeigakunuki.Value = NullReplace.NDec(dr["KazeiUriage" + i]);

				//売上線テキスト追加
				curtext = (TextBox)this.Detail.Controls["KazeiUriageText" + i];
				// A DBNull text column hides its box. Any other value is shown as-is, without
				// formatting.
				if (Information.IsDBNull(dr["KazeiUriageText" + i]))
				{
					curtext.Visible = false;
				}
				else
				{
					curtext.Visible = true;
					curtext.Value = dr["KazeiUriageText" + i];
				}
			}

			//消費税計算	   
			for (int i = 1; i <= 5; i++)
			{
				shohizei = (TextBox)Detail.Controls["Shohizei" + i];
				shohizei.OutputFormat = GetOutputFormat("#,###");
				shohizei.Value = NullReplace.NDec(dr["Shohizei" + i]);

				//消費税線テキスト追加
				shohizeitext = (TextBox)this.Detail.Controls["ShohizeiText" + i];
				// This uses the same null-hides rule as KazeiUriageText, here for the consumption
				// tax text boxes.
				if (Information.IsDBNull(dr["ShohizeiText" + i]))
				{
					shohizeitext.Visible = false;
				}
				else
				{
					shohizeitext.Visible = true;
					shohizeitext.Value = dr["ShohizeiText" + i];
				}
			}

			//売上割合 
			for (int i = 1; i <= 5; i++)
			{
				//売上割合 
				uriagewariai = (TextBox)Detail.Controls["UriageWariai" + i];
				uriagewariaivalue = 0;
				{
					uriagewariaivalue = NullReplace.NDec(dr["UriageWariai" + i]);
					// A zero ratio gets the "##.#" format and is shown through plain ToString. A
					// nonzero ratio is formatted to one decimal with a percent sign, so 12.345
					// becomes "12.3%".
					if (0 == uriagewariaivalue)
					{
						uriagewariai.OutputFormat = GetOutputFormat("##.#");
					}
					else
					{
						uriagewariai.OutputFormat = GetOutputFormat("#0.0");
					}
				}

				if (0 == NullReplace.NDec(dr["UriageWariai" + i]))
					uriagewariai.Value = NullReplace.NDec(dr["UriageWariai" + i]).ToString();
				else
					uriagewariai.Value = string.Format("{0:#0.0}", uriagewariaivalue) + "%";

				//割合線テキスト追加
				uriagewariaitext = (TextBox)this.Detail.Controls["UriageWariaiText" + i];
				// The ratio text box follows the same DBNull-hides rule.
				if (Information.IsDBNull(dr["UriageWariaiText" + i]))
				{
					uriagewariaitext.Visible = false;
				}
				else
				{
					uriagewariaitext.Visible = true;
					uriagewariaitext.Value = dr["UriageWariaiText" + i];
				}
			}

			//控除対象仕入
			KojoShiire1.OutputFormat = GetOutputFormat("#,###");
			// Only KojoShiire1 is written as a value here. Columns 2 to 5 are used below only to
			// decide label visibility.
			KojoShiire1.Value = NullReplace.NDec(dr["KojoShiire1"]);

			//ラベル表示/非表示        
			for (int i = 1; i <= 5; i++)
			{
				lblkojoshiire = (global::GrapeCity.ActiveReports.SectionReportModel.Label)Detail.Controls["lblKojoShiire" + i];
				// The first label is inverted: it shows when KojoShiire1 is null. Labels 2 to 5
				// show when their column has a value. For example, a null KojoShiire1 with a
				// non-null KojoShiire3 shows labels 1 and 3.
				if (i == 1)
				{
					if (!Information.IsDBNull(dr["KojoShiire" + i]))
					{
						lblkojoshiire.Visible = false;
					}
					else
					{
						lblkojoshiire.Visible = true;
					}
				}
				else
				{
					if (Information.IsDBNull(dr["KojoShiire" + i]))
					{
						lblkojoshiire.Visible = false;
					}
					else
					{
						lblkojoshiire.Visible = true;
					}
				}
			}
			// Line11's weight is set again on every detail pass rather than once at report start.
			SetLineWeight(Line11, FwkConst.LineWeight.Level2);

			// Moves to the next imported row for the following Detail_Format call. Without this
			// step, every detail would repeat row 0.
			m_currentDetailSourceRowIndex += 1;

		}
		#endregion

		#region ZaiShJigyokubunbetsuOutputEditSub_ReportEnd メソッド

		private void ZaiShJigyokubunbetsuOutputEditSub_ReportEnd(object sender, EventArgs e)
		{
			// Releases the clone after the run. ReportStart always rebuilds it, so no rows carry
			// over to the next parent record.
			reportDataSource = null;
		}
		#endregion
	}
}
