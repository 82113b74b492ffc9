/*
 * Adds ZaiShKeisanShiireOutputEdit documents for the KazeiShiire50PerKojo breakdown when the
 * report engine raises ReportStart, and releases the held result on ReportEnd. The result object
 * read from OutputInfo.Customize is marked with that breakdown, and then the breakdown's dataset
 * list is walked. Each dataset whose first table is non-empty sets bunkatsuKikan to its index and
 * gets one AddDocument call with the shared OutputInfo.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiShiire50KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiire50KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiire50KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiire50KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiire50KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // A null Customize skips output entirely; any object other than a
            // ZaiShKeisanOutputResultData would fail the cast below.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire50PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // An empty list, or a list of empty datasets, adds no documents at all.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiire50KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }
	}
}
