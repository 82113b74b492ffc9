/*
 * Outputs the KazeiShiireHenkan80PerKojo breakdown through the engine's ReportStart and ReportEnd
 * events. At start, the result stored in OutputInfo.Customize is marked with that breakdown, and
 * the breakdown's dataset list is scanned. For each dataset whose first table has rows,
 * bunkatsuKikan is set to its index, Customize is set to the result again, and one
 * ZaiShKeisanShiireOutputEdit is added. At end, the field is cleared.
 */
using System;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // A null Customize returns early and adds no documents.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiireHenkan80PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // Empty datasets add nothing, so a list of four with 1, 0, 0 and 9 rows gives
                    // documents for index 0 and 3.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            // Drops this control's reference to the result after the report ends.
            customInfo = null;
        }
	}
}
