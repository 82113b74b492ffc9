//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
//  モ ジ ュ ー ル AssemblyName:Jalnorex.Ixvorio.Zai.Kc.Data.dll
//  モジュール名　：ZaiKcErrorCheckListOutputInputData
//  作　　成　　日：2012/05/25
//  概　　要　　　：仕訳エラーチェックリスト出力画面の入力情報
//  更　　新　　日：2012/06/26
//  ﾌﾟﾛｸﾞﾗﾑID　　：JA_21_01
//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
//  電子経理申請対応 #4191 2016/03/28
//*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Zai.Fw.Data;
using Jalnorex.Ixvorio.Zai.Fw2.Data;
using System;

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
    //  機　　能：仕訳エラーチェックリスト出力画面の入力情報を渡す
    //  作　　成：2012/05/25
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
    /// <summary>
    /// 仕訳データエラーチェックリスト出力の入力値データクラス
    /// </summary>
    [global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")]public class ZaiKcErrorCheckListOutputInputData : ResultData
    {
        /// <summary>
        /// The period fields are plain ints defaulting to 0. No setter validates or orders them, so
        /// a FromMonth greater than ToMonth, or a day of 0, is passed on exactly as given.
        /// </summary>
        private int m_KiKbn;
        private int m_FromMonth;
        private int m_FromDay;
        private int m_ToMonth;
        private int m_ToDay;
        private CZaiShiwakeErrorListMeisaiData m_ShiwakeErrorListMeisaiDs;
        
        //#4191:電子経理申請対応
        private int m_CheckKikanOutputKbn;
        /// <summary>
        /// The three output Kbn values are kept as ints and stay 0 when the screen sets nothing.
        /// This class does not convert them into the bool flags held by
        /// ZaiKcErrorCheckListOutputResultData.
        /// </summary>
        private int m_UserOutputKbn;        	//ユーザ名出力区分
        private int m_JissiNichijiOutputKbn;        //実施者・作成日時出力区分

        //----*----*----*----*----*----*----*----*----*-
        //  メソッド
        //*----*----*----*----*----*----*----*----*----*-
        public ZaiKcErrorCheckListOutputInputData()
        {
            // Creating the detail holder here means a freshly built object never returns null from
            // ShiwakeErrorListMeisaiDs, so code can use it at once without a null check.
            m_ShiwakeErrorListMeisaiDs = new CZaiShiwakeErrorListMeisaiData();
        }

        public int KiKbn
        {
            get { return m_KiKbn; }
            // Stored as a raw int; no set of allowed values is checked here.
            set { m_KiKbn = value; }
        }

        public int FromMonth
        {
            get { return m_FromMonth; }
            set { m_FromMonth = value; }
        }

        public int FromDay
        {
            get { return m_FromDay; }
            set { m_FromDay = value; }
        }

        public int ToMonth
        {
            get { return m_ToMonth; }
            set { m_ToMonth = value; }
        }

        public int ToDay
        {
            get { return m_ToDay; }
            set { m_ToDay = value; }
        }

        public CZaiShiwakeErrorListMeisaiData ShiwakeErrorListMeisaiDs
        {
            get { return m_ShiwakeErrorListMeisaiDs; }
            // Replaces the instance the constructor created. Assigning null here removes the
            // non-null guarantee the constructor gives, so later readers would then need a null
            // check.
            set { m_ShiwakeErrorListMeisaiDs = value; }
        }

        //#4191:電子経理申請対応
        /// <summary>確認期間出力区分</summary>
        public int CheckKikanOutputKbn
        {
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
