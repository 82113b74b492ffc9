/*
 * Builds the stocktaking calculation result report by taking the custom result data from
 * OutputInfo when the report starts and fixing its consumption tax breakdown ID to the stocktaking
 * value. It then walks that ID's list of split-period detail datasets and adds one
 * ZaiShKeisanShiireOutputEdit sub-document for each period whose first table has rows. Before each
 * AddDocument call, the one shared data object gets that period's index and is set back on
 * OutputInfo. When the report ends, the held reference is cleared.
 */
using System;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Zai.Sh.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// 棚卸計算結果出力レポートクラス
    /// </summary>
    [ClassVersion("1.9.0")]
    public class ZaiShKeisanTanaoroshiOutputEditControl : AREditControllerBase
    {
        #region フィールド

        /// <summary>
        /// レポートに出力する情報
        /// </summary>
        private ZaiShKeisanOutputResultData customInfo;

        #endregion フィールド

        #region コンストラクタ

        /// <summary>
        /// コンストラクタ
        /// </summary>
        public ZaiShKeisanTanaoroshiOutputEditControl()
        {
            // The work is only subscribed here, so nothing is built at construction; documents are
            // added only when ReportStart is raised.
            this.ReportEnd += ZaiShKeisanTanaoroshiOutputEditControl_ReportEnd;
            this.ReportStart += ZaiShKeisanTanaoroshiOutputEditControl_ReportStart;
        }

        /// <summary>
        /// レポート開始時に呼ばれ、レポートのデザインやページ設定を行う
        /// </summary>
        /// <param name="sender">イベント発行元のインスタンス</param>
        /// <param name="e">実行時の情報</param>
        private void ZaiShKeisanTanaoroshiOutputEditControl_ReportStart(object sender, EventArgs e)
        {
            // 棚卸計算情報を取得する
            if(OutputInfo.Customize == null)
            {
                // Without custom data, no sub-document is added and customInfo is left unassigned.
                return;
            }

            // 棚卸計算結果情報を取得する
            customInfo = (ZaiShKeisanOutputResultData)OutputInfo.Customize;

            // 消費税内訳ID（合計）を設定する
            customInfo.ShohizeiUchiwakeID = ZaiShConst.ShohizeiUchiwakeID.Tanaoroshi;

            // 分割期間分だけ単純仕入帳票を作成する
            for (int j = 0; j <= customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID].Count - 1; j++)
            {
                // 明細情報が無かった場合
                if(customInfo.KeisanOutputMeisaiDs[(int)customInfo.ShohizeiUchiwakeID][j].Tables[0].Rows.Count == 0)
                {
                    // 何もしない
                    continue;
                }

                // 表示させる期間の情報を取得する
                customInfo.bunkatsuKikan = j;

                // OutputInfoにCustomInfoを設定する
                OutputInfo.Customize = customInfo;

                // 単純仕入帳票を作成する
                ZaiShKeisanShiireOutputEdit report = new ZaiShKeisanShiireOutputEdit();
                // A new report instance is made for each qualifying period. For example, with
                // three periods where the middle one's first table is empty, two documents are
                // added, with bunkatsuKikan set to 0 and then 2.
                AddDocument(report, OutputInfo);
            }
        }

        #endregion コンストラクタ

        #region イベント

        /// <summary>
        /// レポート終了時に呼ばれ、レポート終了後の終了処理をおこなう
        /// </summary>
        /// <param name="sender">イベント発行元のインスタンス</param>
        /// <param name="e">実行時の情報</param>
        private void ZaiShKeisanTanaoroshiOutputEditControl_ReportEnd(object sender, EventArgs e)
        {
            // 棚卸計算結果情報を解放する
            customInfo = null;
        }

        #endregion イベント
    }
}
