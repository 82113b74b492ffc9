/*
 * Drives output for the KazeiShiire80PerKojo breakdown through the engine's ReportStart and
 * ReportEnd events. On start, the result in OutputInfo.Customize is tagged with that breakdown,
 * and its dataset list for the breakdown is scanned. Each dataset with rows in Tables[0] gets
 * bunkatsuKikan set to its index, and one ZaiShKeisanShiireOutputEdit is added with the shared
 * OutputInfo. On end, the field is cleared.
 */
using System;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiShiire80KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiire80KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiire80KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiire80KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiire80KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // Without a stored result there is nothing to look up, so no documents are added.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire80PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // Datasets with no rows are skipped, so the indices seen here can have gaps;
                    // for example, 0 and 2 when dataset 1 is empty.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiire80KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }
	}
}
