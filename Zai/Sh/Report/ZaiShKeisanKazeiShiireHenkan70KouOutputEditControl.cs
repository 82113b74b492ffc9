/*
 * Handles output for the KazeiShiireHenkan70PerKojo breakdown. When ReportStart fires, the stored
 * calculation result gets that ShohizeiUchiwakeID, and every dataset in the matching list that has
 * rows in Tables[0] causes one ZaiShKeisanShiireOutputEdit to be added, with bunkatsuKikan set to
 * the dataset's index just before. ReportEnd then sets the field back to null.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public class ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // Nothing is output without a stored result; the cast that follows expects a
            // ZaiShKeisanOutputResultData.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiireHenkan70PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // For example, with datasets of 0, 0 and 6 rows, only index 2 reaches this
                    // point and a single document is added.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    // Each document receives the same OutputInfo instance.
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            customInfo = null;
        }
	}
}
