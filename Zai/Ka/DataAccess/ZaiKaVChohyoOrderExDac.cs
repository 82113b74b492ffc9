/*
 * Reads report-ordering rows from the view V_ZaiChohyoOrderEx for one office ID and internal ID
 * and returns them as a DataSet. The two public methods share the same column list, the same
 * in-use row filter and the same sort. They differ only in which ChohyoNumber they read and in
 * whether HyoKbn values are excluded. Each method builds its SQL, binds @JimushoId and @NaibuId,
 * and calls the base class's ExecSelect. It passes GetVZaiChohyoOrderExData as the source of the
 * result container and casts the returned object to DataSet. A connection and transaction can be
 * given to run inside the caller's transaction.
 */
using System.Linq;
using System.Text;
using System.Data;
using System.Data.SqlClient;
using Jalnorex.Ixvorio.Framework.DataAccess;
using DacBase = Jalnorex.Ixvorio.Framework.DataAccess.DacBase;
using Jalnorex.Ixvorio.Zai.Fw.DataAccess;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Framework.Library.Attribute;
using Jalnorex.Ixvorio.Zai.Fw2.DataAccess;

namespace Jalnorex.Ixvorio.Zai.Ka.DataAccess
{
    /// <summary>
    /// 帳票順登録DACクラス(資産管理任意プロジェクト拡張)
    /// </summary>
    [ClassVersion("1.0.2")]
    public class ZaiKaVChohyoOrderExDac : ZaiFw2VChohyoOrderExDac
    {
        #region 任意プロジェクトメソッド定義

