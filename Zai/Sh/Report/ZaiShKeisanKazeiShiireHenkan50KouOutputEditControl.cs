/*
 * Produces ZaiShKeisanShiireOutputEdit documents for the KazeiShiireHenkan50PerKojo breakdown. The
 * ReportStart handler casts OutputInfo.Customize to the calculation result and stamps it with that
 * breakdown. It then walks the breakdown's dataset list and adds a document for each dataset whose
 * first table is not empty, with bunkatsuKikan holding that index at the time of each AddDocument
 * call. The ReportEnd handler nulls the field.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

// 主計在庫計算結果出力
namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
	[ClassVersion("1.9.0")]
	public class ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl : AREditControllerBase
	{
		private ZaiShKeisanOutputResultData customInfo;

		// コンストラクタ
		public ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl()
		{
            this.ReportEnd += new EventHandler(ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl_ReportEnd);
		    this.ReportStart += new EventHandler(ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl_ReportStart);
		}

        private void ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // When no result is stored, output is skipped and no document is added.
            if (this.OutputInfo.Customize == null)
            {
                return;
            }

            //カスタム領域に保存した情報を取得
            customInfo = (ZaiShKeisanOutputResultData)this.OutputInfo.Customize;

            //ReportEdit に渡す主計課税用配分区分
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.KazeiShiireHenkan50PerKojo;

            //対象行を検索して、ReportEdit に投げ出力する
            for (int ii = 0; ii <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; ii++)
            {
                //レポート編集に渡すコンテキストの設定
                if (customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][ii].Tables[0].Rows.Count != 0)
                {
                    // The breakdown value set above is used as the list index, so it selects which
                    // datasets are counted here.
                    customInfo.bunkatsuKikan = ii;
                    this.OutputInfo.Customize = customInfo;
                    ZaiShKeisanShiireOutputEdit oReport = new ZaiShKeisanShiireOutputEdit();
                    this.AddDocument(oReport, this.OutputInfo);
                }
            }
        }

        private void ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            // ReportStart always sets this again before reading it, so clearing it here loses
            // nothing for the next run.
            customInfo = null;
        }
	}
}
