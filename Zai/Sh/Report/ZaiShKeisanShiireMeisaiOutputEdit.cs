/*
 * Renders one period of the purchase detail statement as a landscape ActiveReports section report:
 * a page header with client, period and ratio fields, one detail row per account from the chosen
 * table, and a report footer with totals and a tax-rate sub-report. ReportStart must run first: it
 * captures the result data, takes the first header row, binds the period's detail table, sets
 * amount formats and creates the sub-report. DataInitialize binds the detail boxes to columns of
 * the same name. PageHeader_Format and ReportFooter_Format copy values from the shared header row
 * into controls, and ReportEnd clears customInfo and header.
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
    /// ZaiShKeisanShiireMeisaiOutputEdit：計算書（仕入明細）の1期間分。ZaiShKeisanKazeiShiireMeisaiOutputEditControl が
    /// 分割期間（bunkatsuKikan）ごとに作り、KeisanShiireKamotsuOutputMeisaiDs のその期間の表を明細に、見出しデータの1行目を
    /// 見出し・合計に出力し、末尾に税率ごとの集計（ZaiShKeisanShiireMeisaiOutputEditSub）を置く。列は課税売上対応（Kazei）・
    /// 非課税売上対応（HiKazei）・共通対応（KazeiHiKazei）ごとに税抜取引・振替消費税（明細は税込取引から振り替えた消費税、028
    /// ZaiShKeisanOutputCreateLogic の ZeikomiTorihikiFurikaeShohizei）・税込取引。合計行の消費税の欄は消費税額等（税抜取引の消費税も
    /// 含む、028 ZaiShShohizeiCalcLogic の ShohizeigakutoKazei など）で、その上に見出しを置く。
    /// </summary>
    public partial class ZaiShKeisanShiireMeisaiOutputEdit : ZaiFwAREditBase
    {
        #region "部品の宣言"
        private GrapeCity.ActiveReports.SectionReportModel.PageHeader _PageHeader;
        /// <summary>
        /// The setter unhooks PageHeader_Format from the old section before hooking the new one, so
        /// assigning the section in InitializeComponent is what wires the handler, and assigning
        /// the same instance twice still leaves one subscription.
        /// </summary>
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
        private GrapeCity.ActiveReports.SectionReportModel.Detail _Detail;
        /// <summary>
        /// Same unhook-then-hook pattern as PageHeader, for Detail_Format.
        /// </summary>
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
        private GrapeCity.ActiveReports.SectionReportModel.ReportFooter _ReportFooter;
        /// <summary>
        /// Same unhook-then-hook pattern, for ReportFooter_Format.
        /// </summary>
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
        /// ReportStart, DataInitialize and the Format handlers look controls up by Name through the
        /// section's Controls, so renaming a box here or its Name in InitializeComponent breaks
        /// those lookups and casts.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.Label lblTitle;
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
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShirekojoAnbun;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageWariai;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KazeiUriageRitsu;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Page;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblPage;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKamoku;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKazeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeinukiTorihikiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizeiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeikomiTorihikiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeinukiTorihikiHiKaazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeikomiTorihikiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeinukiTorihikiKazeiHiKaazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizeiKazeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblZeikomiTorihikiKazeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KamokuCode;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox HyojiName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiHiKaazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiKazeiHiKaazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiKazeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiKazeiHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizeigakutoKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizeigakutoHiKazei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblShohizeigakuto;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiHiKaazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiHiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiHiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeinukiTorihikiKazeiHiKaazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ShohizeiKazeiHiKazeiGokei;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox ZeikomiTorihikiKazeiHiKazeiGokei;
        /// <summary>
        /// KojoShohizeigakuGokei is the tenth gokeiFields entry and has no detail counterpart; it
        /// sits one row below the totals, under the last column, beside lblKojo.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KojoShohizeigakuGokei;
        private GrapeCity.ActiveReports.SectionReportModel.Label lblKojo;
        /// <summary>
        /// InitializeComponent only places this control; its Report is replaced with a new
        /// sub-report instance on every ReportStart.
        /// </summary>
        private GrapeCity.ActiveReports.SectionReportModel.SubReport SubZeiritsu;
        #endregion

        /// <summary>帳票データ（ReportStart で設定し ReportEnd で解放する）</summary>
        private ZaiShKeisanOutputResultData customInfo;

        /// <summary>見出し行（期間・顧問先・合計）</summary>
        private DataRow header;

        /// <summary>金額の項目</summary>
        private static readonly string[] kingakuFields = { "ZeinukiTorihikiKazei", "ShohizeiKazei", "ZeikomiTorihikiKazei", "ZeinukiTorihikiHiKaazei", "ShohizeiHiKazei", "ZeikomiTorihikiHiKazei", "ZeinukiTorihikiKazeiHiKaazei", "ShohizeiKazeiHiKazei", "ZeikomiTorihikiKazeiHiKazei" };

        /// <summary>合計の項目（見出し行の列）</summary>
        private static readonly string[] gokeiFields = { "ZeinukiTorihikiKazeiGokei", "ShohizeiKazeiGokei", "ZeikomiTorihikiKazeiGokei", "ZeinukiTorihikiHiKaazeiGokei", "ShohizeiHiKazeiGokei", "ZeikomiTorihikiHiKazeiGokei", "ZeinukiTorihikiKazeiHiKaazeiGokei", "ShohizeiKazeiHiKazeiGokei", "ZeikomiTorihikiKazeiHiKazeiGokei", "KojoShohizeigakuGokei" };

        /// <summary>
        /// The report events are attached before InitializeComponent, and the section handlers are
        /// attached through the section property setters during it.
        /// </summary>
        public ZaiShKeisanShiireMeisaiOutputEdit()
        {
            this.ReportStart += new EventHandler(ZaiShKeisanShiireMeisaiOutputEdit_ReportStart);
            this.DataInitialize += new EventHandler(ZaiShKeisanShiireMeisaiOutputEdit_DataInitialize);
            this.ReportEnd += new EventHandler(ZaiShKeisanShiireMeisaiOutputEdit_ReportEnd);
            InitializeComponent();
            // 帳票種別を設定
            Category = ZaiFwConst.Category.Zei;
        }

        private void ZaiShKeisanShiireMeisaiOutputEdit_ReportStart(object sender, EventArgs e)
        {
            // Customize must hold a ZaiShKeisanOutputResultData, because every later step in this
            // method dereferences customInfo.
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            // 見出しは見出しデータの1行目
            header = null;
            // header stays null when the header DataSet is null or its first table has no rows.
            // The page header then keeps its period and client fields blank, and every footer
            // total is set to null. A non-null DataSet must still have a table at index 0.
            if (customInfo.KeisanShiireKamotsuOutputHeaderDs != null && customInfo.KeisanShiireKamotsuOutputHeaderDs.Tables[0].Rows.Count != 0)
            {
                // Only the first row is used; any further rows are ignored.
                header = customInfo.KeisanShiireKamotsuOutputHeaderDs.Tables[0].Rows[0];
            }

            // 明細はこの期間の表（作成順）
            this.DataSource = customInfo.KeisanShiireKamotsuOutputMeisaiDs.Tables[customInfo.bunkatsuKikan];

            // 金額の書式（マイナス記号は出力様式に従う）
            foreach (string name in kingakuFields)
            {
                ((TextBox)this.Detail.Controls[name]).OutputFormat = GetOutputFormat("#,##0");
            }
            // All ten footer totals, KojoShohizeigakuGokei included, get the same "#,##0" based
            // format as the nine detail amounts.
            foreach (string name in gokeiFields)
            {
                ((TextBox)this.ReportFooter.Controls[name]).OutputFormat = GetOutputFormat("#,##0");
            }

            // 税率ごとの集計
            this.SubZeiritsu.Report = new ZaiShKeisanShiireMeisaiOutputEditSub();

            // PageCount summarised with SummaryRunning.All counts pages cumulatively, so the Page
            // box shows the current page number beside the 頁 label.
            this.Page.SummaryRunning = SummaryRunning.All;
            this.Page.SummaryType = SummaryType.PageCount;
        }

        /// <summary>
        /// Runs after ReportStart has set DataSource, so the period's table must have KamokuCode,
        /// HyojiName and every kingakuFields column, each named exactly like its control.
        /// </summary>
        private void ZaiShKeisanShiireMeisaiOutputEdit_DataInitialize(object sender, EventArgs e)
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
            // The base PageHeaderFormat runs even when header is null; only the copying of header
            // values is skipped.
            PageHeaderFormat(sender, e);
            if (header == null)
            {
                return;
            }
            // Each listed column must exist in the header table, or the indexer throws. FromYear
            // and ToYear are left out of this list because they are converted separately below.
            foreach (string name in new string[] { "KomonsakiCode", "KomonsakiName", "FromGengo", "FromMonth", "FromDay", "ToGengo", "ToMonth", "ToDay", "ShirekojoAnbun", "KazeiUriageWariai", "KazeiUriageRitsu" })
            {
                ((TextBox)this.PageHeader.Controls[name]).Value = header[name];
            }
            // Unlike the raw copies above, the year cells are passed through NullReplace.NInt and
            // then ReplaceGannen before display.
            this.FromYear.Value = ReplaceGannen(NullReplace.NInt(header["FromYear"]));
            this.ToYear.Value = ReplaceGannen(NullReplace.NInt(header["ToYear"]));
        }

        private void Detail_Format(object sender, EventArgs e)
        {
            // Detail values come from the DataField bindings set in DataInitialize; only the base
            // DetailFormat runs here.
            DetailFormat(sender, e);
        }

        /// <summary>
        /// Unlike the page header, a total whose column is missing from the header table is set to
        /// null instead of throwing, so a header without KojoShohizeigakuGokei simply leaves that
        /// box blank.
        /// </summary>
        private void ReportFooter_Format(object sender, EventArgs e)
        {
            // 合計は見出し行の合計列
            foreach (string name in gokeiFields)
            {
                ((TextBox)this.ReportFooter.Controls[name]).Value = (header != null && header.Table.Columns.Contains(name)) ? header[name] : null;
            }
        }

        /// <summary>
        /// After ReportEnd the instance holds no data, so running it again needs a fresh
        /// ReportStart to set customInfo and header.
        /// </summary>
        private void ZaiShKeisanShiireMeisaiOutputEdit_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
            header = null;
        }


        #region " ActiveReportsデザイナで生成されたコード "
        /// <summary>
        /// Each of the three column groups is 2.868 wide and split into three 0.956 columns: 2.4 +
        /// 0.956 = 3.356, then 4.312, then 5.268 where the next group starts. Detail CanGrow is
        /// false, so rows stay 0.2 high, while ReportFooter CanGrow is true so the sub-report can
        /// extend it. The paper size is A4 in inches, and PrintWidth 11.0 plus 0.3 margins on each
        /// side gives 11.6, within 11.69.
        /// </summary>
        private void InitializeComponent()
        {
            this.PageHeader = new GrapeCity.ActiveReports.SectionReportModel.PageHeader();
            this.Detail = new GrapeCity.ActiveReports.SectionReportModel.Detail();
            this.ReportFooter = new GrapeCity.ActiveReports.SectionReportModel.ReportFooter();
            this.lblTitle = new GrapeCity.ActiveReports.SectionReportModel.Label();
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
            this.ShirekojoAnbun = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KazeiUriageWariai = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KazeiUriageRitsu = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Page = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblPage = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKamoku = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblKazeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeinukiTorihikiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblShohizeiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeikomiTorihikiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeinukiTorihikiHiKaazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblShohizeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeikomiTorihikiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeinukiTorihikiKazeiHiKaazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblShohizeiKazeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblZeikomiTorihikiKazeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.KamokuCode = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.HyojiName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeinukiTorihikiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ShohizeiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeinukiTorihikiHiKaazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ShohizeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeinukiTorihikiKazeiHiKaazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ShohizeiKazeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiKazeiHiKazei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblShohizeigakutoKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblShohizeigakutoHiKazei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblShohizeigakuto = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.lblGokei = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.ZeinukiTorihikiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ShohizeiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeinukiTorihikiHiKaazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ShohizeiHiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiHiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeinukiTorihikiKazeiHiKaazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ShohizeiKazeiHiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.ZeikomiTorihikiKazeiHiKazeiGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KojoShohizeigakuGokei = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.lblKojo = new GrapeCity.ActiveReports.SectionReportModel.Label();
            this.SubZeiritsu = new GrapeCity.ActiveReports.SectionReportModel.SubReport();
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.lblTitle, this.KomonsakiCode, this.KomonsakiName, this.FromGengo, this.FromYear, this.FromMonth, this.FromDay, this.lblKara, this.ToGengo, this.ToYear, this.ToMonth, this.ToDay, this.ShirekojoAnbun, this.KazeiUriageWariai, this.KazeiUriageRitsu, this.Page, this.lblPage, this.lblKamoku, this.lblKazei, this.lblHiKazei, this.lblKazeiHiKazei, this.lblZeinukiTorihikiKazei, this.lblShohizeiKazei, this.lblZeikomiTorihikiKazei, this.lblZeinukiTorihikiHiKaazei, this.lblShohizeiHiKazei, this.lblZeikomiTorihikiHiKazei, this.lblZeinukiTorihikiKazeiHiKaazei, this.lblShohizeiKazeiHiKazei, this.lblZeikomiTorihikiKazeiHiKazei });
            this.PageHeader.Height = 1.5F;
            this.PageHeader.Name = "PageHeader";
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.KamokuCode, this.HyojiName, this.ZeinukiTorihikiKazei, this.ShohizeiKazei, this.ZeikomiTorihikiKazei, this.ZeinukiTorihikiHiKaazei, this.ShohizeiHiKazei, this.ZeikomiTorihikiHiKazei, this.ZeinukiTorihikiKazeiHiKaazei, this.ShohizeiKazeiHiKazei, this.ZeikomiTorihikiKazeiHiKazei });
            this.Detail.Height = 0.2F;
            this.Detail.Name = "Detail";
            this.Detail.CanGrow = false;
            // 
            // ReportFooter
            // 
            this.ReportFooter.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.lblShohizeigakutoKazei, this.lblShohizeigakutoHiKazei, this.lblShohizeigakuto, this.lblGokei, this.ZeinukiTorihikiKazeiGokei, this.ShohizeiKazeiGokei, this.ZeikomiTorihikiKazeiGokei, this.ZeinukiTorihikiHiKaazeiGokei, this.ShohizeiHiKazeiGokei, this.ZeikomiTorihikiHiKazeiGokei, this.ZeinukiTorihikiKazeiHiKaazeiGokei, this.ShohizeiKazeiHiKazeiGokei, this.ZeikomiTorihikiKazeiHiKazeiGokei, this.KojoShohizeigakuGokei, this.lblKojo, this.SubZeiritsu });
            this.ReportFooter.Height = 1.0F;
            this.ReportFooter.Name = "ReportFooter";
            this.ReportFooter.CanGrow = true;
            // 
            // lblTitle
            // 
            this.lblTitle.Height = 0.2F;
            this.lblTitle.Left = 3.5F;
            this.lblTitle.Name = "lblTitle";
            this.lblTitle.Style = "font-size: 14pt; text-align: center";
            this.lblTitle.Text = "仕入明細";
            this.lblTitle.Top = 0.1F;
            this.lblTitle.Width = 4.0F;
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
            // ShirekojoAnbun
            // 
            this.ShirekojoAnbun.Height = 0.2F;
            this.ShirekojoAnbun.Left = 0F;
            this.ShirekojoAnbun.Name = "ShirekojoAnbun";
            this.ShirekojoAnbun.Style = "font-size: 9pt";
            this.ShirekojoAnbun.Text = "";
            this.ShirekojoAnbun.Top = 0.8F;
            this.ShirekojoAnbun.Width = 2.0F;
            // 
            // KazeiUriageWariai
            // 
            this.KazeiUriageWariai.Height = 0.2F;
            this.KazeiUriageWariai.Left = 2.1F;
            this.KazeiUriageWariai.Name = "KazeiUriageWariai";
            this.KazeiUriageWariai.Style = "font-size: 9pt";
            this.KazeiUriageWariai.Text = "";
            this.KazeiUriageWariai.Top = 0.8F;
            this.KazeiUriageWariai.Width = 1.0F;
            // 
            // KazeiUriageRitsu
            // 
            this.KazeiUriageRitsu.Height = 0.2F;
            this.KazeiUriageRitsu.Left = 3.2F;
            this.KazeiUriageRitsu.Name = "KazeiUriageRitsu";
            this.KazeiUriageRitsu.Style = "font-size: 9pt";
            this.KazeiUriageRitsu.Text = "";
            this.KazeiUriageRitsu.Top = 0.8F;
            this.KazeiUriageRitsu.Width = 4.0F;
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
            this.lblKamoku.Top = 1.25F;
            this.lblKamoku.Width = 2.4F;
            // 
            // lblKazei
            // 
            this.lblKazei.Height = 0.2F;
            this.lblKazei.Left = 2.4F;
            this.lblKazei.Name = "lblKazei";
            this.lblKazei.Style = "font-size: 8pt; text-align: center";
            this.lblKazei.Text = "課税売上対応";
            this.lblKazei.Top = 1.05F;
            this.lblKazei.Width = 2.868F;
            // 
            // lblHiKazei
            // 
            this.lblHiKazei.Height = 0.2F;
            this.lblHiKazei.Left = 5.268F;
            this.lblHiKazei.Name = "lblHiKazei";
            this.lblHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblHiKazei.Text = "非課税売上対応";
            this.lblHiKazei.Top = 1.05F;
            this.lblHiKazei.Width = 2.868F;
            // 
            // lblKazeiHiKazei
            // 
            this.lblKazeiHiKazei.Height = 0.2F;
            this.lblKazeiHiKazei.Left = 8.136F;
            this.lblKazeiHiKazei.Name = "lblKazeiHiKazei";
            this.lblKazeiHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblKazeiHiKazei.Text = "共通対応";
            this.lblKazeiHiKazei.Top = 1.05F;
            this.lblKazeiHiKazei.Width = 2.868F;
            // 
            // lblZeinukiTorihikiKazei
            // 
            this.lblZeinukiTorihikiKazei.Height = 0.2F;
            this.lblZeinukiTorihikiKazei.Left = 2.4F;
            this.lblZeinukiTorihikiKazei.Name = "lblZeinukiTorihikiKazei";
            this.lblZeinukiTorihikiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblZeinukiTorihikiKazei.Text = "税抜取引";
            this.lblZeinukiTorihikiKazei.Top = 1.25F;
            this.lblZeinukiTorihikiKazei.Width = 0.956F;
            // 
            // lblShohizeiKazei
            // 
            this.lblShohizeiKazei.Height = 0.2F;
            this.lblShohizeiKazei.Left = 3.356F;
            this.lblShohizeiKazei.Name = "lblShohizeiKazei";
            this.lblShohizeiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblShohizeiKazei.Text = "振替消費税";
            this.lblShohizeiKazei.Top = 1.25F;
            this.lblShohizeiKazei.Width = 0.956F;
            // 
            // lblZeikomiTorihikiKazei
            // 
            this.lblZeikomiTorihikiKazei.Height = 0.2F;
            this.lblZeikomiTorihikiKazei.Left = 4.312F;
            this.lblZeikomiTorihikiKazei.Name = "lblZeikomiTorihikiKazei";
            this.lblZeikomiTorihikiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblZeikomiTorihikiKazei.Text = "税込取引";
            this.lblZeikomiTorihikiKazei.Top = 1.25F;
            this.lblZeikomiTorihikiKazei.Width = 0.956F;
            // 
            // lblZeinukiTorihikiHiKaazei
            // 
            this.lblZeinukiTorihikiHiKaazei.Height = 0.2F;
            this.lblZeinukiTorihikiHiKaazei.Left = 5.268F;
            this.lblZeinukiTorihikiHiKaazei.Name = "lblZeinukiTorihikiHiKaazei";
            this.lblZeinukiTorihikiHiKaazei.Style = "font-size: 8pt; text-align: center";
            this.lblZeinukiTorihikiHiKaazei.Text = "税抜取引";
            this.lblZeinukiTorihikiHiKaazei.Top = 1.25F;
            this.lblZeinukiTorihikiHiKaazei.Width = 0.956F;
            // 
            // lblShohizeiHiKazei
            // 
            this.lblShohizeiHiKazei.Height = 0.2F;
            this.lblShohizeiHiKazei.Left = 6.224F;
            this.lblShohizeiHiKazei.Name = "lblShohizeiHiKazei";
            this.lblShohizeiHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblShohizeiHiKazei.Text = "振替消費税";
            this.lblShohizeiHiKazei.Top = 1.25F;
            this.lblShohizeiHiKazei.Width = 0.956F;
            // 
            // lblZeikomiTorihikiHiKazei
            // 
            this.lblZeikomiTorihikiHiKazei.Height = 0.2F;
            this.lblZeikomiTorihikiHiKazei.Left = 7.18F;
            this.lblZeikomiTorihikiHiKazei.Name = "lblZeikomiTorihikiHiKazei";
            this.lblZeikomiTorihikiHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblZeikomiTorihikiHiKazei.Text = "税込取引";
            this.lblZeikomiTorihikiHiKazei.Top = 1.25F;
            this.lblZeikomiTorihikiHiKazei.Width = 0.956F;
            // 
            // lblZeinukiTorihikiKazeiHiKaazei
            // 
            this.lblZeinukiTorihikiKazeiHiKaazei.Height = 0.2F;
            this.lblZeinukiTorihikiKazeiHiKaazei.Left = 8.136F;
            this.lblZeinukiTorihikiKazeiHiKaazei.Name = "lblZeinukiTorihikiKazeiHiKaazei";
            this.lblZeinukiTorihikiKazeiHiKaazei.Style = "font-size: 8pt; text-align: center";
            this.lblZeinukiTorihikiKazeiHiKaazei.Text = "税抜取引";
            this.lblZeinukiTorihikiKazeiHiKaazei.Top = 1.25F;
            this.lblZeinukiTorihikiKazeiHiKaazei.Width = 0.956F;
            // 
            // lblShohizeiKazeiHiKazei
            // 
            this.lblShohizeiKazeiHiKazei.Height = 0.2F;
            this.lblShohizeiKazeiHiKazei.Left = 9.092F;
            this.lblShohizeiKazeiHiKazei.Name = "lblShohizeiKazeiHiKazei";
            this.lblShohizeiKazeiHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblShohizeiKazeiHiKazei.Text = "振替消費税";
            this.lblShohizeiKazeiHiKazei.Top = 1.25F;
            this.lblShohizeiKazeiHiKazei.Width = 0.956F;
            // 
            // lblZeikomiTorihikiKazeiHiKazei
            // 
            this.lblZeikomiTorihikiKazeiHiKazei.Height = 0.2F;
            this.lblZeikomiTorihikiKazeiHiKazei.Left = 10.048F;
            this.lblZeikomiTorihikiKazeiHiKazei.Name = "lblZeikomiTorihikiKazeiHiKazei";
            this.lblZeikomiTorihikiKazeiHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblZeikomiTorihikiKazeiHiKazei.Text = "税込取引";
            this.lblZeikomiTorihikiKazeiHiKazei.Top = 1.25F;
            this.lblZeikomiTorihikiKazeiHiKazei.Width = 0.956F;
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
            // ZeinukiTorihikiKazei
            // 
            this.ZeinukiTorihikiKazei.Height = 0.2F;
            this.ZeinukiTorihikiKazei.Left = 2.4F;
            this.ZeinukiTorihikiKazei.Name = "ZeinukiTorihikiKazei";
            this.ZeinukiTorihikiKazei.Style = "text-align: right";
            this.ZeinukiTorihikiKazei.Text = "";
            this.ZeinukiTorihikiKazei.Top = 0F;
            this.ZeinukiTorihikiKazei.Width = 0.956F;
            // 
            // ShohizeiKazei
            // 
            this.ShohizeiKazei.Height = 0.2F;
            this.ShohizeiKazei.Left = 3.356F;
            this.ShohizeiKazei.Name = "ShohizeiKazei";
            this.ShohizeiKazei.Style = "text-align: right";
            this.ShohizeiKazei.Text = "";
            this.ShohizeiKazei.Top = 0F;
            this.ShohizeiKazei.Width = 0.956F;
            // 
            // ZeikomiTorihikiKazei
            // 
            this.ZeikomiTorihikiKazei.Height = 0.2F;
            this.ZeikomiTorihikiKazei.Left = 4.312F;
            this.ZeikomiTorihikiKazei.Name = "ZeikomiTorihikiKazei";
            this.ZeikomiTorihikiKazei.Style = "text-align: right";
            this.ZeikomiTorihikiKazei.Text = "";
            this.ZeikomiTorihikiKazei.Top = 0F;
            this.ZeikomiTorihikiKazei.Width = 0.956F;
            // 
            // ZeinukiTorihikiHiKaazei
            // 
            this.ZeinukiTorihikiHiKaazei.Height = 0.2F;
            this.ZeinukiTorihikiHiKaazei.Left = 5.268F;
            this.ZeinukiTorihikiHiKaazei.Name = "ZeinukiTorihikiHiKaazei";
            this.ZeinukiTorihikiHiKaazei.Style = "text-align: right";
            this.ZeinukiTorihikiHiKaazei.Text = "";
            this.ZeinukiTorihikiHiKaazei.Top = 0F;
            this.ZeinukiTorihikiHiKaazei.Width = 0.956F;
            // 
            // ShohizeiHiKazei
            // 
            this.ShohizeiHiKazei.Height = 0.2F;
            this.ShohizeiHiKazei.Left = 6.224F;
            this.ShohizeiHiKazei.Name = "ShohizeiHiKazei";
            this.ShohizeiHiKazei.Style = "text-align: right";
            this.ShohizeiHiKazei.Text = "";
            this.ShohizeiHiKazei.Top = 0F;
            this.ShohizeiHiKazei.Width = 0.956F;
            // 
            // ZeikomiTorihikiHiKazei
            // 
            this.ZeikomiTorihikiHiKazei.Height = 0.2F;
            this.ZeikomiTorihikiHiKazei.Left = 7.18F;
            this.ZeikomiTorihikiHiKazei.Name = "ZeikomiTorihikiHiKazei";
            this.ZeikomiTorihikiHiKazei.Style = "text-align: right";
            this.ZeikomiTorihikiHiKazei.Text = "";
            this.ZeikomiTorihikiHiKazei.Top = 0F;
            this.ZeikomiTorihikiHiKazei.Width = 0.956F;
            // 
            // ZeinukiTorihikiKazeiHiKaazei
            // 
            this.ZeinukiTorihikiKazeiHiKaazei.Height = 0.2F;
            this.ZeinukiTorihikiKazeiHiKaazei.Left = 8.136F;
            this.ZeinukiTorihikiKazeiHiKaazei.Name = "ZeinukiTorihikiKazeiHiKaazei";
            this.ZeinukiTorihikiKazeiHiKaazei.Style = "text-align: right";
            this.ZeinukiTorihikiKazeiHiKaazei.Text = "";
            this.ZeinukiTorihikiKazeiHiKaazei.Top = 0F;
            this.ZeinukiTorihikiKazeiHiKaazei.Width = 0.956F;
            // 
            // ShohizeiKazeiHiKazei
            // 
            this.ShohizeiKazeiHiKazei.Height = 0.2F;
            this.ShohizeiKazeiHiKazei.Left = 9.092F;
            this.ShohizeiKazeiHiKazei.Name = "ShohizeiKazeiHiKazei";
            this.ShohizeiKazeiHiKazei.Style = "text-align: right";
            this.ShohizeiKazeiHiKazei.Text = "";
            this.ShohizeiKazeiHiKazei.Top = 0F;
            this.ShohizeiKazeiHiKazei.Width = 0.956F;
            // 
            // ZeikomiTorihikiKazeiHiKazei
            // 
            this.ZeikomiTorihikiKazeiHiKazei.Height = 0.2F;
            this.ZeikomiTorihikiKazeiHiKazei.Left = 10.048F;
            this.ZeikomiTorihikiKazeiHiKazei.Name = "ZeikomiTorihikiKazeiHiKazei";
            this.ZeikomiTorihikiKazeiHiKazei.Style = "text-align: right";
            this.ZeikomiTorihikiKazeiHiKazei.Text = "";
            this.ZeikomiTorihikiKazeiHiKazei.Top = 0F;
            this.ZeikomiTorihikiKazeiHiKazei.Width = 0.956F;
            // 
            // lblShohizeigakutoKazei
            // 
            this.lblShohizeigakutoKazei.Height = 0.2F;
            this.lblShohizeigakutoKazei.Left = 3.356F;
            this.lblShohizeigakutoKazei.Name = "lblShohizeigakutoKazei";
            this.lblShohizeigakutoKazei.Style = "font-size: 8pt; text-align: center";
            this.lblShohizeigakutoKazei.Text = "消費税額等";
            this.lblShohizeigakutoKazei.Top = 0F;
            this.lblShohizeigakutoKazei.Width = 0.956F;
            // 
            // lblShohizeigakutoHiKazei
            // 
            this.lblShohizeigakutoHiKazei.Height = 0.2F;
            this.lblShohizeigakutoHiKazei.Left = 6.224F;
            this.lblShohizeigakutoHiKazei.Name = "lblShohizeigakutoHiKazei";
            this.lblShohizeigakutoHiKazei.Style = "font-size: 8pt; text-align: center";
            this.lblShohizeigakutoHiKazei.Text = "消費税額等";
            this.lblShohizeigakutoHiKazei.Top = 0F;
            this.lblShohizeigakutoHiKazei.Width = 0.956F;
            // 
            // lblShohizeigakuto
            // 
            this.lblShohizeigakuto.Height = 0.2F;
            this.lblShohizeigakuto.Left = 9.092F;
            this.lblShohizeigakuto.Name = "lblShohizeigakuto";
            this.lblShohizeigakuto.Style = "font-size: 8pt; text-align: center";
            this.lblShohizeigakuto.Text = "消費税額等";
            this.lblShohizeigakuto.Top = 0F;
            this.lblShohizeigakuto.Width = 0.956F;
            // 
            // lblGokei
            // 
            this.lblGokei.Height = 0.2F;
            this.lblGokei.Left = 0F;
            this.lblGokei.Name = "lblGokei";
            this.lblGokei.Style = "font-size: 9pt";
            this.lblGokei.Text = "合　計";
            this.lblGokei.Top = 0.2F;
            this.lblGokei.Width = 2.4F;
            // 
            // ZeinukiTorihikiKazeiGokei
            // 
            this.ZeinukiTorihikiKazeiGokei.Height = 0.2F;
            this.ZeinukiTorihikiKazeiGokei.Left = 2.4F;
            this.ZeinukiTorihikiKazeiGokei.Name = "ZeinukiTorihikiKazeiGokei";
            this.ZeinukiTorihikiKazeiGokei.Style = "text-align: right";
            this.ZeinukiTorihikiKazeiGokei.Text = "";
            this.ZeinukiTorihikiKazeiGokei.Top = 0.2F;
            this.ZeinukiTorihikiKazeiGokei.Width = 0.956F;
            // 
            // ShohizeiKazeiGokei
            // 
            this.ShohizeiKazeiGokei.Height = 0.2F;
            this.ShohizeiKazeiGokei.Left = 3.356F;
            this.ShohizeiKazeiGokei.Name = "ShohizeiKazeiGokei";
            this.ShohizeiKazeiGokei.Style = "text-align: right";
            this.ShohizeiKazeiGokei.Text = "";
            this.ShohizeiKazeiGokei.Top = 0.2F;
            this.ShohizeiKazeiGokei.Width = 0.956F;
            // 
            // ZeikomiTorihikiKazeiGokei
            // 
            this.ZeikomiTorihikiKazeiGokei.Height = 0.2F;
            this.ZeikomiTorihikiKazeiGokei.Left = 4.312F;
            this.ZeikomiTorihikiKazeiGokei.Name = "ZeikomiTorihikiKazeiGokei";
            this.ZeikomiTorihikiKazeiGokei.Style = "text-align: right";
            this.ZeikomiTorihikiKazeiGokei.Text = "";
            this.ZeikomiTorihikiKazeiGokei.Top = 0.2F;
            this.ZeikomiTorihikiKazeiGokei.Width = 0.956F;
            // 
            // ZeinukiTorihikiHiKaazeiGokei
            // 
            this.ZeinukiTorihikiHiKaazeiGokei.Height = 0.2F;
            this.ZeinukiTorihikiHiKaazeiGokei.Left = 5.268F;
            this.ZeinukiTorihikiHiKaazeiGokei.Name = "ZeinukiTorihikiHiKaazeiGokei";
            this.ZeinukiTorihikiHiKaazeiGokei.Style = "text-align: right";
            this.ZeinukiTorihikiHiKaazeiGokei.Text = "";
            this.ZeinukiTorihikiHiKaazeiGokei.Top = 0.2F;
            this.ZeinukiTorihikiHiKaazeiGokei.Width = 0.956F;
            // 
            // ShohizeiHiKazeiGokei
            // 
            this.ShohizeiHiKazeiGokei.Height = 0.2F;
            this.ShohizeiHiKazeiGokei.Left = 6.224F;
            this.ShohizeiHiKazeiGokei.Name = "ShohizeiHiKazeiGokei";
            this.ShohizeiHiKazeiGokei.Style = "text-align: right";
            this.ShohizeiHiKazeiGokei.Text = "";
            this.ShohizeiHiKazeiGokei.Top = 0.2F;
            this.ShohizeiHiKazeiGokei.Width = 0.956F;
            // 
            // ZeikomiTorihikiHiKazeiGokei
            // 
            this.ZeikomiTorihikiHiKazeiGokei.Height = 0.2F;
            this.ZeikomiTorihikiHiKazeiGokei.Left = 7.18F;
            this.ZeikomiTorihikiHiKazeiGokei.Name = "ZeikomiTorihikiHiKazeiGokei";
            this.ZeikomiTorihikiHiKazeiGokei.Style = "text-align: right";
            this.ZeikomiTorihikiHiKazeiGokei.Text = "";
            this.ZeikomiTorihikiHiKazeiGokei.Top = 0.2F;
            this.ZeikomiTorihikiHiKazeiGokei.Width = 0.956F;
            // 
            // ZeinukiTorihikiKazeiHiKaazeiGokei
            // 
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Height = 0.2F;
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Left = 8.136F;
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Name = "ZeinukiTorihikiKazeiHiKaazeiGokei";
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Style = "text-align: right";
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Text = "";
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Top = 0.2F;
            this.ZeinukiTorihikiKazeiHiKaazeiGokei.Width = 0.956F;
            // 
            // ShohizeiKazeiHiKazeiGokei
            // 
            this.ShohizeiKazeiHiKazeiGokei.Height = 0.2F;
            this.ShohizeiKazeiHiKazeiGokei.Left = 9.092F;
            this.ShohizeiKazeiHiKazeiGokei.Name = "ShohizeiKazeiHiKazeiGokei";
            this.ShohizeiKazeiHiKazeiGokei.Style = "text-align: right";
            this.ShohizeiKazeiHiKazeiGokei.Text = "";
            this.ShohizeiKazeiHiKazeiGokei.Top = 0.2F;
            this.ShohizeiKazeiHiKazeiGokei.Width = 0.956F;
            // 
            // ZeikomiTorihikiKazeiHiKazeiGokei
            // 
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Height = 0.2F;
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Left = 10.048F;
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Name = "ZeikomiTorihikiKazeiHiKazeiGokei";
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Style = "text-align: right";
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Text = "";
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Top = 0.2F;
            this.ZeikomiTorihikiKazeiHiKazeiGokei.Width = 0.956F;
            // 
            // KojoShohizeigakuGokei
            // 
            this.KojoShohizeigakuGokei.Height = 0.2F;
            this.KojoShohizeigakuGokei.Left = 10.048F;
            this.KojoShohizeigakuGokei.Name = "KojoShohizeigakuGokei";
            this.KojoShohizeigakuGokei.Style = "text-align: right";
            this.KojoShohizeigakuGokei.Text = "";
            this.KojoShohizeigakuGokei.Top = 0.45F;
            this.KojoShohizeigakuGokei.Width = 0.956F;
            // 
            // lblKojo
            // 
            this.lblKojo.Height = 0.2F;
            this.lblKojo.Left = 9.092F;
            this.lblKojo.Name = "lblKojo";
            this.lblKojo.Style = "font-size: 9pt";
            this.lblKojo.Text = "控除対象仕入税額";
            this.lblKojo.Top = 0.45F;
            this.lblKojo.Width = 0.956F;
            // 
            // SubZeiritsu
            // 
            this.SubZeiritsu.Height = 0.2F;
            this.SubZeiritsu.Left = 0F;
            this.SubZeiritsu.Name = "SubZeiritsu";
            this.SubZeiritsu.Top = 0.75F;
            this.SubZeiritsu.Width = 11.0F;
            // 
            // ZaiShKeisanShiireMeisaiOutputEdit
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
        }
        #endregion
    }
}