        /// <summary>
        /// 帳票順登録(一般企業用)情報取得(任意拡張)
        /// </summary>
        /// <param name="JimushoId">事務所ID</param>
        /// <param name="NaibuId">内部ID</param>
        /// <param name="con">コネクションオブジェクト</param>
        /// <param name="trans">トランザクション</param>
        /// <returns>帳票順登録%情報</returns>
        public DataSet SelectInfoKaVChohyoOrderExHanyo(string JimushoId, int NaibuId, bool sonnekiOutput, bool seizoOutput, SqlConnection con = null,
                                                 SqlTransaction trans = null, int DataVersion = 0)
        {
            // パラメータコレクションオブジェクト
            DacBase.ParameterCollection param = new DacBase.ParameterCollection();

            //**対象データを取得する
            StringBuilder sb = new StringBuilder();
            // This column list matches the one in SelectInfoKaVChohyoOrderKeieiBunseki, and both
            // methods fill the same VZaiChohyoOrderExData. When changing columns, keep the two
            // lists in step so that both methods return the same schema.
            sb.Append("SELECT JimushoID ");
            sb.Append("      ,NaibuID ");
            sb.Append("      ,ChohyoNumber ");
            sb.Append("      ,HyoKbn ");
            sb.Append("      ,GyoRenban ");
            sb.Append("      ,UchiwakeNumber ");
            sb.Append("      ,NameKbn ");
            sb.Append("      ,ShiteiNameH ");
            sb.Append("      ,ShiteiHyojiNameH ");
            sb.Append("      ,ShiteiNameP ");
            sb.Append("      ,ShiteiHyojiNameP ");
            sb.Append("      ,ShiteiNameM ");
            sb.Append("      ,ShiteiHyojiNameM ");
            sb.Append("      ,SeifuKbn ");
            sb.Append("      ,NameKakkoKbn ");
            sb.Append("      ,KingakuKakkoKbn ");
            sb.Append("      ,KasenKbn ");
            sb.Append("      ,HasseiHyogenKbn ");
            sb.Append("      ,ZeroOutputKbn ");
            sb.Append("      ,CodeOutputKbn ");
            sb.Append("      ,KingakuOutputKbn ");
            sb.Append("      ,HaichiKbn ");
            sb.Append("      ,TokushuLineKbn ");
            sb.Append("      ,TitleNumberingKbn ");
            sb.Append("      ,NameOutPutPos ");
            sb.Append("      ,GyoKbn ");
            sb.Append("      ,InyoKamokuKbn ");
            sb.Append("      ,InyoKamokuNaibuID ");
            sb.Append("      ,UchiwakeHyodai ");
            sb.Append("      ,OutputKbn ");
            sb.Append("      ,KamokuShiyoKbn ");
            sb.Append("      ,KamokuCode ");
            sb.Append("      ,KamokuCodeChar ");
            sb.Append("      ,KamokuName ");
            sb.Append("      ,KamokuHyojiName ");
            sb.Append("      ,KamokuFurigana ");
            sb.Append("      ,KamokuKubunHenkoKbn ");
            sb.Append("      ,KamokuYosoKbn ");
            sb.Append("      ,KamokuKariKashiKbn ");
            sb.Append("      ,KamokuBSPLKbn ");
            sb.Append("      ,KamokuTotalHyoKbn ");
            sb.Append("      ,KamokuTotalGyoKbn ");
            sb.Append("      ,KamokuTotalLevelKbn ");
            sb.Append("      ,KamokuTotalSeifuKbn ");
            sb.Append("      ,KamokuShukeisakiNaibuID ");
            sb.Append("      ,KamokuKazeiKbn ");
            sb.Append("      ,KamokuZeirituKbn ");
            sb.Append("      ,KamokuZeiritsuHenkoKbn ");
            sb.Append("      ,KamokuInputKbn ");
            sb.Append("      ,KamokuSeikyuKbn ");
            sb.Append("      ,KamokuGokeiTenkiKbn ");
            sb.Append("      ,KamokuHojoShiyoKbn ");
            sb.Append("      ,KamokuHojoNameTenkiKbn ");
            sb.Append("      ,KamokuGuideDispKbn ");
            sb.Append("      ,KamokuShuyoChangeKbn ");
            sb.Append("      ,GokeiShiyoKbn ");
            sb.Append("      ,GokeiCode ");
            sb.Append("      ,GokeiName ");
            sb.Append("      ,GokeiHyojiName ");
            sb.Append("      ,GokeiYosoKbn ");
            sb.Append("      ,GokeiKariKashiKbn ");
            sb.Append("      ,GokeiBSPLKbn ");
            sb.Append("      ,GokeiHyoKbn ");
            sb.Append("      ,GokeiGyoKbn ");
            sb.Append("      ,GokeiLevelKbn ");
            sb.Append("      ,GokeiSeifuKbn ");
            sb.Append("      ,GokeiShukeisakiNaibuID ");
            sb.Append("  FROM V_ZaiChohyoOrderEx ");
            // Several fragments end without a space, such as "@JimushoId" and "= 1". The leading
            // tab on the next fragment is what keeps the SQL tokens apart.
            sb.Append("	WHERE JimushoID = @JimushoId");
            sb.Append("	 AND NaibuID = @NaibuId ");
            // The report number is a literal, not a parameter, so this method reads only report 1.
            // HyoKbn 1 and 2 are excluded whatever the flags hold.
            sb.Append("	 AND ChohyoNumber = 1");
            sb.Append("	 AND HyoKbn <> 1");       // 貸借対照表
            sb.Append("	 AND HyoKbn <> 2");       // 損益計算書
            // 付表の条件
            if (!sonnekiOutput)           // 損益計算書の付表出力
            {
                // When sonnekiOutput is false, HyoKbn 3 and 4 are dropped as well. For example,
                // sonnekiOutput false with seizoOutput true returns no rows with HyoKbn 1 through
                // 4, but keeps HyoKbn 5.
                sb.Append("	 AND HyoKbn <> 3");       // 損益計算書内訳表(当期)
                sb.Append("	 AND HyoKbn <> 4");       // 損益計算書内訳表(前期)
            }
            if (!seizoOutput)            // 製造原価明細表の付表出力
            {
                // When seizoOutput is false, HyoKbn 5 is dropped too. With both flags false,
                // HyoKbn 1 through 5 are all excluded. With both true, only 1 and 2 are excluded.
                sb.Append("	 AND HyoKbn <> 5");       // 製造原価明細表
            }
            // Keeps a row only in two cases: GyoKbn '0' with KamokuShiyoKbn '1', or GyoKbn '2'
            // with GokeiShiyoKbn '1'. A row with any other GyoKbn value is never returned, nor is
            // a row whose usage flag is not '1'. The parentheses keep the OR from escaping the AND
            // chain above.
            sb.Append("	 AND ((GyoKbn = '0' AND KamokuShiyoKbn = '1')");
            sb.Append("	     OR");
            sb.Append("	      (GyoKbn = '2' AND GokeiShiyoKbn = '1'))");
            // Rows come back grouped by HyoKbn and then in GyoRenban order. KamokuCodeChar and
            // then GokeiCode break ties within the same table and line sequence.
            sb.Append("	 ORDER BY HyoKbn, GyoRenban, KamokuCodeChar, GokeiCode");

            string query = sb.ToString();

            //★クエリ引数の設定
            //*** 事務所ID
            param.Add("@JimushoId", JimushoId);
            //*** 内部ID
            param.Add("@NaibuId", NaibuId);

            //★戻りをDataSetに設定
            if (con == null)
            {
                // With no connection, the base overload that takes no connection runs the query.
                // The factory method is passed as a delegate, not called here, and the returned
                // object is cast to DataSet.
                return (DataSet)this.ExecSelect(query, param, GetVZaiChohyoOrderExData, DataVersion);
            }
            else
            {
                // With a connection, con and trans are forwarded as given, so the read takes part
                // in the caller's transaction when one is supplied.
                return (DataSet)this.ExecSelect(con, trans, query, param, GetVZaiChohyoOrderExData, DataVersion);
            }
        }

