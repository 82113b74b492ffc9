/*
 * Adds ZaiShKeisanShiireOutputEdit documents for the KazeiShiireHenkan breakdown. ReportStart
 * reads the saved calculation result, sets ShohizeiUchiwakeID to that breakdown, and uses its
 * value to pick the dataset list in KeisanOutputMeisaiDs. For each dataset with rows in its first
 * table, it records the index in bunkatsuKikan and calls AddDocument with the shared OutputInfo.
 * ReportEnd clears the held result.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiShiireHenkanOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiireHenkanOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireHenkanOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireHenkanOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiireHenkanOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // With no saved result, the handler ends here and no documents are added.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiireHenkan;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // An empty list adds no documents; a list of three datasets with 2, 2 and 0
                    // rows adds documents for index 0 and index 1.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireHenkanOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            // ReportStart sets this again before using it, so clearing it here is harmless to the
            // next run.
            customInfo = null;
        }
	}
}
