//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
//	モジュール AssemblyName:Jalnorex.Ixvorio.Zai.Kc.Data.dll
//	モジュール名　：ZaiKcZaiShohizeiErrorListOutputResultData.cs
//	作　　成　　日：2012/05/25
//	概　　要　　　：消費税エラーチェック出力情報
//	更　　新　　日：2012/05/25
//	ﾌﾟﾛｸﾞﾗﾑID　　：JA_25_01
//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*

using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Fw2.Data;

//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
    //	作　　成：2012/05/24
    //	更　　新：2012/11/22 債権UNG対応　ComboItemDataをZaiKbnNameInfoDataに変更
    [global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")]public class ZaiKcShohizeiErrorListOutputResultData : ResultData
    {
        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
        //	フィールド
        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
        // 対象データ存在フラグ
        private bool    m_OutputDataFlg;

        // 機関名フォーム区分情報
        private ZaiOutputStyleData      m_OutputStyleDs;

        // 区分情報
        private ZaiKbnNameInfoData         m_KbnNameInfoDs;

        // ヘッダー出力情報
        private CZaiShohizeiErrorListOutputHeaderData       m_ShohizeiErrorListOutputHeaderDs;
        // 明細出力情報
        private CZaiShohizeiErrorListOutputMeisaiData       m_ShohizeiErrorListOutputMeisaiDs;

        //#4191:電子経理申請対応
        /// <summary>期間確認情報出力区分</summary>
        private bool m_IsCheckKikanOutput;
        /// <summary>実施者　 出力区分</summary>
        private bool m_IsUserOutput;
        /// <summary>作成日時 出力区分</summary>
        private bool m_IsJissiNichijiOutput;

        /// <summary>
        /// ZaiKcShohizeiErrorListOutputResultData
        /// </summary>
        public ZaiKcShohizeiErrorListOutputResultData()
        {
            // Only the existence flag is assigned. Every reference member, including the style,
            // category, header and detail data, stays null until a producer sets it.
            m_OutputDataFlg = false;
        }

        /// <summary>
		/// 対象データ存在フラグ
        /// </summary>
        public bool OutputDataFlg
        {
			get { return m_OutputDataFlg; }
			// Setting true states there is something to output, but the setter does not check that
			// the header or detail data are present. The producer must keep the flag and those
			// references consistent.
			set { m_OutputDataFlg = value; }
		}

		/// <summary>
		/// 機関フォーム情報
		/// </summary>
        public ZaiOutputStyleData OutputStyleDs
        {
			get { return m_OutputStyleDs; }
			// Returns null unless a producer has set it, because the constructor creates no style
			// data.
			set { m_OutputStyleDs = value; }
		}

		/// <summary>
		/// 区分情報
		/// </summary>
        public ZaiKbnNameInfoData KbnNameInfoDs
        {
			get { return m_KbnNameInfoDs; }
			// Unlike ZaiKcShohizeiErrorListResultData, this class creates no category holder of
			// its own, so this is null until assigned.
			set { m_KbnNameInfoDs = value; }
		}
		
		/// <summary>
		/// ヘッダー出力情報
		/// </summary>
        public CZaiShohizeiErrorListOutputHeaderData ShohizeiErrorListOutputHeaderDs
        {
			get { return m_ShohizeiErrorListOutputHeaderDs; }
			set { m_ShohizeiErrorListOutputHeaderDs = value; }
		}

		/// <summary>
		/// 明細出力情報
		/// </summary>
        public CZaiShohizeiErrorListOutputMeisaiData ShohizeiErrorListOutputMeisaiDs
        {
			get { return m_ShohizeiErrorListOutputMeisaiDs; }
			// Also null until set. A reader should test for null rather than trust OutputDataFlg
			// alone, since the flag and this reference are set independently.
			set { m_ShohizeiErrorListOutputMeisaiDs = value; }
		}

        //#4191:電子経理申請対応
        /// <summary>期間確認情報出力区分</summary>
        public bool IsCheckKikanOutput
        {
            get { return m_IsCheckKikanOutput; }
            // The three Is flags default to false, so a result built without setting them reports
            // all three as false. They are bools here while the input data holds int Kbn values,
            // and this class does no conversion between them.
            set { m_IsCheckKikanOutput = value; }
        }

        /// <summary>実施者　 出力区分</summary>
        public bool IsUserOutput
        {
            get { return m_IsUserOutput; }
            set { m_IsUserOutput = value; }
        }

        /// <summary>作成日時 出力区分</summary>
        public bool IsJissiNichijiOutput
        {
            get { return m_IsJissiNichijiOutput; }
            set { m_IsJissiNichijiOutput = value; }
        }
    }
}
