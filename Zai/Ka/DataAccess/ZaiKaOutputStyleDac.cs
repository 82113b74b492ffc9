/*
 * Sets the YosanKanriHyoPaperKbn column of M_ZaiOutputStyle to 0 for the row that matches one
 * office ID and internal ID. It extends the base output-style DAC with one method. That method
 * builds the UPDATE text, binds the two keys as parameters and passes the statement to the base
 * class's ExecInsert. It uses either the overload without a connection or the one that takes the
 * caller's connection and transaction.
 */
using System.Linq;
using System.Text;
using System.Data.SqlClient;
using Jalnorex.Ixvorio.Framework.DataAccess;
using DacBase = Jalnorex.Ixvorio.Framework.DataAccess.DacBase;
using Jalnorex.Ixvorio.Zai.Fw.DataAccess;
using Jalnorex.Ixvorio.Framework.Library.Attribute;

namespace Jalnorex.Ixvorio.Zai.Ka.DataAccess
{
    /// <summary>
    /// 出力形式登録DACクラス(資産管理任意プロジェクト拡張)
    /// </summary>
    [ClassVersion("1.0.0")]
    public class ZaiKaOutputStyleDac : ZaiOutputStyleDac
    {
        #region 任意プロジェクトメソッド定義

        /// <summary>
        /// 予算管理表用紙区分更新(任意拡張)
        /// </summary>
        /// <param name="jimushoID">事務所ID</param>
        /// <param name="naibuID">内部ID</param>
        /// <param name="con">コネクションオブジェクト</param>
        /// <param name="trans">トランザクション</param>
        /// <returns>なし</returns>
        public void UpdateInfoKaYosanKanriHyoPaperKbn(string jimushoID, int naibuID, SqlConnection con = null,
                                                      SqlTransaction trans = null, int dataVersion = 0)
        {
            // パラメータコレクションオブジェクト
            DacBase.ParameterCollection param = new DacBase.ParameterCollection();

            // The statement is put together from fragments. "= 0" has no trailing space, so the
            // tab at the start of the next fragment is what separates it from WHERE. Keep the tab
            // if you edit these lines.
            StringBuilder sb = new StringBuilder();
            sb.Append("UPDATE M_ZaiOutputStyle ");
            sb.Append("SET ");
            sb.Append("YosanKanriHyoPaperKbn = 0");
            sb.Append("	WHERE JimushoID = @JimushoID");
            sb.Append("	AND NaibuID = @NaibuID ");

            //★クエリ引数の設定
            //*** 事務所ID
            param.Add("@JimushoID", jimushoID);
            //*** 内部ID
            param.Add("@NaibuID", naibuID);

            // Only con decides which overload runs. trans is forwarded as given, even when it is
            // null, and dataVersion is forwarded unchanged in both branches.
            if (con == null)
            {
                this.ExecInsert(sb.ToString(), param, dataVersion);
            }
            else
            {
                this.ExecInsert(con, trans, sb.ToString(), param, dataVersion);
            }
        }

        #endregion
    }
}
