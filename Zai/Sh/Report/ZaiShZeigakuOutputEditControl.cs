/*
 * Picks which sub-editors fill the report from the selection code in the customize data. Below 3,
 * the list (1) and list (2) editors always run. Otherwise the list (1) editor always runs, and the
 * list (2) and list (3) editors run only when their datasets hold at least one row. Every
 * sub-editor gets the same report and info objects and this instance's UserContext, in a fixed
 * order.
 */
using System.Linq;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Report.Engine;
using Jalnorex.Ixvorio.Framework.Report;
using Jalnorex.Ixvorio.Zai.Fw.Report;
using Jalnorex.Ixvorio.Zai.Sh.Data;

using Jalnorex.Ixvorio.Framework.Library.Attribute;

namespace Jalnorex.Ixvorio.Zai.Sh.Report
{
    /// <summary>
    /// 公文書レポート編集クラス
    /// </summary>
    [ClassVersion("1.0.0")]
    public class ZaiShZeigakuOutputEditControl : ZaiFwEditBase
    {
        /// <summary>
        /// コンストラクタ
        /// </summary>
        public ZaiShZeigakuOutputEditControl()
        {
        }

        /// <summary>
        /// 出力帳票編集
        /// </summary>
        /// <param name="report">報告編集クラス</param>
        /// <param name="info">帳票に出力する情報</param>
        public override void OutputEdit(Framework.Report.Engine.EngineBase report, OutputInfoItem info)
        {
            // The cast throws InvalidCastException if Customize holds any other type.
            ZaiShZeigakuOutputData data = (ZaiShZeigakuOutputData)info.Customize;

            //データセット初期化
            info.Customize = data;

            // For example, a code of 2 takes this branch, while 3 or more takes the else branch.
            if (NullReplace.NInt(data.YoshiKbn) < 3)
            {
                //経過措置前帳票編集制御呼出

                //消費税科目別一覧表(1)
                ZaiShZeigaku1OutputEdit m_output = new ZaiShZeigaku1OutputEdit();
                // UserContext is copied before OutputEdit so the sub-editor runs with the caller's
                // context.
                m_output.UserContext = this.UserContext;
                m_output.OutputEdit(report, info);

                //消費税科目別一覧表(2)
                ZaiShZeigaku2OutputEdit m_output2 = new ZaiShZeigaku2OutputEdit();
                m_output2.UserContext = this.UserContext;
                m_output2.OutputEdit(report, info);

            }
            else
            {
                //経過措置後帳票編集制御呼出

                //消費税科目別一覧表(1)
                ZaiShZeigaku1After201910OutputEdit m_output =
                    new ZaiShZeigaku1After201910OutputEdit();
                m_output.UserContext = this.UserContext;
                m_output.OutputEdit(report, info);

                // The count check comes first because First() throws InvalidOperationException on
                // an empty table.
                var m_output2Ds = data.ShZeigakuOutput2After201910Ds.C_ZaiShZeigakuOutput2After201910;
                CZaiShZeigakuOutput2After201910Data.C_ZaiShZeigakuOutput2After201910Row m_output2Row = null;
                if (m_output2Ds.Rows.Count > 0)
                {
                    m_output2Row = m_output2Ds.First();
                }

                // The row is only tested for null and never read, so it just acts as an "any rows"
                // flag.
                if (m_output2Row != null)
                {
                    //消費税科目別一覧表(2)
                    ZaiShZeigaku2After201910OutputEdit m_output2 =
                        new ZaiShZeigaku2After201910OutputEdit();
                    m_output2.UserContext = this.UserContext;
                    m_output2.OutputEdit(report, info);
                }

                // This uses the same guard as list (2), so list (3) is skipped when its table is
                // empty.
                var m_output3Ds = data.ShZeigakuOutput3After201910Ds.C_ZaiShZeigakuOutput3After201910;
                CZaiShZeigakuOutput3After201910Data.C_ZaiShZeigakuOutput3After201910Row m_output3Row = null;
                if (m_output3Ds.Rows.Count > 0)
                {
                    m_output3Row = m_output3Ds.First();
                }

                if (m_output3Row != null)
                {
                    //消費税科目別一覧表(3)
                    ZaiShZeigaku3After201910OutputEdit m_output3 =
                        new ZaiShZeigaku3After201910OutputEdit();
                    m_output3.UserContext = this.UserContext;
                    m_output3.OutputEdit(report, info);
                }
            }
        }
    }
}
