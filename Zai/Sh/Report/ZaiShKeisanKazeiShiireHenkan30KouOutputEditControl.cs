/*
 * Handles report start and end for the KazeiShiireHenkan30PerKojo breakdown. At start, the
 * calculation result saved in OutputInfo.Customize is given that ShohizeiUchiwakeID, which also
 * selects which list in KeisanOutputMeisaiDs is read. One ZaiShKeisanShiireOutputEdit document is
 * added per dataset in that list whose first table has rows, after bunkatsuKikan is set to that
 * dataset's index.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	public class ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // A null Customize ends the handler before any field or document is touched.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiireHenkan30PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // For a list of two datasets with 3 and 4 rows, two documents are added, with
                    // bunkatsuKikan 0 and then 1.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            // Releases this control's hold on the result once the report ends.
            customInfo = null;
        }
	}
}
