/*
 * Handles the report engine's start and end events for the KazeiShiire30PerKojo breakdown. At
 * start it reads the calculation result stored in OutputInfo.Customize and sets its
 * ShohizeiUchiwakeID. It then adds one ZaiShKeisanShiireOutputEdit document for each dataset in
 * that breakdown's list whose first table has rows, writing the list index into bunkatsuKikan
 * before each AddDocument call. At end it drops the held result.
 */
using System;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public class ZaiShKeisanKazeiShiire30KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiire30KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiire30KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiire30KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiire30KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // With nothing stored, the handler adds no documents and leaves customInfo as it was.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire30PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // For example, datasets with 5, 0 and 2 rows give documents for index 0 and
                    // index 2.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiire30KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }
	}
}
