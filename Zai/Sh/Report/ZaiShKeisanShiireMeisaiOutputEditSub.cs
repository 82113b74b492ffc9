/*
 * Splits the parent report's total data into one printed block per distinct ZeiritsuKbn, each
 * printed by its own ZaiShKeisanShiireMeisaiOutputEditSub2 subreport. ReportStart takes the data
 * from the parent report's OutputInfo.Customize and binds one row for each tax-rate class.
 * Detail_Format then runs once per bound row and hands that row's class to a new Sub2. ReportEnd
 * releases the data reference.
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
    /// ZaiShKeisanShiireMeisaiOutputEditSub：仕入明細の税率ごとの集計。親（ZaiShKeisanShiireMeisaiOutputEdit）の帳票データの
    /// 合計データ（KeisanShiireKamotsuOutputGokeiDs）の税率区分ごとに1行、その税率区分の集計（ZaiShKeisanShiireMeisaiOutputEditSub2）を置く。
    /// </summary>
    public partial class ZaiShKeisanShiireMeisaiOutputEditSub : ZaiFwAREditBase
    {
        #region "部品の宣言"
        private GrapeCity.ActiveReports.SectionReportModel.Detail _Detail;
        private GrapeCity.ActiveReports.SectionReportModel.Detail Detail {
            get { return _Detail; }
            // Unhooking the old section before hooking the new one keeps a single Format
            // subscription, and assigning Detail in InitializeComponent is what connects
            // Detail_Format.
            set {
                if ((_Detail != null))
                    _Detail.Format -= Detail_Format;
                _Detail = value;
                if ((_Detail != null))
                    _Detail.Format += Detail_Format;
            }
        }
        private GrapeCity.ActiveReports.SectionReportModel.SubReport SubZeiritsuKbn;
        #endregion

        /// <summary>帳票データ（親の出力情報のもの。Sub2 が読む）</summary>
        internal ZaiShKeisanOutputResultData customInfo;

        public ZaiShKeisanShiireMeisaiOutputEditSub()
        {
            this.ReportStart += new EventHandler(ZaiShKeisanShiireMeisaiOutputEditSub_ReportStart);
            this.ReportEnd += new EventHandler(ZaiShKeisanShiireMeisaiOutputEditSub_ReportEnd);
            InitializeComponent();
            // 帳票種別を設定
            Category = ZaiFwConst.Category.Zei;
        }

        private void ZaiShKeisanShiireMeisaiOutputEditSub_ReportStart(object sender, EventArgs e)
        {
            // The casts throw if the parent is not a ZaiFwAREditBase or if its Customize does not
            // hold a ZaiShKeisanOutputResultData.
            customInfo = (ZaiShKeisanOutputResultData)((ZaiFwAREditBase)this.ParentReport).OutputInfo.Customize;

            // 税率区分ごとに1行（合計データの順、同じ税率区分の2行目からは除く）
            System.Collections.Generic.List<DataRow> rows = new System.Collections.Generic.List<DataRow>();
            System.Collections.Generic.List<string> kbns = new System.Collections.Generic.List<string>();
            foreach (DataRow row in customInfo.KeisanShiireKamotsuOutputGokeiDs.C_ZaiShKeisanShiireKamotsuOutputGokei.Rows)
            {
                string kbn = NullReplace.NStr(row["ZeiritsuKbn"]);
                // The first row seen for each class is kept. For example, classes A, B, A give two
                // rows, the first A and the B, in that order.
                if (!kbns.Contains(kbn))
                {
                    kbns.Add(kbn);
                    rows.Add(row);
                }
            }
            // An empty total table binds no rows, so no Sub2 is created.
            this.DataSource = rows;
        }

        private void Detail_Format(object sender, EventArgs e)
        {
            // Each row gets a new instance so that each subreport keeps its own OutputZeiritsuKbn.
            ZaiShKeisanShiireMeisaiOutputEditSub2 report = new ZaiShKeisanShiireMeisaiOutputEditSub2();
            report.OutputZeiritsuKbn = NullReplace.NStr(this.Fields["ZeiritsuKbn"].Value);
            this.SubZeiritsuKbn.Report = report;
        }

        private void ZaiShKeisanShiireMeisaiOutputEditSub_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }


        #region " ActiveReportsデザイナで生成されたコード "
        private void InitializeComponent()
        {
            this.Detail = new GrapeCity.ActiveReports.SectionReportModel.Detail();
            this.SubZeiritsuKbn = new GrapeCity.ActiveReports.SectionReportModel.SubReport();
            // 
            // Detail
            // 
            this.Detail.Controls.AddRange(new GrapeCity.ActiveReports.SectionReportModel.ARControl[] { this.SubZeiritsuKbn });
            this.Detail.Height = 0.2F;
            this.Detail.Name = "Detail";
            this.Detail.CanGrow = true;
            // 
            // SubZeiritsuKbn
            // 
            this.SubZeiritsuKbn.Height = 0.2F;
            this.SubZeiritsuKbn.Left = 0F;
            this.SubZeiritsuKbn.Name = "SubZeiritsuKbn";
            this.SubZeiritsuKbn.Top = 0F;
            this.SubZeiritsuKbn.Width = 7.3F;
            // 
            // ZaiShKeisanShiireMeisaiOutputEditSub
            // 
            this.MasterReport = false;
            this.PrintWidth = 7.3F;
            this.Sections.Add(this.Detail);
        }
        #endregion
    }
}