        /// <summary>
        /// 帳票順登録(経営分析用)情報取得(任意拡張)
        /// </summary>
        /// <param name="JimushoId">事務所ID</param>
        /// <param name="NaibuId">内部ID</param>
        /// <param name="con">コネクションオブジェクト</param>
        /// <param name="trans">トランザクション</param>
        /// <returns>帳票順登録%情報</returns>
        public DataSet SelectInfoKaVChohyoOrderKeieiBunseki(string JimushoId, int NaibuId, bool sonnekiOutput, bool seizoOutput, SqlConnection con = null,
                                                         SqlTransaction trans = null, int DataVersion = 0)
        {
            // パラメータコレクションオブジェクト
            DacBase.ParameterCollection param = new DacBase.ParameterCollection();

            //**対象データを取得する
            StringBuilder sb = new StringBuilder();
            // This method selects the same columns as the general-purpose method. It uses the same
            // in-use filter and sort but applies no HyoKbn exclusions. sonnekiOutput and
            // seizoOutput are accepted but never read, so the result is the same whatever they
            // hold.
            sb.Append("SELECT JimushoID ");
            sb.Append("      ,NaibuID ");
            sb.Append("      ,ChohyoNumber ");
            sb.Append("      ,HyoKbn ");
            sb.Append("      ,GyoRenban ");
            sb.Append("      ,UchiwakeNumber ");
            sb.Append("      ,NameKbn ");
            sb.Append("      ,ShiteiNameH ");
            sb.Append("      ,ShiteiHyojiNameH ");
            sb.Append("      ,ShiteiNameP ");
            sb.Append("      ,ShiteiHyojiNameP ");
            sb.Append("      ,ShiteiNameM ");
            sb.Append("      ,ShiteiHyojiNameM ");
            sb.Append("      ,SeifuKbn ");
            sb.Append("      ,NameKakkoKbn ");
            sb.Append("      ,KingakuKakkoKbn ");
            sb.Append("      ,KasenKbn ");
            sb.Append("      ,HasseiHyogenKbn ");
            sb.Append("      ,ZeroOutputKbn ");
            sb.Append("      ,CodeOutputKbn ");
            sb.Append("      ,KingakuOutputKbn ");
            sb.Append("      ,HaichiKbn ");
            sb.Append("      ,TokushuLineKbn ");
            sb.Append("      ,TitleNumberingKbn ");
            sb.Append("      ,NameOutPutPos ");
            sb.Append("      ,GyoKbn ");
            sb.Append("      ,InyoKamokuKbn ");
            sb.Append("      ,InyoKamokuNaibuID ");
            sb.Append("      ,UchiwakeHyodai ");
            sb.Append("      ,OutputKbn ");
            sb.Append("      ,KamokuShiyoKbn ");
            sb.Append("      ,KamokuCode ");
            sb.Append("      ,KamokuCodeChar ");
            sb.Append("      ,KamokuName ");
            sb.Append("      ,KamokuHyojiName ");
            sb.Append("      ,KamokuFurigana ");
            sb.Append("      ,KamokuKubunHenkoKbn ");
            sb.Append("      ,KamokuYosoKbn ");
            sb.Append("      ,KamokuKariKashiKbn ");
            sb.Append("      ,KamokuBSPLKbn ");
            sb.Append("      ,KamokuTotalHyoKbn ");
            sb.Append("      ,KamokuTotalGyoKbn ");
            sb.Append("      ,KamokuTotalLevelKbn ");
            sb.Append("      ,KamokuTotalSeifuKbn ");
            sb.Append("      ,KamokuShukeisakiNaibuID ");
            sb.Append("      ,KamokuKazeiKbn ");
            sb.Append("      ,KamokuZeirituKbn ");
            sb.Append("      ,KamokuZeiritsuHenkoKbn ");
            sb.Append("      ,KamokuInputKbn ");
            sb.Append("      ,KamokuSeikyuKbn ");
            sb.Append("      ,KamokuGokeiTenkiKbn ");
            sb.Append("      ,KamokuHojoShiyoKbn ");
            sb.Append("      ,KamokuHojoNameTenkiKbn ");
            sb.Append("      ,KamokuGuideDispKbn ");
            sb.Append("      ,KamokuShuyoChangeKbn ");
            sb.Append("      ,GokeiShiyoKbn ");
            sb.Append("      ,GokeiCode ");
            sb.Append("      ,GokeiName ");
            sb.Append("      ,GokeiHyojiName ");
            sb.Append("      ,GokeiYosoKbn ");
            sb.Append("      ,GokeiKariKashiKbn ");
            sb.Append("      ,GokeiBSPLKbn ");
            sb.Append("      ,GokeiHyoKbn ");
            sb.Append("      ,GokeiGyoKbn ");
            sb.Append("      ,GokeiLevelKbn ");
            sb.Append("      ,GokeiSeifuKbn ");
            sb.Append("      ,GokeiShukeisakiNaibuID ");
            sb.Append("  FROM V_ZaiChohyoOrderEx ");
            sb.Append("	WHERE JimushoID = @JimushoId");
            sb.Append("	 AND NaibuID = @NaibuId ");
            // Only report number 13 is read, as a literal. Every HyoKbn of that report is returned
            // if it passes the in-use filter below.
            sb.Append("	 AND ChohyoNumber = 13"); // 経営分析用のみ
            sb.Append("	 AND ((GyoKbn = '0' AND KamokuShiyoKbn = '1')");
            sb.Append("	     OR");
            sb.Append("	      (GyoKbn = '2' AND GokeiShiyoKbn = '1'))");
            // The sort is the same as in the general-purpose method, so callers can walk both
            // results in the same table-then-line order.
            sb.Append("	 ORDER BY HyoKbn, GyoRenban, KamokuCodeChar, GokeiCode");

            string query = sb.ToString();

            //★クエリ引数の設定
            //*** 事務所ID
            param.Add("@JimushoId", JimushoId);
            //*** 内部ID
            param.Add("@NaibuId", NaibuId);

            //★戻りをDataSetに設定
            if (con == null)
            {
                // Runs on the base overload without a connection. It uses the same container
                // factory as the general method, so both results share one typed schema.
                return (DataSet)this.ExecSelect(query, param, GetVZaiChohyoOrderExData, DataVersion);
            }
            else
            {
                // con and trans are passed through unchanged, so this read joins the caller's
                // transaction when one is given.
                return (DataSet)this.ExecSelect(con, trans, query, param, GetVZaiChohyoOrderExData, DataVersion);
            }
        }
        #endregion
        #region 非公開メソッド定義

        /// <summary>
        /// 帳票順登録データ(1件)取得(基本拡張)
        /// </summary>
        /// <returns>帳票順登録データ</returns>
        private DataSet GetVZaiChohyoOrderExData()
        {
            // A new typed DataSet is created on each call, so every query result gets its own
            // container.
            VZaiChohyoOrderExData data = new VZaiChohyoOrderExData();
            // CaseSensitive true makes string comparisons in this DataSet's tables case-sensitive,
            // such as Select filters, sorting and unique constraints. For example, code values "a"
            // and "A" are treated as different.
            data.CaseSensitive = true;
            return data;
        }

        #endregion
    }
}
