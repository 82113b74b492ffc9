/*
 * Carries a from and to date, split into separate int parts, and one ZaiShiwakeErrCheckData
 * between forms as a plain holder derived from ResultData. Each property only reads or writes its
 * private field, so the value one form sets is the value the next form reads. Nothing is derived,
 * validated or defaulted here. The caller fills the fields before handing the object over, and the
 * receiver reads them back.
 */
using System;
using System.Xml.Xsl;
using Jalnorex.Ixvorio.Framework.Library;
using Jalnorex.Ixvorio.Framework.Data;
using Jalnorex.Ixvorio.Zai.Fw.Data;

namespace Jalnorex.Ixvorio.Zai.Kc.Data
{
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
    //  モジュール名：ZaiKcErrorCheckJyokenData
    //  モジュール管理情報※：2.0.0
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
    //  機　　能：
    //      Form間の情報受渡しで使用する入力クラス
    //  作　　成：2012/05/10
    //  更　　新：2013/09/12 #1074
    //            区分対応画面の設備にて、取引日フォーム入力判定処理追加対応－フォーム
    //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*-
    [global::Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")]public class ZaiKcErrorCheckJyokenData : ResultData
    {

        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
        //  変　　数
        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*

        private int m_FromNen;
        /// <summary>
        /// The six date parts are ints that start at 0 until set. No setter checks ranges, so a
        /// month of 13 or a day of 0 is stored as given, and any range check must happen in the
        /// calling form.
        /// </summary>
        private int m_FromTsuki;
        private int m_FromHi;
        private int m_ToNen;
        private int m_ToTsuki;
        private int m_ToHi;
        /// <summary>
        /// Stays null after construction because the constructor creates nothing, so a reader must
        /// set it or test it for null before use.
        /// </summary>
        private ZaiShiwakeErrCheckData m_ShiwakeErrCheckData;

        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
        //  コンストラクタ
        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*

        public ZaiKcErrorCheckJyokenData()
        {
        }

        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
        //  プロパティ
        //*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*----*
        /// <summary>抽出条件（自）年</summary>
        public int fromNen
        {
            get { return m_FromNen; }
            // Stores the year without comparing it to the to-side parts, so a from date later than
            // the to date is accepted here.
            set { m_FromNen = value; }
        }

        /// <summary>抽出条件（自）月</summary>
        public int fromTsuki
        {
            get { return m_FromTsuki; }
            set { m_FromTsuki = value; }
        }

        /// <summary>抽出条件（自）日</summary>
        public int fromHi
        {
            get { return m_FromHi; }
            set { m_FromHi = value; }
        }

        /// <summary>抽出条件（至）年</summary>
        public int toNen
        {
            get { return m_ToNen; }
            set { m_ToNen = value; }
        }

        /// <summary>抽出条件（至）月</summary>
        public int toTsuki
        {
            get { return m_ToTsuki; }
            set { m_ToTsuki = value; }
        }

        /// <summary>抽出条件（至）日</summary>
        public int toHi
        {
            get { return m_ToHi; }
            set { m_ToHi = value; }
        }

        /// <summary>仕訳エラーチェック条件</summary>
        public ZaiShiwakeErrCheckData ShiwakeErrCheckData
        {
            get { return m_ShiwakeErrCheckData; }
            // Accepts null as well, which puts the property back in the state it had right after
            // construction.
            set { m_ShiwakeErrCheckData = value; }
        }
    }
}
