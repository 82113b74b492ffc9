/*
 * Adds one ZaiShKeisanShiireMeisaiOutputEdit document for each non-empty table of the
 * KeisanShiireKamotsuOutputMeisaiDs dataset on the stored calculation result. Unlike the breakdown
 * controls, it does not set ShohizeiUchiwakeID and walks that dataset's Tables directly rather
 * than a list of datasets. The table index goes into bunkatsuKikan before each AddDocument call,
 * and ReportEnd drops the held result.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    [ClassVersion("1.0.0")]
    public class ZaiShKeisanKazeiShiireMeisaiOutputEditControl : AREditControllerBase
    {
        private ZaiShKeisanOutputResultData customInfo;

        /// <summary>
        ///  コンストラクタ
        /// </summary>
        public ZaiShKeisanKazeiShiireMeisaiOutputEditControl()
        {
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireMeisaiOutputEditControl_ReportEnd);
            this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireMeisaiOutputEditControl_ReportStart);
        }

        private void ZaiShKeisanKazeiShiireMeisaiOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // When nothing is stored, no documents are added and customInfo is left unchanged.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //課税用配分区分の在庫計算結果が0件の場合は、区分ごとの帳票は表示しない
            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanShiireKamotsuOutputMeisaiDs.Tables.Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanShiireKamotsuOutputMeisaiDs.Tables[ii].Rows.Count != 0)
                {
                    // For example, tables with 4, 0 and 1 rows give two documents, with
                    // bunkatsuKikan 0 and then 2; a dataset with no tables adds none.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    // This uses the detail edit class rather than ZaiShKeisanShiireOutputEdit.
                    ZaiShKeisanShiireMeisaiOutputEdit oReport = new ZaiShKeisanShiireMeisaiOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireMeisaiOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }
    }
}
