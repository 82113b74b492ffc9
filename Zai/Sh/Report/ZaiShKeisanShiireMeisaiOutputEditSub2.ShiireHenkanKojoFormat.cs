/*
 * Fills a subreport for one ZeiritsuKbn value with data from the parent report's customInfo data
 * set. At report start, the C_ZaiShKeisanShiireKamotsuOutputGokei table is filtered on
 * OutputZeiritsuKbn. The matching rows become the DataSource, and the first matching row is kept
 * in dr. The same step builds a rate label string into zeiritsuFormat and a number pattern into
 * outputFormat. Each section Format handler then copies columns of dr into its controls, setting
 * OutputFormat before Value. OutputZeiritsuKbn must be set before the report runs, because every
 * handler depends on the state that ReportStart leaves behind.
 */
#region Imports

using System;
using System.Windows.Forms;

using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.Document;
using GrapeCity.ActiveReports.Document.Section;

using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Zai.Fw.Report;

#endregion //Imports

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public partial class ZaiShKeisanShiireMeisaiOutputEditSub2 : ZaiFwAREditBase
	{
        #region 税率区分

        /// <summary>
        /// 出力ページの対象となる税率区分（Subreport用）
        /// </summary>
        public string OutputZeiritsuKbn
        {
            // ReportStart reads this value to build both row filters, so it must be assigned
            // before the subreport starts. A later assignment does not change DataSource or dr,
            // which are already set by then.
            get { return m_OutputZeiritsuKbn; }
            // The value is placed inside single quotes in a DataTable.Select filter, so it is
            // compared as a string against the ZeiritsuKbn column of the parent's table.
            set { m_OutputZeiritsuKbn = value; }
        }

        #endregion // 税率区分


        #region 明細部の行数

        /// <summary>
        /// 明細部の行数
        /// </summary>
        public int DetailCount
        {
            // Read-only: it returns m_DetailCount as stored and offers no setter.
            get { return m_DetailCount; }
        }

        #endregion // 明細部の行数

        #region イベント

        /// <summary>
        /// Runs once before any section is formatted. It prepares the state the Format handlers
        /// below read: outputFormat, customInfo, DataSource, dr and, when a rate is present,
        /// zeiritsuFormat. If it throws, none of the later handlers have a row to read.
        /// </summary>
        private void ZaiShKeisanShiireMeisaiOutputEditSub2_ReportStart(object sender, EventArgs e)
        {
            this.IsKougoColorPrint = false;

            // Cached once and reused for every amount control. If the pattern is applied as a .NET
            // custom numeric format, 1234567 prints as 1,234,567, and an amount of 0 prints as an
            // empty string because the pattern has no 0 placeholder.
            outputFormat = GetOutputFormat("#,###");

            // The direct cast throws InvalidCastException if this subreport is hosted by a report
            // of another type. A null ParentReport passes the cast as null and makes the next line
            // throw NullReferenceException.
            ZaiShKeisanShiireMeisaiOutputEditSub reportParent = (ZaiShKeisanShiireMeisaiOutputEditSub)this.ParentReport;

            // The data set comes from the parent's customInfo rather than being built here, so the
            // parent must have filled KeisanShiireKamotsuOutputGokeiDs before this subreport
            // starts.
            customInfo = reportParent.customInfo;

			// データソース設定
			this.DataSource = ((CZaiShKeisanShiireKamotsuOutputGokeiData.C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable)customInfo.KeisanShiireKamotsuOutputGokeiDs.C_ZaiShKeisanShiireKamotsuOutputGokei).Select(string.Format("ZeiritsuKbn = '{0}'",m_OutputZeiritsuKbn));

            // Runs the same filter a second time and keeps element [0], the first matching row. If
            // no row has the given ZeiritsuKbn, the indexer throws IndexOutOfRangeException, so
            // the subreport should only be started for a rate class present in the table. When
            // several rows match, only the first one feeds the handlers, because they read dr and
            // not the current record.
            dr = (CZaiShKeisanShiireKamotsuOutputGokeiData.C_ZaiShKeisanShiireKamotsuOutputGokeiRow)((CZaiShKeisanShiireKamotsuOutputGokeiData.C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable)customInfo.KeisanShiireKamotsuOutputGokeiDs.C_ZaiShKeisanShiireKamotsuOutputGokei).Select(string.Format("ZeiritsuKbn = '{0}'", m_OutputZeiritsuKbn))[0];
            
            // When Zeiritsu is null, zeiritsuFormat is not assigned here, so the rate labels in
            // every group header get whatever value the field already held.
            if(!dr.IsZeiritsuNull())
            {
                // Joins an optional 軽 prefix, the rate with exactly one decimal, and a trailing ％.
                // For example, a Zeiritsu of 8 with IsReducedTax true gives 軽8.0％, and 10 with
                // IsReducedTax false gives 10.0％.
                zeiritsuFormat = string.Format("{0}{1:0.0}％", (dr.IsReducedTax ? "軽" : ""), dr.Zeiritsu);
            }
		}

        /// <summary>
        /// Fills the detail band from dr, not from the current data source record. Each detail line
        /// therefore shows the rate and KojoShohizeigaku of the first matching row.
        /// </summary>
        private void Detail_Format(object sender, EventArgs e)
        {
            // Fetched on every call instead of being cached like outputFormat. Under .NET custom
            // numeric rules, 0.0# keeps one or two decimals, so 8 shows as 8.0 and 7.25 as 7.25.
            // The full-width ％ is not the ASCII percent specifier, so if the pattern is applied
            // unchanged, the ％ is printed as text and the value is not multiplied by 100.
            this.Zeiritsu.OutputFormat = this.GetOutputFormat("0.0#％");
            
            // A null NationalTexRate leaves the control's Value as it was, so the control keeps
            // whatever it held before this event.
            if(!dr.IsNationalTexRateNull())
            {
                this.Zeiritsu.Value = dr.NationalTexRate;
            }

            this.KojoShohizeiGaku.OutputFormat = this.outputFormat;
            // Unlike NationalTexRate, this column is read with no Is…Null check first. In a
            // generated typed data set row, reading a DBNull column this way throws
            // StrongTypingException, and the same holds for every amount column read in the group
            // headers.
            this.KojoShohizeiGaku.Value = dr.KojoShohizeigaku;
        }

        /// <summary>
        /// Fills the 仕入 block from dr. Two labels get the zeiritsuFormat text, the third gets
        /// NationalTexRate as a number, and fifteen amount controls each get outputFormat and one
        /// column of dr. Each GroupHeader2 handler below repeats this layout of three labels and
        /// fifteen amounts, with a different name stem.
        /// </summary>
        private void GroupHeader1_Format(object sender, EventArgs e)
        {
            // Labels 1 and 2 show the prebuilt text, such as 軽8.0％, while label 3 shows a number
            // that the control formats. The two can differ, since zeiritsuFormat comes from
            // Zeiritsu and label 3 from NationalTexRate.
            this.ShiireZeiritsu1.Value = zeiritsuFormat;
            this.ShiireZeiritsu2.Value = zeiritsuFormat;
            // The pattern is set before the null check, so the control carries it even when the
            // check below assigns no value.
            this.ShiireZeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            if(!dr.IsNationalTexRateNull())
            {
                this.ShiireZeiritsu3.Value = dr.NationalTexRate;
            }

            #region 仕入げんさん

            // The first nine controls combine a Kazei, Hikazei or combined prefix with a Zeinuki,
            // Zeikomi or Shohizei part. Each takes the dr column built from the same parts, so a
            // new control should follow the same pairing.
            this.ShiireKazeiZeinuki.OutputFormat = this.outputFormat;
            this.ShiireKazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiShiire;

            this.ShiireKazeiZeikomi.OutputFormat = this.outputFormat;
            this.ShiireKazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiShiire;

            this.ShiireKazeiShohizei.OutputFormat = this.outputFormat;
            this.ShiireKazeiShohizei.Value = dr.ShohizeiKazeiShiire;

            this.ShiireHikazeiZeinuki.OutputFormat = this.outputFormat;
            this.ShiireHikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiShiire;

            this.ShiireHikazeiZeikomi.OutputFormat = this.outputFormat;
            this.ShiireHikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiShiire;

            this.ShiireHikazeiShohizei.OutputFormat = this.outputFormat;
            this.ShiireHikazeiShohizei.Value = dr.ShohizeiHiKazeiShiire;

            // These three combined controls read columns that join Kazei and HiKazei, or HiKaazei,
            // in their names. Copy the column spelling from the data set exactly when editing.
            this.ShiireZeinuki.OutputFormat = this.outputFormat;
            this.ShiireZeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiShiire;

            this.ShiireZeikomi.OutputFormat = this.outputFormat;
            this.ShiireZeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiShiire;

            this.ShiireShohizei.OutputFormat = this.outputFormat;
            this.ShiireShohizei.Value = dr.ShohizeiKazeiHiKazeiShiire;

            // The six Gokei controls from here on show totals read straight from dr. Nothing in
            // this class adds up the figures above, so any total printed is the one stored in the
            // data set.
            this.ShiireKazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.ShiireKazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiShiire;

            this.ShiireHikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.ShiireHikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiShiire;

            this.ShiireZeikomiGokei.OutputFormat = this.outputFormat;
            this.ShiireZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiShiire;

            this.ShiireKazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.ShiireKazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiShiire;

            this.ShiireHikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.ShiireHikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiShiire;

            this.ShiireShohizeiGokei.OutputFormat = this.outputFormat;
            // The Shiire block and every Kojo block take their last total from a
            // ShohizeigakuKazeiHiKa… column. The Henkan blocks use ShohizeigakuKazeiHiKazei…
            // instead.
            this.ShiireShohizeiGokei.Value =  dr.ShohizeigakuKazeiHiKaShiire;
            #endregion
        }
        
        /// <summary>
        /// Fills the Henkan block with the same layout, reading the columns that end in Henkan.
        /// Like the other headers, it reads the single row dr, so every value here belongs to the
        /// rate class in OutputZeiritsuKbn.
        /// </summary>
        private void GroupHeader2_Format(object sender, EventArgs e)
        {
            this.HenkanZeiritsu1.Value = zeiritsuFormat;
            this.HenkanZeiritsu2.Value = zeiritsuFormat;

            // As in the Shiire block, the number pattern is set before the null check, so an empty
            // rate still carries the pattern.
            this.HenkanZeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            // A null NationalTexRate leaves label 3 with its earlier value, while labels 1 and 2
            // still show zeiritsuFormat.
            if(!dr.IsNationalTexRateNull())
            {
                this.HenkanZeiritsu3.Value = dr.NationalTexRate;
            }

            #region 返品げんさん

            // Each control gets its OutputFormat just before its Value, in the same order as the
            // Shiire block, so the two blocks can be compared line by line.
            this.HenkanKazeiZeinuki.OutputFormat = this.outputFormat;
            this.HenkanKazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiHenkan;

            this.HenkanKazeiZeikomi.OutputFormat = this.outputFormat;
            this.HenkanKazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiHenkan;

            this.HenkanKazeiShohizei.OutputFormat = this.outputFormat;
            this.HenkanKazeiShohizei.Value = dr.ShohizeiKazeiHenkan;

            this.HenkanHikazeiZeinuki.OutputFormat = this.outputFormat;
            this.HenkanHikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiHenkan;

            this.HenkanHikazeiZeikomi.OutputFormat = this.outputFormat;
            this.HenkanHikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiHenkan;

            this.HenkanHikazeiShohizei.OutputFormat = this.outputFormat;
            this.HenkanHikazeiShohizei.Value = dr.ShohizeiHiKazeiHenkan;

            this.HenkanZeinuki.OutputFormat = this.outputFormat;
            this.HenkanZeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiHenkan;

            this.HenkanZeikomi.OutputFormat = this.outputFormat;
            this.HenkanZeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiHenkan;

            this.HenkanShohizei.OutputFormat = this.outputFormat;
            this.HenkanShohizei.Value = dr.ShohizeiKazeiHiKazeiHenkan;

            // Totals again come directly from the ZeikomiKingaku… and Shohizeigaku… columns of dr,
            // not from sums of the controls above.
            this.HenkanKazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.HenkanKazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHenkan;

            this.HenkanHikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.HenkanHikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiHenkan;
            
            this.HenkanZeikomiGokei.OutputFormat = this.outputFormat;
            this.HenkanZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiHenkan;

            this.HenkanKazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.HenkanKazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiHenkan;

            this.HenkanHikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.HenkanHikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiHenkan;

            this.HenkanShohizeiGokei.OutputFormat = this.outputFormat;
            this.HenkanShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKazeiHenkan;
            #endregion
        }

        /// <summary>
        /// Fills the Kojo80 block, with both the controls and the dr columns carrying the Kojo80
        /// stem. The 80 is only part of the identifiers and is not used in any calculation here.
        /// </summary>
        private void GroupHeader2_1_Format(object sender, EventArgs e)
        {
            // Both labels get the same zeiritsuFormat string built once in ReportStart. A null
            // Zeiritsu there leaves them with the field's earlier content.
            this.lblKojo80Zeiritsu1.Value = zeiritsuFormat;
            this.lblKojo80Zeiritsu2.Value = zeiritsuFormat;

            this.lblKojo80Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            // Same null guard as in the other headers. Only label 3 depends on NationalTexRate.
            if (!dr.IsNationalTexRateNull())
            {
                this.lblKojo80Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 控除げんさん

            // The nine grid amounts use the same Kazei, Hikazei and combined pairing as the Shiire
            // block, with the Kojo80 suffix on every column.
            this.Kojo80KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo80KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiKojo80;

            this.Kojo80KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo80KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiKojo80;

            this.Kojo80KazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo80KazeiShohizei.Value = dr.ShohizeiKazeiKojo80;

            this.Kojo80HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo80HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiKojo80;

            this.Kojo80HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo80HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiKojo80;

            this.Kojo80HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo80HikazeiShohizei.Value = dr.ShohizeiHiKazeiKojo80;

            this.Kojo80Zeinuki.OutputFormat = this.outputFormat;
            this.Kojo80Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiKojo80;

            this.Kojo80Zeikomi.OutputFormat = this.outputFormat;
            this.Kojo80Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiKojo80;

            this.Kojo80Shohizei.OutputFormat = this.outputFormat;
            this.Kojo80Shohizei.Value = dr.ShohizeiKazeiHiKazeiKojo80;

            // Totals for the Kojo80 block, read as stored in dr.
            this.Kojo80KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo80KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiKojo80;

            this.Kojo80HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo80HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiKojo80;

            this.Kojo80ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo80ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiKojo80;

            this.Kojo80KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo80KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiKojo80;

            this.Kojo80HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo80HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiKojo80;

            this.Kojo80ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo80ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKaKojo80;
            #endregion
        }

        /// <summary>
        /// Fills the Henkan80 block with the same labels and amounts, taking every column with the
        /// Henkan80 suffix from the first matching row.
        /// </summary>
        private void GroupHeader2_2_Format(object sender, EventArgs e)
        {
            this.lblHenkan80Zeiritsu1.Value = zeiritsuFormat;
            this.lblHenkan80Zeiritsu2.Value = zeiritsuFormat;

            // Fetched again on each call. The result depends only on the fixed pattern passed in.
            this.lblHenkan80Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            if (!dr.IsNationalTexRateNull())
            {
                this.lblHenkan80Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 返品げんさん

            // Grid amounts for the Henkan80 block, each paired with the dr column of the same
            // parts plus Henkan80.
            this.Henkan80KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Henkan80KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiHenkan80;

            this.Henkan80KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Henkan80KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiHenkan80;

            this.Henkan80KazeiShohizei.OutputFormat = this.outputFormat;
            this.Henkan80KazeiShohizei.Value = dr.ShohizeiKazeiHenkan80;

            this.Henkan80HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Henkan80HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiHenkan80;

            this.Henkan80HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Henkan80HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiHenkan80;

            this.Henkan80HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Henkan80HikazeiShohizei.Value = dr.ShohizeiHiKazeiHenkan80;

            this.Henkan80Zeinuki.OutputFormat = this.outputFormat;
            this.Henkan80Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiHenkan80;

            this.Henkan80Zeikomi.OutputFormat = this.outputFormat;
            this.Henkan80Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiHenkan80;

            this.Henkan80Shohizei.OutputFormat = this.outputFormat;
            this.Henkan80Shohizei.Value = dr.ShohizeiKazeiHiKazeiHenkan80;

            // Totals read directly from dr. The last one uses the ShohizeigakuKazeiHiKazei… form,
            // like the other Henkan blocks.
            this.Henkan80KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan80KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHenkan80;

            this.Henkan80HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan80HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiHenkan80;

            this.Henkan80ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan80ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiHenkan80;

            this.Henkan80KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan80KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiHenkan80;

            this.Henkan80HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan80HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiHenkan80;

            this.Henkan80ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan80ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKazeiHenkan80;
            #endregion
        }

        /// <summary>
        /// Fills the Kojo50 block with the same layout, taking the Kojo50 columns of dr.
        /// </summary>
        private void GroupHeader2_3_Format(object sender, EventArgs e)
        {
            this.lblKojo50Zeiritsu1.Value = zeiritsuFormat;
            this.lblKojo50Zeiritsu2.Value = zeiritsuFormat;

            this.lblKojo50Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            // A null NationalTexRate leaves label 3 with its earlier value, as in every header.
            if (!dr.IsNationalTexRateNull())
            {
                this.lblKojo50Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 控除げんさん

            // Grid amounts for the Kojo50 block, following the Kazei, Hikazei and combined order
            // used above.
            this.Kojo50KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo50KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiKojo50;

            this.Kojo50KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo50KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiKojo50;

            this.Kojo50KazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo50KazeiShohizei.Value = dr.ShohizeiKazeiKojo50;

            this.Kojo50HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo50HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiKojo50;

            this.Kojo50HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo50HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiKojo50;

            this.Kojo50HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo50HikazeiShohizei.Value = dr.ShohizeiHiKazeiKojo50;

            this.Kojo50Zeinuki.OutputFormat = this.outputFormat;
            this.Kojo50Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiKojo50;

            this.Kojo50Zeikomi.OutputFormat = this.outputFormat;
            this.Kojo50Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiKojo50;

            this.Kojo50Shohizei.OutputFormat = this.outputFormat;
            this.Kojo50Shohizei.Value = dr.ShohizeiKazeiHiKazeiKojo50;

            // Kojo50 totals come from dr as stored. The last one uses the ShohizeigakuKazeiHiKa…
            // form of the Kojo blocks.
            this.Kojo50KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo50KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiKojo50;

            this.Kojo50HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo50HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiKojo50;

            this.Kojo50ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo50ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiKojo50;

            this.Kojo50KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo50KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiKojo50;

            this.Kojo50HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo50HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiKojo50;

            this.Kojo50ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo50ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKaKojo50;
            #endregion
        }

        /// <summary>
        /// Fills the Henkan50 block with the same layout, taking the Henkan50 columns of dr.
        /// </summary>
        private void GroupHeader2_4_Format(object sender, EventArgs e)
        {
            this.lblHenkan50Zeiritsu1.Value = zeiritsuFormat;
            this.lblHenkan50Zeiritsu2.Value = zeiritsuFormat;

            this.lblHenkan50Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            // Same guard on NationalTexRate as in the other headers.
            if (!dr.IsNationalTexRateNull())
            {
                this.lblHenkan50Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 返品げんさん

            // Grid amounts for the Henkan50 block, in the same order as the other Henkan blocks.
            this.Henkan50KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Henkan50KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiHenkan50;

            this.Henkan50KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Henkan50KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiHenkan50;

            this.Henkan50KazeiShohizei.OutputFormat = this.outputFormat;
            this.Henkan50KazeiShohizei.Value = dr.ShohizeiKazeiHenkan50;

            this.Henkan50HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Henkan50HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiHenkan50;

            this.Henkan50HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Henkan50HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiHenkan50;

            this.Henkan50HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Henkan50HikazeiShohizei.Value = dr.ShohizeiHiKazeiHenkan50;

            this.Henkan50Zeinuki.OutputFormat = this.outputFormat;
            this.Henkan50Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiHenkan50;

            this.Henkan50Zeikomi.OutputFormat = this.outputFormat;
            this.Henkan50Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiHenkan50;

            this.Henkan50Shohizei.OutputFormat = this.outputFormat;
            this.Henkan50Shohizei.Value = dr.ShohizeiKazeiHiKazeiHenkan50;

            // Henkan50 totals read directly from dr, with no arithmetic in this handler.
            this.Henkan50KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan50KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHenkan50;

            this.Henkan50HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan50HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiHenkan50;

            this.Henkan50ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan50ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiHenkan50;

            this.Henkan50KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan50KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiHenkan50;

            this.Henkan50HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan50HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiHenkan50;

            this.Henkan50ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan50ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKazeiHenkan50;
            #endregion
        }

        /// <summary>
        /// Fills the Kojo70 block with the same layout, taking the Kojo70 columns of dr.
        /// </summary>
        private void GroupHeader2_5_Format(object sender, EventArgs e)
        {
            this.lblKojo70Zeiritsu1.Value = zeiritsuFormat;
            this.lblKojo70Zeiritsu2.Value = zeiritsuFormat;

            // Same rate pattern as the other third labels, so all rate numbers in the report share
            // one format.
            this.lblKojo70Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            if (!dr.IsNationalTexRateNull())
            {
                this.lblKojo70Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 控除げんさん

            // Grid amounts for the Kojo70 block, each formatted with the outputFormat cached at
            // report start.
            this.Kojo70KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo70KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiKojo70;

            this.Kojo70KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo70KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiKojo70;

            this.Kojo70KazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo70KazeiShohizei.Value = dr.ShohizeiKazeiKojo70;

            this.Kojo70HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo70HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiKojo70;

            this.Kojo70HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo70HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiKojo70;

            this.Kojo70HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo70HikazeiShohizei.Value = dr.ShohizeiHiKazeiKojo70;

            this.Kojo70Zeinuki.OutputFormat = this.outputFormat;
            this.Kojo70Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiKojo70;

            this.Kojo70Zeikomi.OutputFormat = this.outputFormat;
            this.Kojo70Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiKojo70;

            this.Kojo70Shohizei.OutputFormat = this.outputFormat;
            this.Kojo70Shohizei.Value = dr.ShohizeiKazeiHiKazeiKojo70;

            // Kojo70 totals, read as stored. The last one uses the ShohizeigakuKazeiHiKa… form.
            this.Kojo70KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo70KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiKojo70;

            this.Kojo70HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo70HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiKojo70;

            this.Kojo70ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo70ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiKojo70;

            this.Kojo70KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo70KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiKojo70;

            this.Kojo70HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo70HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiKojo70;

            this.Kojo70ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo70ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKaKojo70;
            #endregion
        }

        /// <summary>
        /// Fills the Henkan70 block with the same layout, taking the Henkan70 columns of dr.
        /// </summary>
        private void GroupHeader2_6_Format(object sender, EventArgs e)
        {
            this.lblHenkan70Zeiritsu1.Value = zeiritsuFormat;
            this.lblHenkan70Zeiritsu2.Value = zeiritsuFormat;

            this.lblHenkan70Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            // A null NationalTexRate leaves label 3 as it was before this event.
            if (!dr.IsNationalTexRateNull())
            {
                this.lblHenkan70Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 返品げんさん

            // Grid amounts for the Henkan70 block, in the same order as the other Henkan blocks.
            this.Henkan70KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Henkan70KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiHenkan70;

            this.Henkan70KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Henkan70KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiHenkan70;

            this.Henkan70KazeiShohizei.OutputFormat = this.outputFormat;
            this.Henkan70KazeiShohizei.Value = dr.ShohizeiKazeiHenkan70;

            this.Henkan70HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Henkan70HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiHenkan70;

            this.Henkan70HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Henkan70HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiHenkan70;

            this.Henkan70HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Henkan70HikazeiShohizei.Value = dr.ShohizeiHiKazeiHenkan70;

            this.Henkan70Zeinuki.OutputFormat = this.outputFormat;
            this.Henkan70Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiHenkan70;

            this.Henkan70Zeikomi.OutputFormat = this.outputFormat;
            this.Henkan70Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiHenkan70;

            this.Henkan70Shohizei.OutputFormat = this.outputFormat;
            this.Henkan70Shohizei.Value = dr.ShohizeiKazeiHiKazeiHenkan70;

            // Henkan70 totals come directly from dr and are not recomputed here.
            this.Henkan70KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan70KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHenkan70;

            this.Henkan70HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan70HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiHenkan70;

            this.Henkan70ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Henkan70ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiHenkan70;

            this.Henkan70KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan70KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiHenkan70;

            this.Henkan70HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan70HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiHenkan70;

            this.Henkan70ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Henkan70ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKazeiHenkan70;
            #endregion
        }

        /// <summary>
        /// Fills the Kojo30 block, the last group header handled here, with the same layout and the
        /// Kojo30 columns of dr.
        /// </summary>
        private void GroupHeader2_7_Format(object sender, EventArgs e)
        {
            this.lblKojo30Zeiritsu1.Value = zeiritsuFormat;
            this.lblKojo30Zeiritsu2.Value = zeiritsuFormat;

            this.lblKojo30Zeiritsu3.OutputFormat = this.GetOutputFormat("0.0#％");

            // Same null guard as the earlier headers. Labels 1 and 2 are unaffected by it.
            if (!dr.IsNationalTexRateNull())
            {
                this.lblKojo30Zeiritsu3.Value = dr.NationalTexRate;
            }

            #region 控除げんさん

            // Grid amounts for the Kojo30 block, each paired with the dr column of the same parts
            // plus Kojo30.
            this.Kojo30KazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo30KazeiZeinuki.Value = dr.ZeinukiTorihikiKazeiKojo30;

            this.Kojo30KazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo30KazeiZeikomi.Value = dr.ZeikomiTorihikiKazeiKojo30;

            this.Kojo30KazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo30KazeiShohizei.Value = dr.ShohizeiKazeiKojo30;

            this.Kojo30HikazeiZeinuki.OutputFormat = this.outputFormat;
            this.Kojo30HikazeiZeinuki.Value = dr.ZeinukiTorihikiHiKaazeiKojo30;

            this.Kojo30HikazeiZeikomi.OutputFormat = this.outputFormat;
            this.Kojo30HikazeiZeikomi.Value = dr.ZeikomiTorihikiHiKazeiKojo30;

            this.Kojo30HikazeiShohizei.OutputFormat = this.outputFormat;
            this.Kojo30HikazeiShohizei.Value = dr.ShohizeiHiKazeiKojo30;

            this.Kojo30Zeinuki.OutputFormat = this.outputFormat;
            this.Kojo30Zeinuki.Value = dr.ZeinukiTorihikiKazeiHiKaazeiKojo30;

            this.Kojo30Zeikomi.OutputFormat = this.outputFormat;
            this.Kojo30Zeikomi.Value = dr.ZeikomiTorihikiKazeiHiKazeiKojo30;

            this.Kojo30Shohizei.OutputFormat = this.outputFormat;
            this.Kojo30Shohizei.Value = dr.ShohizeiKazeiHiKazeiKojo30;

            // Kojo30 totals read directly from dr. The last one uses the ShohizeigakuKazeiHiKa…
            // form like the other Kojo blocks.
            this.Kojo30KazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo30KazeiZeikomiGokei.Value = dr.ZeikomiKingakuKazeiKojo30;

            this.Kojo30HikazeiZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo30HikazeiZeikomiGokei.Value = dr.ZeikomiKingakuHiKazeiKojo30;

            this.Kojo30ZeikomiGokei.OutputFormat = this.outputFormat;
            this.Kojo30ZeikomiGokei.Value = dr.ZeikomiKingakuKazeiHiKazeiKojo30;

            this.Kojo30KazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo30KazeiShohizeiGokei.Value = dr.ShohizeigakuKazeiKojo30;

            this.Kojo30HikazeiShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo30HikazeiShohizeiGokei.Value = dr.ShohizeigakuHiKazeiKojo30;

            this.Kojo30ShohizeiGokei.OutputFormat = this.outputFormat;
            this.Kojo30ShohizeiGokei.Value = dr.ShohizeigakuKazeiHiKaKojo30;
            #endregion
        }
        #endregion #イベント
    }
}
