//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
//  モ ジ ュ ー ル AssemblyName:Jalnorex.Ixvorio.Zai.Kc.Data.dll
//  モジュール名　：ZaiKcErrorCheckListOutputResultData
//  作　　成　　日：2012/05/25
//  概　　要　　　：仕訳エラーチェックリスト出力情報
//  更　　新　　日：2012/06/26
//  ﾌﾟﾛｸﾞﾗﾑID　　：JA_21_01
//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*

//*----*----*----*----*----*----*----*----*-
// 　以下、使用しているネームスペース
//*----*----*----*----*----*----*----*----*-
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Fw2.Data;

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
    //*-----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
    //  機　　能：仕訳エラーチェックリスト出力機能
    //  作　　成：2012/05/25
    //  更　　新：2012/11/14 債権UNG対応
    [global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")]public class ZaiKcErrorCheckListOutputResultData : ResultData
    {
        /// <summary>
        /// The constructor sets this to false, so a new result reports no data to output until the
        /// producer sets it true.
        /// </summary>
        private bool m_OutputDataFlg;
        /// <summary>
        /// All four data references stay null after construction, since the constructor assigns
        /// only the flag. Readers must test them or rely on the producer having set them.
        /// </summary>
        private ZaiOutputStyleData m_OutputStyleDs;
        private ZaiShiwakeErrCheckData m_ShiwakeErrCheckDs;
        private CZaiShiwakeErrorListHeaderData m_ShiwakeErrorListHeaderDs;
        private CZaiShiwakeErrorListMeisaiData m_ShiwakeErrorListMeisaiDs;

        //#4191:電子経理申請対応
        /// <summary>期間確認情報出力区分</summary>
        private bool m_IsCheckKikanOutput;
        /// <summary>実施者　 出力区分</summary>
        private bool m_IsUserOutput;
        /// <summary>作成日時 出力区分</summary>
        private bool m_IsJissiNichijiOutput; 

        /// <summary>
        /// ZaiKcErrorCheckListOutputResultData
        /// </summary>
        public ZaiKcErrorCheckListOutputResultData()
        {
            // Assigning false here gives the same value a bool field already starts with, and it
            // makes the starting state explicit in the constructor.
            m_OutputDataFlg = false;
        }

        /// <summary>
        /// 出力対象データが存在するかのフラグを取得、設定
        /// </summary>
        public bool OutputDataFlg
        {
            get { return m_OutputDataFlg; }
            // Setting this true does not check that the header or detail data are present. The
            // flag and those references are kept consistent only by the code that fills this
            // object.
            set { m_OutputDataFlg = value; }
        }

        /// <summary>
        /// 会社情報を取得または設定する。
        /// </summary>
        public ZaiOutputStyleData OutputStyleDs
        {
            get { return m_OutputStyleDs; }
            set { m_OutputStyleDs = value; }
        }

        /// <summary>仕訳データエラーチェック条件Data</summary>
        public ZaiShiwakeErrCheckData ShiwakeErrCheckDs
        {
            get { return m_ShiwakeErrCheckDs; }
            set { m_ShiwakeErrCheckDs = value; }
        }

        /// <summary>ヘッダー情報</summary>
        public CZaiShiwakeErrorListHeaderData ShiwakeErrorListHeaderDs
        {
            get { return m_ShiwakeErrorListHeaderDs; }
            set { m_ShiwakeErrorListHeaderDs = value; }
        }

        /// <summary>明細情報</summary>
        public CZaiShiwakeErrorListMeisaiData ShiwakeErrorListMeisaiDs
        {
            get { return m_ShiwakeErrorListMeisaiDs; }
            // Unlike the input data, this class creates no detail holder of its own, so this
            // returns null until it is set.
            set { m_ShiwakeErrorListMeisaiDs = value; }
        }

        //#4191:電子経理申請対応
        /// <summary>期間確認情報出力区分</summary>
        public bool IsCheckKikanOutput
        {
            // The three Is flags are bools that default to false, while the input data holds int
            // Kbn values. No conversion between the two happens in this class, so a result built
            // without setting them reports all three as false.
            get { return m_IsCheckKikanOutput; }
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
