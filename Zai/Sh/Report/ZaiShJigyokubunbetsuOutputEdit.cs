/*
 * Builds a landscape consumption-tax report whose layout is made at run time from the columns of
 * the header, detail and Gokei2 tables in the result data taken from OutputInfo.Customize.
 * ReportStart creates one 0.8-inch text box per column, binds the detail boxes to the detail table
 * by column name, and writes the first Gokei2 row into the report footer once. PageHeader_Format
 * copies the first header row into the header boxes on every page. Each Detail_Format advances
 * CurrentMeisaiSourceRowIndex and attaches a new ZaiShJigyokubunbetsuOutputEditSub, which reads
 * OutputResultData and that counter minus one to pick its Gokei1 rows, so ReportStart must run
 * before any detail band.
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
    /// 事業区分別の消費税計算表。frmZaiShJigyokubunbetsuOutput が ZaiShJigyokubunbetsuOutputResultData を渡す。
    /// 見出しデータの1行目を頁見出しに、明細データの行ごとに明細とその連番の合計1（ZaiShJigyokubunbetsuOutputEditSub）を、
    /// 末尾に合計2を出力する。見出し・明細・合計2の項目は各データの列ごとに作る（項目名は列名）。
    /// </summary>
    public partial class ZaiShJigyokubunbetsuOutputEdit : ZaiFwAREditBase
    {
        #region "部品の宣言"
        private GrapeCity.ActiveReports.SectionReportModel.PageHeader _PageHeader;
        /// <summary>
        /// Replacing the section moves the Format handler from the old section to the new one, so
        /// PageHeader_Format is attached to one section at a time.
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
        private GrapeCity.ActiveReports.SectionReportModel.ReportFooter ReportFooter;
        private GrapeCity.ActiveReports.SectionReportModel.PageFooter PageFooter;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KomonsakiID;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox KomonsakiName;
        private GrapeCity.ActiveReports.SectionReportModel.TextBox Page;
        private GrapeCity.ActiveReports.SectionReportModel.SubReport SubGokei1;
        #endregion

        /// <summary>帳票データ（ZaiShJigyokubunbetsuOutputEditSub が読む）</summary>
        public ZaiShJigyokubunbetsuOutputResultData OutputResultData { get; private set; }

        /// <summary>
        /// 次に出力する明細データの行番号（明細の書式設定のたびに進む）。サブレポートは 1 を引いて今の明細行を読む。
        /// </summary>
        public int CurrentMeisaiSourceRowIndex { get; private set; }

        /// <summary>見出しデータの1行目</summary>
        private DataRow header;

        /// <summary>
        /// InitializeComponent assigns PageHeader and Detail through their properties, which is
        /// what hooks their Format handlers.
        /// </summary>
        public ZaiShJigyokubunbetsuOutputEdit()
        {
            this.ReportStart += new EventHandler(ZaiShJigyokubunbetsuOutputEdit_ReportStart);
            this.ReportEnd += new EventHandler(ZaiShJigyokubunbetsuOutputEdit_ReportEnd);
            InitializeComponent();
            // 帳票種別を設定
            Category = ZaiFwConst.Category.Zei;
        }

        private void ZaiShJigyokubunbetsuOutputEdit_ReportStart(object sender, EventArgs e)
        {
            // This is a direct cast, so Customize must hold this result type.
            OutputResultData = (ZaiShJigyokubunbetsuOutputResultData)this.OutputInfo.Customize;
            // Starting at 0 means the first Detail_Format raises it to 1, and the sub-report then
            // reads row 0.
            CurrentMeisaiSourceRowIndex = 0;

            header = null;
            if (OutputResultData.JigyokubunbetsuOutputHeaderDs != null && OutputResultData.JigyokubunbetsuOutputHeaderDs.Tables[0].Rows.Count != 0)
            {
                header = OutputResultData.JigyokubunbetsuOutputHeaderDs.Tables[0].Rows[0];
                // A top of 0.3 places the column boxes below the fixed ID, name and page boxes,
                // which sit at 0 with a height of 0.2.
                AddItems(this.PageHeader, header.Table, 0.3F, false);
            }

            // 明細：明細データの列ごとの項目（列名で関連付け）と、その下に連番の合計1
            DataTable meisai = OutputResultData.JigyokubunbetsuOutputMeisaiDs.Tables[0];
            AddItems(this.Detail, meisai, 0F, true);
            // The bound boxes fill the band from 0 to 0.2, and the sub-report fills 0.2 to 0.4, so
            // the fixed 0.4 height holds both.
            this.SubGokei1.Top = 0.2F;
            this.Detail.Height = 0.4F;
            this.DataSource = meisai;

            // 合計2
            if (OutputResultData.JigyokubunbetsuOutputGokei2Ds != null && OutputResultData.JigyokubunbetsuOutputGokei2Ds.Tables[0].Rows.Count != 0)
            {
                // The footer boxes are not bound, so their values are set once here from the first
                // Gokei2 row, found by column name.
                AddItems(this.ReportFooter, OutputResultData.JigyokubunbetsuOutputGokei2Ds.Tables[0], 0F, false);
                DataRow gokei2 = OutputResultData.JigyokubunbetsuOutputGokei2Ds.Tables[0].Rows[0];
                foreach (DataColumn col in gokei2.Table.Columns)
                {
                    ((TextBox)this.ReportFooter.Controls[col.ColumnName]).Value = gokei2[col];
                }
            }

            this.Page.SummaryRunning = SummaryRunning.All;
            this.Page.SummaryType = SummaryType.PageCount;
        }

        /// <summary>
        /// 表の列ごとにテキストボックスを作ってセクションに置く（金額は3桁区切り）
        /// </summary>
        private void AddItems(Section section, DataTable table, float top, bool bind)
        {
            float left = 0F;
            foreach (DataColumn col in table.Columns)
            {
                // A name that is already taken is skipped without advancing left, so the next
                // column takes that slot.
                if (section.Controls[col.ColumnName] != null)
                {
                    continue;
                }
                TextBox box = new TextBox();
                box.Name = col.ColumnName;
                // Columns run left to right at 0.8-inch steps; for example, the third added box
                // starts at 1.6.
                box.Left = left;
                box.Top = top;
                box.Width = 0.8F;
                box.Height = 0.2F;
                box.CanGrow = false;
                // Only decimal columns get the "#,##0" pattern; other types keep the default
                // format.
                if (col.DataType == typeof(decimal))
                {
                    box.OutputFormat = GetOutputFormat("#,##0");
                }
                if (bind)
                {
                    box.DataField = col.ColumnName;
                }
                section.Controls.Add(box);
                left += 0.8F;
            }
        }

        private void PageHeader_Format(object sender, EventArgs e)
        {
            PageHeaderFormat(sender, e);
            this.KomonsakiID.Value = this.UserContext.Komonsaki.KomonsakiID;
            this.KomonsakiName.Value = this.UserContext.Komonsaki.Name;
            if (header == null)
            {
                return;
            }
            foreach (DataColumn col in header.Table.Columns)
            {
                // Names with no control, or whose control is not a TextBox, are passed over.
                if (this.PageHeader.Controls[col.ColumnName] is TextBox)
                {
                    ((TextBox)this.PageHeader.Controls[col.ColumnName]).Value = header[col];
                }
            }
        }

        private void Detail_Format(object sender, EventArgs e)
        {
            // The sub-report reads the row now printed as CurrentMeisaiSourceRowIndex - 1.
            CurrentMeisaiSourceRowIndex++;
            // A fresh instance for each row makes the sub-report run its ReportStart again,
            // reading the counter that was just advanced.
            this.SubGokei1.Report = new ZaiShJigyokubunbetsuOutputEditSub();
        }

        private void ZaiShJigyokubunbetsuOutputEdit_ReportEnd(object sender, EventArgs e)
        {
            // Clearing the row means a later run cannot fill its page header from a stale row.
            header = null;
        }

        #region " ActiveReportsデザイナで生成されたコード "
        private void InitializeComponent()
        {
            this.PageHeader = new GrapeCity.ActiveReports.SectionReportModel.PageHeader();
            this.Detail = new GrapeCity.ActiveReports.SectionReportModel.Detail();
            this.ReportFooter = new GrapeCity.ActiveReports.SectionReportModel.ReportFooter();
            this.PageFooter = new GrapeCity.ActiveReports.SectionReportModel.PageFooter();
            this.KomonsakiID = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.KomonsakiName = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.Page = new GrapeCity.ActiveReports.SectionReportModel.TextBox();
            this.SubGokei1 = new GrapeCity.ActiveReports.SectionReportModel.SubReport();
            // 
            // PageHeader
            // 
            this.PageHeader.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.KomonsakiID, this.KomonsakiName, this.Page });
            this.PageHeader.Height = 0.6F;
            this.PageHeader.Name = "PageHeader";
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.SubGokei1 });
            this.Detail.Height = 0.4F;
            this.Detail.Name = "Detail";
            this.Detail.CanGrow = false;
            // 
            // ReportFooter
            // 
            this.ReportFooter.Height = 0.2F;
            this.ReportFooter.Name = "ReportFooter";
            this.ReportFooter.CanGrow = false;
            // 
            // PageFooter
            // 
            this.PageFooter.Height = 0.2F;
            this.PageFooter.Name = "PageFooter";
            // 
            // KomonsakiID
            // 
            this.KomonsakiID.Height = 0.2F;
            this.KomonsakiID.Left = 0F;
            this.KomonsakiID.Name = "KomonsakiID";
            this.KomonsakiID.Top = 0F;
            this.KomonsakiID.Width = 0.7F;
            // 
            // KomonsakiName
            // 
            this.KomonsakiName.Height = 0.2F;
            this.KomonsakiName.Left = 0.75F;
            this.KomonsakiName.Name = "KomonsakiName";
            this.KomonsakiName.Top = 0F;
            this.KomonsakiName.Width = 2.6F;
            // 
            // Page
            // 
            this.Page.Height = 0.2F;
            this.Page.Left = 10F;
            this.Page.Name = "Page";
            this.Page.Top = 0F;
            this.Page.Width = 0.4F;
            // 
            // SubGokei1
            // 
            this.SubGokei1.Height = 0.2F;
            this.SubGokei1.Left = 0F;
            this.SubGokei1.Name = "SubGokei1";
            this.SubGokei1.Top = 0.2F;
            this.SubGokei1.Width = 11F;
            // 
            // ZaiShJigyokubunbetsuOutputEdit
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
            this.PrintWidth = 11F;
            this.Sections.Add(this.PageHeader);
            this.Sections.Add(this.Detail);
            this.Sections.Add(this.ReportFooter);
            this.Sections.Add(this.PageFooter);
        }
        #endregion
    }
}
