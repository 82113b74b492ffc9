/*
 * Builds the report for the KazeiShiire70PerKojo breakdown. ReportStart takes the stored
 * calculation result, sets its ShohizeiUchiwakeID, and queues a ZaiShKeisanShiireOutputEdit for
 * every dataset in that breakdown's list that has rows in its first table, recording the index in
 * bunkatsuKikan first. ReportEnd clears the field.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public class ZaiShKeisanKazeiShiire70KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiire70KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiire70KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiire70KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiire70KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiire70PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // The index is written before AddDocument so that the object handed over
                    // carries the dataset being added.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    // Every call passes the same OutputInfo, whose Customize holds the same result
                    // object with the current index.
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiire70KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            // This drops this control's reference to the result; ReportStart assigns it again
            // before it is used.
            customInfo = null;
        }
	}
}
