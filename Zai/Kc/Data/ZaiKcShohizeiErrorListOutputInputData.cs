//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
//	モジュール AssemblyName:Jalnorex.Ixvorio.Zai.Kc.Data.dll
//	モジュール名　：ZaiKcZaiShohizeiErrorListOutputInputData.cs
//	作　　成　　日：2012/05/25
//	概　　要　　　：消費税エラーチェック出力情報
//	更　　新　　日：2012/05/25
//	ﾌﾟﾛｸﾞﾗﾑID　　：JA_25_01
//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
using System;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Fw2.Data;
//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
	//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
	//	機　　能：PV52画面の入力情報
	//	作　　成：2012/05/25 
	//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
    /// <summary>
    /// 消費税チェック入力値クラス
    /// </summary>
    [global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")]public class ZaiKcShohizeiErrorListOutputInputData : ResultData
	{
		//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
		//	フィールド
		//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
		private int				m_KiKbn;							//入力情報期区分
		/// <summary>
		/// The period is held as month ints only, with no day parts, and both start at 0. Nothing
		/// here checks that FromMonth is not after ToMonth or that either value lies in a valid
		/// range.
		/// </summary>
		private int				m_FromMonth;							//自月（計上年月）
		private int				m_ToMonth;							//至月（計上年月）
        /// <summary>
        /// The constructor leaves this null, unlike the shiwake input data, which creates its
        /// detail holder. Read it only after it has been set.
        /// </summary>
        private CZaiShohizeiErrorListOutputMeisaiData m_ShohizeiErrorListOutputMeisaiDs;	//明細情報
        //#4191:電子経理申請対応
        /// <summary>確認期間情報出力区分</summary>
        private int m_CheckKikanOutputKbn;
        /// <summary>ユーザ出力区分</summary>
        private int m_UserOutputKbn;
        /// <summary>実施者・作成日時出力区分</summary>
        private int m_JissiNichijiOutputKbn;

		//*----*----*----*----*----*----*----*----*----*-
		//	メソッド
		//*----*----*----*----*----*----*----*----*----*-
		/// <summary> 
		/// ZaiKcShohizeiErrorListOutputInputData
		/// </summary>
		public ZaiKcShohizeiErrorListOutputInputData()
		{
		}

		/// <summary>
		/// 期区分
		/// </summary>
		public int KiKbn
		{
			// Returns the stored value unchanged; this class only carries the period kind and
			// never interprets it.
			get { return (m_KiKbn); }
			set { m_KiKbn = value; }
		}

		/// <summary>
		/// 自月（計上年月）
		/// </summary>
		public int FromMonth
		{
			get { return (m_FromMonth); }
			set { m_FromMonth = value; }
		}

		/// <summary>
		/// 至月（計上年月）
		/// </summary>
		public int ToMonth
		{
			get { return (m_ToMonth); }
			set { m_ToMonth = value; }
		}

        /// <summary>
        /// 明細情報
        /// </summary>
        public CZaiShohizeiErrorListOutputMeisaiData ShohizeiErrorListOutputMeisaiDs
        {
            get { return (m_ShohizeiErrorListOutputMeisaiDs); }
            // Accepts null, which puts the property back to its state right after construction.
            set { m_ShohizeiErrorListOutputMeisaiDs = value; }
        }

        //#4191:電子経理申請対応
        /// <summary>確認期間情報出力区分</summary>
        public int CheckKikanOutputKbn
        {
            // These three Kbn values are ints and stay 0 when left unset. They are not converted
            // here into the bool flags of ZaiKcShohizeiErrorListOutputResultData.
            get { return m_CheckKikanOutputKbn; }
            set { m_CheckKikanOutputKbn = value; }
        }

        /// <summary>ユーザ出力区分</summary>
        public int UserOutputKbn
        {
            get { return m_UserOutputKbn; }
            set { m_UserOutputKbn = value; }
        }

        /// <summary>実施者・作成日時出力区分</summary>
        public int JissiNichijiOutputKbn
        {
            get { return m_JissiNichijiOutputKbn; }
            set { m_JissiNichijiOutputKbn = value; }
        }
    }
}
