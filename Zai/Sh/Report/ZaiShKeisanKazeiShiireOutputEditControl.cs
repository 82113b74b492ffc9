/*
 * Outputs the KazeiShiire breakdown of the calculation result through the engine's ReportStart and
 * ReportEnd events. At start, the result in OutputInfo.Customize is given that ShohizeiUchiwakeID,
 * whose integer value indexes KeisanOutputMeisaiDs. Each dataset in the selected list whose first
 * table has rows gets bunkatsuKikan set to its index and one ZaiShKeisanShiireOutputEdit document.
 * At end, the field is set to null.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiShiireOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiireOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiireOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // A missing result ends the handler with no documents added.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // Datasets with no rows are skipped; for 0, 3 and 3 rows, documents are added
                    // for index 1 and index 2.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }
	}
}
