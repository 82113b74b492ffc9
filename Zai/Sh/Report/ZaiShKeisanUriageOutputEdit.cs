/*
 * Lays out and fills one period of the sales-side (売上) calculation report through ActiveReports
 * events. ReportStart reads the breakdown ID and period from the ZaiShKeisanOutputResultData in
 * OutputInfo.Customize and selects, for that pair, the first header row, the per-rate total table
 * and the detail rows; it also sets amount formats. DataInitialize binds the detail boxes to
 * columns of the same name. Each page header is filled from the cached row, detail rows use base
 * formatting, and the report footer sums gokei per column and detail TotalKingaku for the last
 * column. ReportEnd clears the cached data, so those references exist only during a run.
 */
using System;
using System.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using GrapeCity.ActiveReports.SectionReportModel;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// ZaiShKeisanUriageOutputEdit：計算書（売上）の1期間分。ZaiShKeisan*OutputEditControl が消費税内訳ID（ShohizeiUchiwakeID）と
    /// 分割期間（bunkatsuKikan）を ZaiShKeisanOutputResultData に設定して作り、その見出し・明細を出力する。
    /// </summary>
    public partial class ZaiShKeisanUriageOutputEdit : ZaiFwAREditBase
    {
        #region "部品の宣言"
        /// <summary>
        /// Assigning the section moves the PageHeader_Format subscription from the old object to
        /// the new one, so the designer assignment wires the event exactly once.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.PageHeader _PageHeader;
        private GrapeCity.ActiveReports.SectionReportModel.PageHeader PageHeader {
            get { return _PageHeader; }
            set {
                if ((_PageHeader != null))
                    _PageHeader.Format -= PageHeader_Format;
                _PageHeader = value;
                if ((_PageHeader != null))
                    _PageHeader.Format += PageHeader_Format;
            }
        }
        /// <summary>
        /// Same subscribe-on-assign pattern as PageHeader, here for Detail_Format.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Detail _Detail;
        private GrapeCity.ActiveReports.SectionReportModel.Detail Detail {
            get { return _Detail; }
            set {
                if ((_Detail != null))
                    _Detail.Format -= Detail_Format;
                _Detail = value;
                if ((_Detail != null))
                    _Detail.Format += Detail_Format;
            }
        }
        /// <summary>
        /// Same pattern for ReportFooter_Format, which writes every footer total.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.ReportFooter _ReportFooter;
        private GrapeCity.ActiveReports.SectionReportModel.ReportFooter ReportFooter {
            get { return _ReportFooter; }
            set {
                if ((_ReportFooter != null))
                    _ReportFooter.Format -= ReportFooter_Format;
                _ReportFooter = value;
                if ((_ReportFooter != null))
                    _ReportFooter.Format += ReportFooter_Format;
            }
        }
        /// <summary>
        /// No handler is attached to the page footer; it only adds 0.2 of empty height at each page
        /// bottom.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.PageFooter PageFooter;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ChohyoName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KomonsakiCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KomonsakiName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox FromGengo;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox FromYear;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox FromMonth;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox FromDay;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKara;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ToGengo;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ToYear;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ToMonth;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ToDay;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Page;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblPage;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamoku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeinukiTorihikiKingaku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeikomiTorihikiKingaku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblYushutsu;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHikazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHiKazeiYushutsu;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiUriagedaka;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTotalKingaku;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamokuCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HyojiName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiKingaku;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiKingaku;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Yushutsu;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Hikazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HiKazeiYushutsu;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriagedaka;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TotalKingaku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiKingakuGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiKingakuGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox YushutsuGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HiKazeiYushutsuGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriagedakaGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox TotalKingakuGokei;
        #endregion

        /// <summary>帳票データ（ReportStart で設定し ReportEnd で解放する）</summary>
        private ZaiShKeisanOutputResultData customInfo;

        /// <summary>見出し行（期間・顧問先・合計）</summary>
        private DataRow header;

        /// <summary>内訳・期間の税率別合計行（計算は見出し行の合計列を 0 に戻すので、合計はこちらから）</summary>
        private DataTable gokei;

        /// <summary>金額の項目</summary>
        private static readonly string[] kingakuFields = { "ZeinukiTorihikiKingaku", "ZeikomiTorihikiKingaku", "Yushutsu", "Hikazei", "HiKazeiYushutsu", "KazeiUriagedaka", "TotalKingaku" };

        /// <summary>合計の項目（見出し行の列）</summary>
        private static readonly string[] gokeiFields = { "ZeinukiTorihikiKingakuGokei", "ZeikomiTorihikiKingakuGokei", "YushutsuGokei", "HiKazeiGokei", "HiKazeiYushutsuGokei", "KazeiUriagedakaGokei" };

        /// <summary>
        /// The three report events are hooked before the sections exist; the Category assignment
        /// marks this as a Zei report.
        /// </summary>
        public ZaiShKeisanUriageOutputEdit()
        {
            this.ReportStart += new EventHandler(ZaiShKeisanUriageOutputEdit_ReportStart);
            this.DataInitialize += new EventHandler(ZaiShKeisanUriageOutputEdit_DataInitialize);
            this.ReportEnd += new EventHandler(ZaiShKeisanUriageOutputEdit_ReportEnd);
            InitializeComponent();
            // 帳票種別を設定
            Category = ZaiFwConst.Category.Zei;
        }

        /// <summary>
        /// The cast fails unless Customize is a ZaiShKeisanOutputResultData, and ShohizeiUchiwakeID
        /// is converted to int to act as the first index of every per-breakdown list. The detail
        /// DataSet for id and kikan has no null or range check here, so it must be present for the
        /// report to start.
        /// </summary>
        private void ZaiShKeisanUriageOutputEdit_ReportStart(object sender, EventArgs e)
        {
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;
            int id = (int)customInfo.ShohizeiUchiwakeID;
            int kikan = customInfo.bunkatsuKikan;

            // 見出しは内訳・期間の見出しデータの1行目
            header = null;
            // Each condition is checked before the next index is used, so a null breakdown entry,
            // a period beyond the list (for example kikan 3 with three entries) or an empty table
            // leaves header null instead of throwing.
            if (customInfo.KeisanOutputHeaderDs[id] != null && kikan < customInfo.KeisanOutputHeaderDs[id].Count && customInfo.KeisanOutputHeaderDs[id][kikan].Tables[0].Rows.Count != 0)
            {
                header = customInfo.KeisanOutputHeaderDs[id][kikan].Tables[0].Rows[0];
            }

            // Null when KeisanOutputGokeiDs, its entry for id, or the period is missing; the
            // footer then prints no per-column totals.
            gokei = customInfo.KeisanOutputGokeiDs != null && customInfo.KeisanOutputGokeiDs[id] != null && kikan < customInfo.KeisanOutputGokeiDs[id].Count ? customInfo.KeisanOutputGokeiDs[id][kikan].Tables[0] : null;

            // 明細は作成順（連番順）
            this.DataSource = customInfo.KeisanOutputMeisaiDs[id][kikan].Tables[0];

            // 金額の書式（マイナス記号は出力様式に従う）
            foreach (string name in kingakuFields)
            {
                ((TextBox)this.Detail.Controls[name]).OutputFormat = GetOutputFormat("#,##0");
            }
            // Uses the same name lookup as the detail loop, so gokeiFields must list control Names
            // that exist in ReportFooter, otherwise OutputFormat is set on null.
            foreach (string name in gokeiFields)
            {
                ((TextBox)this.ReportFooter.Controls[name]).OutputFormat = GetOutputFormat("#,##0");
            }
            // TotalKingakuGokei is kept out of gokeiFields because it is summed from detail rows
            // rather than from gokei, so its format is set here on its own.
            this.TotalKingakuGokei.OutputFormat = GetOutputFormat("#,##0");

            // A running PageCount over the whole report prints the current page number beside the
            // 頁 label.
            this.Page.SummaryRunning = SummaryRunning.All;
            this.Page.SummaryType = SummaryType.PageCount;
        }

        /// <summary>
        /// Detail controls are named after their columns, so the seven kingakuFields entries bind
        /// by name. Adding an amount column means adding a control with that Name, a matching table
        /// column, and an entry here.
        /// </summary>
        private void ZaiShKeisanUriageOutputEdit_DataInitialize(object sender, EventArgs e)
        {
            this.KamokuCode.DataField = "KamokuCode";
            this.HyojiName.DataField = "HyojiName";
            foreach (string name in kingakuFields)
            {
                this.Detail.Controls[name].DataField = name;
            }
        }

        private void PageHeader_Format(object sender, EventArgs e)
        {
            PageHeaderFormat(sender, e);
            // An absent header row leaves the heading boxes empty after the base PageHeaderFormat
            // call, rather than failing on a null row.
            if (header == null)
            {
                return;
            }
            this.ChohyoName.Value = header["ChohyoName"];
            this.KomonsakiCode.Value = header["KomonsakiCode"];
            this.KomonsakiName.Value = header["KomonsakiName"];
            this.FromGengo.Value = header["FromGengo"];
            this.FromMonth.Value = header["FromMonth"];
            this.FromDay.Value = header["FromDay"];
            this.ToGengo.Value = header["ToGengo"];
            this.ToMonth.Value = header["ToMonth"];
            this.ToDay.Value = header["ToDay"];
            // The year values are converted through NullReplace.NInt and ReplaceGannen before
            // display; gengo, month and day are shown unchanged.
            this.FromYear.Value = ReplaceGannen(NullReplace.NInt(header["FromYear"]));
            this.ToYear.Value = ReplaceGannen(NullReplace.NInt(header["ToYear"]));
        }

        /// <summary>
        /// Detail rows need no code of their own beyond the base DetailFormat.
        /// </summary>
        private void Detail_Format(object sender, EventArgs e)
        {
            DetailFormat(sender, e);
        }

        /// <summary>
        /// Each total column reads its source column by cutting the five-letter Gokei suffix; for
        /// example, KazeiUriagedakaGokei becomes Sum(KazeiUriagedaka) over all gokei rows. The
        /// TotalKingakuGokei filter keeps rows where both flags are null or zero: detail
        /// TotalKingaku 200 (no flags), 80 (TotalKingakuKbn 1) and 40 (KamokuKbn '2') give 200.
        /// </summary>
        private void ReportFooter_Format(object sender, EventArgs e)
        {
            // 合計は税率別合計行の和（合計列の名前から Gokei を除いた列）
            foreach (string name in gokeiFields)
            {
                ((TextBox)this.ReportFooter.Controls[name]).Value = gokei != null ? gokei.Compute("Sum(" + name.Substring(0, name.Length - 5) + ")", "") : null;
            }
            // 合計列の合計は明細の合計金額の和（科目の合計金額を持つ行: 補助の行、同じ科目の2行目（TotalKingakuKbn 1）、
            // 貸借科目（2）を除く。10-32 の画面が合計金額を出す行）。税率別合計行の ZeinukiZeikomiKingaku は税込（売上は税抜）金額で、この列の合計ではない
            this.TotalKingakuGokei.Value = ((DataTable)this.DataSource).Compute("Sum(TotalKingaku)", "IsNull(TotalKingakuKbn, 0) = 0 AND IsNull(KamokuKbn, '0') = '0'");
        }

        /// <summary>
        /// Dropping the references frees the period's data once output ends; ReportStart sets all
        /// three again on the next run.
        /// </summary>
        private void ZaiShKeisanUriageOutputEdit_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
            header = null;
            gokei = null;
        }

        #region " ActiveReportsデザイナで生成されたコード "
        /// <summary>
        /// Sizes are in inches on A4 landscape paper with 0.3 side margins and an 11.0 print width.
        /// The 2.4 account area plus seven 1.229 amount columns ends at 9.771 + 1.229 = 11.0.
        /// Detail and footer cannot grow, so every row stays 0.2 high.
        /// </summary>
        private void InitializeComponent()
        {
            this.PageHeader = new GrapeCity.ActiveReports.SectionReportModel.PageHeader();
            this.Detail = new GrapeCity.ActiveReports.SectionReportModel.Detail();
            this.ReportFooter = new GrapeCity.ActiveReports.SectionReportModel.ReportFooter();
            this.PageFooter = new GrapeCity.ActiveReports.SectionReportModel.PageFooter();
            this.ChohyoName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KomonsakiCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KomonsakiName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.FromGengo = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.FromYear = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.FromMonth = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.FromDay = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblKara = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.ToGengo = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ToYear = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ToMonth = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ToDay = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Page = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblPage = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKamoku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeinukiTorihikiKingaku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeikomiTorihikiKingaku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblYushutsu = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblHikazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblHiKazeiYushutsu = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKazeiUriagedaka = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblTotalKingaku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.KamokuCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.HyojiName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeinukiTorihikiKingaku = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiKingaku = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Yushutsu = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Hikazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.HiKazeiYushutsu = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KazeiUriagedaka = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.TotalKingaku = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblGokei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.ZeinukiTorihikiKingakuGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiKingakuGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.YushutsuGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.HiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.HiKazeiYushutsuGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KazeiUriagedakaGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.TotalKingakuGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.ChohyoName, this.KomonsakiCode, this.KomonsakiName, this.FromGengo, this.FromYear, this.FromMonth, this.FromDay, this.lblKara, this.ToGengo, this.ToYear, this.ToMonth, this.ToDay, this.Page, this.lblPage, this.lblKamoku, this.lblZeinukiTorihikiKingaku, this.lblZeikomiTorihikiKingaku, this.lblYushutsu, this.lblHikazei, this.lblHiKazeiYushutsu, this.lblKazeiUriagedaka, this.lblTotalKingaku });
            this.PageHeader.Height = 1.1F;
            this.PageHeader.Name = "PageHeader";
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.KamokuCode, this.HyojiName, this.ZeinukiTorihikiKingaku, this.ZeikomiTorihikiKingaku, this.Yushutsu, this.Hikazei, this.HiKazeiYushutsu, this.KazeiUriagedaka, this.TotalKingaku });
            this.Detail.Height = 0.2F;
            this.Detail.Name = "Detail";
            this.Detail.CanGrow = false;
            // 
            // ReportFooter
            // 
            this.ReportFooter.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.lblGokei, this.ZeinukiTorihikiKingakuGokei, this.ZeikomiTorihikiKingakuGokei, this.YushutsuGokei, this.HiKazeiGokei, this.HiKazeiYushutsuGokei, this.KazeiUriagedakaGokei, this.TotalKingakuGokei });
            this.ReportFooter.Height = 0.25F;
            this.ReportFooter.Name = "ReportFooter";
            this.ReportFooter.CanGrow = false;
            // 
            // PageFooter
            // 
            this.PageFooter.Height = 0.2F;
            this.PageFooter.Name = "PageFooter";
            // 
            // ChohyoName
            // 
            this.ChohyoName.Height = 0.2F;
            this.ChohyoName.Left = 2.5F;
            this.ChohyoName.Name = "ChohyoName";
            this.ChohyoName.Style = "font-size: 14pt; text-align: center";
            this.ChohyoName.Text = "";
            this.ChohyoName.Top = 0.1F;
            this.ChohyoName.Width = 5.5F;
            // 
            // KomonsakiCode
            // 
            this.KomonsakiCode.Height = 0.2F;
            this.KomonsakiCode.Left = 0F;
            this.KomonsakiCode.Name = "KomonsakiCode";
            this.KomonsakiCode.Style = "font-size: 9pt";
            this.KomonsakiCode.Text = "";
            this.KomonsakiCode.Top = 0.55F;
            this.KomonsakiCode.Width = 0.7F;
            // 
            // KomonsakiName
            // 
            this.KomonsakiName.Height = 0.2F;
            this.KomonsakiName.Left = 0.75F;
            this.KomonsakiName.Name = "KomonsakiName";
            this.KomonsakiName.Style = "font-size: 9pt";
            this.KomonsakiName.Text = "";
            this.KomonsakiName.Top = 0.55F;
            this.KomonsakiName.Width = 2.6F;
            // 
            // FromGengo
            // 
            this.FromGengo.Height = 0.2F;
            this.FromGengo.Left = 4.5F;
            this.FromGengo.Name = "FromGengo";
            this.FromGengo.Style = "font-size: 9pt";
            this.FromGengo.Text = "";
            this.FromGengo.Top = 0.55F;
            this.FromGengo.Width = 0.35F;
            // 
            // FromYear
            // 
            this.FromYear.Height = 0.2F;
            this.FromYear.Left = 4.85F;
            this.FromYear.Name = "FromYear";
            this.FromYear.Style = "font-size: 9pt";
            this.FromYear.Text = "";
            this.FromYear.Top = 0.55F;
            this.FromYear.Width = 0.25F;
            // 
            // FromMonth
            // 
            this.FromMonth.Height = 0.2F;
            this.FromMonth.Left = 5.1F;
            this.FromMonth.Name = "FromMonth";
            this.FromMonth.Style = "font-size: 9pt";
            this.FromMonth.Text = "";
            this.FromMonth.Top = 0.55F;
            this.FromMonth.Width = 0.25F;
            // 
            // FromDay
            // 
            this.FromDay.Height = 0.2F;
            this.FromDay.Left = 5.35F;
            this.FromDay.Name = "FromDay";
            this.FromDay.Style = "font-size: 9pt";
            this.FromDay.Text = "";
            this.FromDay.Top = 0.55F;
            this.FromDay.Width = 0.25F;
            // 
            // lblKara
            // 
            this.lblKara.Height = 0.2F;
            this.lblKara.Left = 5.6F;
            this.lblKara.Name = "lblKara";
            this.lblKara.Style = "font-size: 9pt";
            this.lblKara.Text = "～";
            this.lblKara.Top = 0.55F;
            this.lblKara.Width = 0.25F;
            // 
            // ToGengo
            // 
            this.ToGengo.Height = 0.2F;
            this.ToGengo.Left = 5.85F;
            this.ToGengo.Name = "ToGengo";
            this.ToGengo.Style = "font-size: 9pt";
            this.ToGengo.Text = "";
            this.ToGengo.Top = 0.55F;
            this.ToGengo.Width = 0.35F;
            // 
            // ToYear
            // 
            this.ToYear.Height = 0.2F;
            this.ToYear.Left = 6.199999999999999F;
            this.ToYear.Name = "ToYear";
            this.ToYear.Style = "font-size: 9pt";
            this.ToYear.Text = "";
            this.ToYear.Top = 0.55F;
            this.ToYear.Width = 0.25F;
            // 
            // ToMonth
            // 
            this.ToMonth.Height = 0.2F;
            this.ToMonth.Left = 6.449999999999999F;
            this.ToMonth.Name = "ToMonth";
            this.ToMonth.Style = "font-size: 9pt";
            this.ToMonth.Text = "";
            this.ToMonth.Top = 0.55F;
            this.ToMonth.Width = 0.25F;
            // 
            // ToDay
            // 
            this.ToDay.Height = 0.2F;
            this.ToDay.Left = 6.699999999999999F;
            this.ToDay.Name = "ToDay";
            this.ToDay.Style = "font-size: 9pt";
            this.ToDay.Text = "";
            this.ToDay.Top = 0.55F;
            this.ToDay.Width = 0.25F;
            // 
            // Page
            // 
            this.Page.Height = 0.2F;
            this.Page.Left = 9.6F;
            this.Page.Name = "Page";
            this.Page.Style = "text-align: right";
            this.Page.Text = "";
            this.Page.Top = 0.1F;
            this.Page.Width = 0.4F;
            // 
            // lblPage
            // 
            this.lblPage.Height = 0.2F;
            this.lblPage.Left = 10.0F;
            this.lblPage.Name = "lblPage";
            this.lblPage.Style = "font-size: 9pt";
            this.lblPage.Text = "頁";
            this.lblPage.Top = 0.1F;
            this.lblPage.Width = 0.3F;
            // 
            // lblKamoku
            // 
            this.lblKamoku.Height = 0.2F;
            this.lblKamoku.Left = 0F;
            this.lblKamoku.Name = "lblKamoku";
            this.lblKamoku.Style = "font-size: 9pt";
            this.lblKamoku.Text = "勘定科目";
            this.lblKamoku.Top = 0.85F;
            this.lblKamoku.Width = 2.4F;
            // 
            // lblZeinukiTorihikiKingaku
            // 
            this.lblZeinukiTorihikiKingaku.Height = 0.2F;
            this.lblZeinukiTorihikiKingaku.Left = 2.4F;
            this.lblZeinukiTorihikiKingaku.Name = "lblZeinukiTorihikiKingaku";
            this.lblZeinukiTorihikiKingaku.Style = "font-size: 8pt; text-align: center";
            this.lblZeinukiTorihikiKingaku.Text = "税抜取引金額";
            this.lblZeinukiTorihikiKingaku.Top = 0.85F;
            this.lblZeinukiTorihikiKingaku.Width = 1.229F;
            // 
            // lblZeikomiTorihikiKingaku
            // 
            this.lblZeikomiTorihikiKingaku.Height = 0.2F;
            this.lblZeikomiTorihikiKingaku.Left = 3.629F;
            this.lblZeikomiTorihikiKingaku.Name = "lblZeikomiTorihikiKingaku";
            this.lblZeikomiTorihikiKingaku.Style = "font-size: 8pt; text-align: center";
            this.lblZeikomiTorihikiKingaku.Text = "税込取引金額";
            this.lblZeikomiTorihikiKingaku.Top = 0.85F;
            this.lblZeikomiTorihikiKingaku.Width = 1.229F;
            // 
            // lblYushutsu
            // 
            this.lblYushutsu.Height = 0.2F;
            this.lblYushutsu.Left = 4.857F;
            this.lblYushutsu.Name = "lblYushutsu";
            this.lblYushutsu.Style = "font-size: 8pt; text-align: center";
            this.lblYushutsu.Text = "輸出";
            this.lblYushutsu.Top = 0.85F;
            this.lblYushutsu.Width = 1.229F;
            // 
            // lblHikazei
            // 
            this.lblHikazei.Height = 0.2F;
            this.lblHikazei.Left = 6.086F;
            this.lblHikazei.Name = "lblHikazei";
            this.lblHikazei.Style = "font-size: 8pt; text-align: center";
            this.lblHikazei.Text = "非課税";
            this.lblHikazei.Top = 0.85F;
            this.lblHikazei.Width = 1.229F;
            // 
            // lblHiKazeiYushutsu
            // 
            this.lblHiKazeiYushutsu.Height = 0.2F;
            this.lblHiKazeiYushutsu.Left = 7.314F;
            this.lblHiKazeiYushutsu.Name = "lblHiKazeiYushutsu";
            this.lblHiKazeiYushutsu.Style = "font-size: 8pt; text-align: center";
            this.lblHiKazeiYushutsu.Text = "非課税輸出";
            this.lblHiKazeiYushutsu.Top = 0.85F;
            this.lblHiKazeiYushutsu.Width = 1.229F;
            // 
            // lblKazeiUriagedaka
            // 
            this.lblKazeiUriagedaka.Height = 0.2F;
            this.lblKazeiUriagedaka.Left = 8.543F;
            this.lblKazeiUriagedaka.Name = "lblKazeiUriagedaka";
            this.lblKazeiUriagedaka.Style = "font-size: 8pt; text-align: center";
            this.lblKazeiUriagedaka.Text = "課税売上高";
            this.lblKazeiUriagedaka.Top = 0.85F;
            this.lblKazeiUriagedaka.Width = 1.229F;
            // 
            // lblTotalKingaku
            // 
            this.lblTotalKingaku.Height = 0.2F;
            this.lblTotalKingaku.Left = 9.771F;
            this.lblTotalKingaku.Name = "lblTotalKingaku";
            this.lblTotalKingaku.Style = "font-size: 8pt; text-align: center";
            this.lblTotalKingaku.Text = "合計";
            this.lblTotalKingaku.Top = 0.85F;
            this.lblTotalKingaku.Width = 1.229F;
            // 
            // KamokuCode
            // 
            this.KamokuCode.Height = 0.2F;
            this.KamokuCode.Left = 0F;
            this.KamokuCode.Name = "KamokuCode";
            this.KamokuCode.Style = "font-size: 9pt";
            this.KamokuCode.Text = "";
            this.KamokuCode.Top = 0F;
            this.KamokuCode.Width = 0.5F;
            // 
            // HyojiName
            // 
            this.HyojiName.Height = 0.2F;
            this.HyojiName.Left = 0.5F;
            this.HyojiName.Name = "HyojiName";
            this.HyojiName.Style = "font-size: 9pt";
            this.HyojiName.Text = "";
            this.HyojiName.Top = 0F;
            this.HyojiName.Width = 1.9F;
            // 
            // ZeinukiTorihikiKingaku
            // 
            this.ZeinukiTorihikiKingaku.Height = 0.2F;
            this.ZeinukiTorihikiKingaku.Left = 2.4F;
            this.ZeinukiTorihikiKingaku.Name = "ZeinukiTorihikiKingaku";
            this.ZeinukiTorihikiKingaku.Style = "text-align: right";
            this.ZeinukiTorihikiKingaku.Text = "";
            this.ZeinukiTorihikiKingaku.Top = 0F;
            this.ZeinukiTorihikiKingaku.Width = 1.229F;
            // 
            // ZeikomiTorihikiKingaku
            // 
            this.ZeikomiTorihikiKingaku.Height = 0.2F;
            this.ZeikomiTorihikiKingaku.Left = 3.629F;
            this.ZeikomiTorihikiKingaku.Name = "ZeikomiTorihikiKingaku";
            this.ZeikomiTorihikiKingaku.Style = "text-align: right";
            this.ZeikomiTorihikiKingaku.Text = "";
            this.ZeikomiTorihikiKingaku.Top = 0F;
            this.ZeikomiTorihikiKingaku.Width = 1.229F;
            // 
            // Yushutsu
            // 
            this.Yushutsu.Height = 0.2F;
            this.Yushutsu.Left = 4.857F;
            this.Yushutsu.Name = "Yushutsu";
            this.Yushutsu.Style = "text-align: right";
            this.Yushutsu.Text = "";
            this.Yushutsu.Top = 0F;
            this.Yushutsu.Width = 1.229F;
            // 
            // Hikazei
            // 
            this.Hikazei.Height = 0.2F;
            this.Hikazei.Left = 6.086F;
            this.Hikazei.Name = "Hikazei";
            this.Hikazei.Style = "text-align: right";
            this.Hikazei.Text = "";
            this.Hikazei.Top = 0F;
            this.Hikazei.Width = 1.229F;
            // 
            // HiKazeiYushutsu
            // 
            this.HiKazeiYushutsu.Height = 0.2F;
            this.HiKazeiYushutsu.Left = 7.314F;
            this.HiKazeiYushutsu.Name = "HiKazeiYushutsu";
            this.HiKazeiYushutsu.Style = "text-align: right";
            this.HiKazeiYushutsu.Text = "";
            this.HiKazeiYushutsu.Top = 0F;
            this.HiKazeiYushutsu.Width = 1.229F;
            // 
            // KazeiUriagedaka
            // 
            this.KazeiUriagedaka.Height = 0.2F;
            this.KazeiUriagedaka.Left = 8.543F;
            this.KazeiUriagedaka.Name = "KazeiUriagedaka";
            this.KazeiUriagedaka.Style = "text-align: right";
            this.KazeiUriagedaka.Text = "";
            this.KazeiUriagedaka.Top = 0F;
            this.KazeiUriagedaka.Width = 1.229F;
            // 
            // TotalKingaku
            // 
            this.TotalKingaku.Height = 0.2F;
            this.TotalKingaku.Left = 9.771F;
            this.TotalKingaku.Name = "TotalKingaku";
            this.TotalKingaku.Style = "text-align: right";
            this.TotalKingaku.Text = "";
            this.TotalKingaku.Top = 0F;
            this.TotalKingaku.Width = 1.229F;
            // 
            // lblGokei
            // 
            this.lblGokei.Height = 0.2F;
            this.lblGokei.Left = 0F;
            this.lblGokei.Name = "lblGokei";
            this.lblGokei.Style = "font-size: 9pt";
            this.lblGokei.Text = "合　計";
            this.lblGokei.Top = 0F;
            this.lblGokei.Width = 2.4F;
            // 
            // ZeinukiTorihikiKingakuGokei
            // 
            this.ZeinukiTorihikiKingakuGokei.Height = 0.2F;
            this.ZeinukiTorihikiKingakuGokei.Left = 2.4F;
            this.ZeinukiTorihikiKingakuGokei.Name = "ZeinukiTorihikiKingakuGokei";
            this.ZeinukiTorihikiKingakuGokei.Style = "text-align: right";
            this.ZeinukiTorihikiKingakuGokei.Text = "";
            this.ZeinukiTorihikiKingakuGokei.Top = 0F;
            this.ZeinukiTorihikiKingakuGokei.Width = 1.229F;
            // 
            // ZeikomiTorihikiKingakuGokei
            // 
            this.ZeikomiTorihikiKingakuGokei.Height = 0.2F;
            this.ZeikomiTorihikiKingakuGokei.Left = 3.629F;
            this.ZeikomiTorihikiKingakuGokei.Name = "ZeikomiTorihikiKingakuGokei";
            this.ZeikomiTorihikiKingakuGokei.Style = "text-align: right";
            this.ZeikomiTorihikiKingakuGokei.Text = "";
            this.ZeikomiTorihikiKingakuGokei.Top = 0F;
            this.ZeikomiTorihikiKingakuGokei.Width = 1.229F;
            // 
            // YushutsuGokei
            // 
            this.YushutsuGokei.Height = 0.2F;
            this.YushutsuGokei.Left = 4.857F;
            this.YushutsuGokei.Name = "YushutsuGokei";
            this.YushutsuGokei.Style = "text-align: right";
            this.YushutsuGokei.Text = "";
            this.YushutsuGokei.Top = 0F;
            this.YushutsuGokei.Width = 1.229F;
            // 
            // HiKazeiGokei
            // 
            this.HiKazeiGokei.Height = 0.2F;
            this.HiKazeiGokei.Left = 6.086F;
            this.HiKazeiGokei.Name = "HiKazeiGokei";
            this.HiKazeiGokei.Style = "text-align: right";
            this.HiKazeiGokei.Text = "";
            this.HiKazeiGokei.Top = 0F;
            this.HiKazeiGokei.Width = 1.229F;
            // 
            // HiKazeiYushutsuGokei
            // 
            this.HiKazeiYushutsuGokei.Height = 0.2F;
            this.HiKazeiYushutsuGokei.Left = 7.314F;
            this.HiKazeiYushutsuGokei.Name = "HiKazeiYushutsuGokei";
            this.HiKazeiYushutsuGokei.Style = "text-align: right";
            this.HiKazeiYushutsuGokei.Text = "";
            this.HiKazeiYushutsuGokei.Top = 0F;
            this.HiKazeiYushutsuGokei.Width = 1.229F;
            // 
            // KazeiUriagedakaGokei
            // 
            this.KazeiUriagedakaGokei.Height = 0.2F;
            this.KazeiUriagedakaGokei.Left = 8.543F;
            this.KazeiUriagedakaGokei.Name = "KazeiUriagedakaGokei";
            this.KazeiUriagedakaGokei.Style = "text-align: right";
            this.KazeiUriagedakaGokei.Text = "";
            this.KazeiUriagedakaGokei.Top = 0F;
            this.KazeiUriagedakaGokei.Width = 1.229F;
            // 
            // TotalKingakuGokei
            // 
            this.TotalKingakuGokei.Height = 0.2F;
            this.TotalKingakuGokei.Left = 9.771F;
            this.TotalKingakuGokei.Name = "TotalKingakuGokei";
            this.TotalKingakuGokei.Style = "text-align: right";
            this.TotalKingakuGokei.Text = "";
            this.TotalKingakuGokei.Top = 0F;
            this.TotalKingakuGokei.Width = 1.229F;
            // 
            // ZaiShKeisanUriageOutputEdit
            // 
            this.MasterReport = false;
            this.PageSettings.DefaultPaperSize = false;
            this.PageSettings.Margins.Bottom = 0.4F;
            this.PageSettings.Margins.Left = 0.3F;
            this.PageSettings.Margins.Right = 0.3F;
            this.PageSettings.Margins.Top = 0.4F;
            this.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape;
            this.PageSettings.PaperHeight = 8.268056F;
            this.PageSettings.PaperWidth = 11.69306F;
            this.PrintWidth = 11.0F;
            this.Sections.Add(this.PageHeader);
            this.Sections.Add(this.Detail);
            this.Sections.Add(this.ReportFooter);
            this.Sections.Add(this.PageFooter);
        }
        #endregion
    }
}
